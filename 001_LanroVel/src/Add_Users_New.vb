Imports System.IO
Public Class Add_Users_New
    ''' <summary>
    ''' Holds the id of the row loaded by a grid double-click. A value of 0 means the form is in add
    ''' mode, and ClearAll sets it back to 0 after every save or reset.
    ''' </summary>
    Dim UserId As Integer = 0
    ''' <summary>
    ''' Chooses insert or update by UserId and checks the user name against TblLogins through a
    ''' separate LINQ data context. It then writes the field values into LoginBindingSource's
    ''' current row and pushes the Login table back through LoginTableAdapter.
    ''' </summary>
    Public Sub save()
        Try
            If UserId = 0 Then
                Dim Db As New NewsDBMLDataContext()
                ' Duplicate check for a new user: any existing row with the same name blocks the
                ' insert. The Order By and FirstOrDefault only pick one match, or Nothing when
                ' there is none.
                Dim Login As TblLogin = (From i In Db.TblLogins Where i.UserName = TextEdit1.Text Order By i.UserName Descending Select i).FirstOrDefault
                If Login IsNot Nothing Then
                    XtraMessageBox.Show("User Name Already Exists!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    ' AddNew creates a row and makes it current, so the
                    ' SetCurrentRowValueViaBinding calls below fill that new row.
                    LoginBindingSource.AddNew()
                    SetCurrentRowValueViaBinding(LoginBindingSource, "UserName", TextEdit1.Text)
                    SetCurrentRowValueViaBinding(LoginBindingSource, "UserPassword", TextEdit2.Text)
                    SetCurrentRowValueViaBinding(LoginBindingSource, "Adjust_Pwd", txtAdjustPwd.Text)
                    ' Each check box maps to one boolean column: CheckEdit1 to ISManager,
                    ' CheckEdit2 to IsPOS, CheckEdit3 to IsKot and CheckEdit4 to IsCaptain. The
                    ' DoubleClick handler reads them back in the same pairing.
                    If CheckEdit1.Checked = True Then
                        SetCurrentRowValueViaBinding(LoginBindingSource, "ISManager", True)
                    Else
                        SetCurrentRowValueViaBinding(LoginBindingSource, "ISManager", False)
                    End If
                    If CheckEdit2.Checked = True Then
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsPOS", True)
                    Else
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsPOS", False)
                    End If

                    If CheckEdit3.Checked = True Then
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsKot", True)
                    Else
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsKot", False)
                    End If

                    If CheckEdit4.Checked = True Then
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsCaptain", True)
                    Else
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsCaptain", False)
                    End If


                    ' Order matters here. Validate commits pending control edits, EndEdit commits
                    ' the current row into the DataSet, and only then does Update send the changes
                    ' to the database.
                    Me.Validate()
                    LoginBindingSource.EndEdit()
                    Me.LoginTableAdapter.Update(Me.DrateNex_OfficeDataSet.Login)
                End If

            Else
                Dim Db As New NewsDBMLDataContext()
                ' In update mode the check leaves out the row being edited (id <> UserId), so
                ' keeping the same name passes. For example, editing id 5 named "x" finds a
                ' conflict only if another id also has "x".
                Dim Login As TblLogin = (From i In Db.TblLogins Where i.UserName = TextEdit1.Text And i.id <> UserId Order By i.UserName Descending Select i).FirstOrDefault
                ' If another user already has the name, nothing is written and no message is
                ' shown; the Save button handler still clears the form afterwards.
                If Login IsNot Nothing Then
                Else
                    ' Values go into whichever row LoginBindingSource currently points at,
                    ' including its id column, which is set to UserId.
                    SetCurrentRowValueViaBinding(LoginBindingSource, "id", UserId)
                    SetCurrentRowValueViaBinding(LoginBindingSource, "UserName", TextEdit1.Text)
                    SetCurrentRowValueViaBinding(LoginBindingSource, "UserPassword", TextEdit2.Text)
                    SetCurrentRowValueViaBinding(LoginBindingSource, "Adjust_Pwd", txtAdjustPwd.Text)

                    If CheckEdit1.Checked = True Then
                        SetCurrentRowValueViaBinding(LoginBindingSource, "ISManager", True)
                    Else
                        SetCurrentRowValueViaBinding(LoginBindingSource, "ISManager", False)
                    End If
                    If CheckEdit2.Checked = True Then
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsPOS", True)
                    Else
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsPOS", False)
                    End If

                    If CheckEdit3.Checked = True Then
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsKot", True)
                    Else
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsKot", False)
                    End If

                    If CheckEdit4.Checked = True Then
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsCaptain", True)
                    Else
                        SetCurrentRowValueViaBinding(LoginBindingSource, "IsCaptain", False)
                    End If

                    Me.Validate()
                    LoginBindingSource.EndEdit()
                    Me.LoginTableAdapter.Update(Me.DrateNex_OfficeDataSet.Login)

                End If
            End If

        Catch ex As Exception
            ' Each handler appends to Setting\log.txt under the startup path, with a label naming
            ' the step and the part of the stack trace from its last letter "c" onward. Here the
            ' form is closed before ErrorMessage is called.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Add User Save " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Me.Close()
            ErrorMessage(ex)

        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to add mode. It resets UserId to 0, empties the text boxes, unticks all
    ''' four check boxes, re-enables the name box and grid that DoubleClick disabled, and restores
    ''' the "Add" caption.
    ''' </summary>
    Private Function ClearAll()
        Try
            UserId = 0
            TextEdit1.Text = ""
            TextEdit2.Text = ""
            CheckEdit1.Checked = False
            CheckEdit2.Checked = False
            txtAdjustPwd.Text = ""
            TextEdit1.Enabled = True
            GridControl1.Enabled = True
            CheckEdit3.Checked = False
            CheckEdit4.Checked = False
            btnSave.Text = "Add"

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Add User Clear " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Function

    Private Sub Add_Users_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The Login table is filled once, on load; later saves and deletes all work against
            ' this same DataSet table.
            Me.LoginTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Login)
            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Add User Load " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' If DxValidationProvider1 reports invalid input, nothing is saved and the form keeps its
        ' contents. Otherwise ClearAll runs after save whether or not save wrote a row, for
        ' example after the duplicate-name warning.
        If Not DxValidationProvider1.Validate Then
            Exit Sub
        End If
        save()
        ClearAll()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ClearAll()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Deletion is allowed only in add mode (UserId 0 or less). While a user is loaded for
            ' editing, the warning below is shown instead.
            If UserId <= 0 Then
                If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' A focused row whose colRoleMode value is "Admin" cannot be deleted. Other
                    ' rows are removed from the grid after confirmation, and the RowDeleted
                    ' handler then writes the deletion to the database.
                    If Convert.ToString(GridView1.GetFocusedRowCellValue(colRoleMode)) = "Admin" Then
                        Msg("You can't delete admin priviladge")
                        Exit Sub
                    End If
                    GridView1.DeleteSelectedRows()
                End If
                Exit Sub
            End If
            XtraMessageBox.Show("Frist Update then Delete!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)


        Catch ex As Exception
            ' Errors while deleting are only logged; no message is shown.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Add User Delete " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            ' Runs after the grid removes a row. It uses the same Validate, EndEdit, Update order
            ' as save, so the row marked deleted in the DataSet is removed from the database by
            ' the table adapter.
            Me.Validate()
            LoginBindingSource.EndEdit()
            Me.LoginTableAdapter.Update(Me.DrateNex_OfficeDataSet.Login)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Add User Row Delete " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            ' Copies the focused row into the editors and sets UserId, which switches save to
            ' update mode and makes the delete button refuse.
            UserId = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "id"))
            TextEdit1.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "UserName"))
            TextEdit2.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "UserPassword"))
            txtAdjustPwd.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Adjust_Pwd"))
            Dim ISManager = Convert.ToBoolean(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "ISManager"))
            If ISManager = True Then
                CheckEdit1.Checked = True
            Else
                CheckEdit1.Checked = False
            End If
            Dim IsPOS = Convert.ToBoolean(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IsPOS"))
            If IsPOS = True Then
                CheckEdit2.Checked = True
            Else
                CheckEdit2.Checked = False
            End If
            Dim IsKot = Convert.ToBoolean(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IsKot"))
            If IsKot = True Then
                CheckEdit3.Checked = True
            Else
                CheckEdit3.Checked = False
            End If
            Dim IsCaptain = Convert.ToBoolean(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IsCaptain"))
            If IsCaptain = True Then
                CheckEdit4.Checked = True
            Else
                CheckEdit4.Checked = False
            End If
            ' The name box and grid are locked while a user is being edited, so the name and the
            ' focused row stay fixed until ClearAll re-enables them.
            TextEdit1.Enabled = False
            GridControl1.Enabled = False
            btnSave.Text = "Update"

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Add User Row Double Click " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)

        End Try

    End Sub
    ''' <summary>
    ''' Keyboard shortcuts: Ctrl+X closes, Ctrl+A saves, Ctrl+R clears and Ctrl+D deletes. They call
    ''' the click handlers directly with Nothing for sender and e, which those handlers never read.
    ''' </summary>
    Private Sub Add_Users_New_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                ' Ctrl+A runs the same validation check as the Save button before saving and
                ' clearing.
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click_1(Nothing, Nothing)
            End If

        Catch ex As Exception
            ' Errors here are only logged, with the full exception text rather than just the
            ' message; nothing is shown to the user.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "CategoryLIst MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
