''' <summary>
''' Lets the logged-in user change the Adjust password. On load, the Login table is filled into the
''' dataset. On save, the typed old password is checked against the database through a separate LINQ
''' data context. The matching dataset row is then found through the binding source, given the new
''' password, and written back by the table adapter. Keyboard shortcuts call the same button
''' handlers, and every handler's errors are appended to Setting\log.txt.
''' </summary>
Public Class FrmAdjust_ChangePwd

    ''' <summary>
    ''' Clears both password boxes and puts the cursor back in the old-password box. Its own empty
    ''' Catch swallows any failure, so the caller's Catch never sees one from here.
    ''' </summary>
    Private Sub Clear()
        Try
            txtOldPwd.Text = ""
            txtNewPwd.Text = ""
            txtOldPwd.Focus()
            txtOldPwd.SelectAll()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Clear()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Adjust Change Password Clear " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub FrmAdjust_ChangePwd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Loading the Login table here gives LoginBindingSource rows to search later. Without
            ' it, Find in the save handler returns -1 and the change is reported as a wrong
            ' password.
            LoginTableAdapter.Fill(DrateNex_OfficeDataSet.Login)
            txtOldPwd.Focus()
            txtOldPwd.SelectAll()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Adjust Change Password Load " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            Me.Close()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Adjust Change Password Close" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim ln As New NewsDBMLDataContext
            ' Checks the database, not the loaded dataset, for a row whose id equals _UserName and
            ' whose Adjust_Pwd matches the typed text. FirstOrDefault yields Nothing when no row
            ' matches.
            Dim blogin = (From i In ln.TblLogins Where i.Adjust_Pwd = txtOldPwd.Text And i.id = _UserName Order By i.UserName Descending Select i).FirstOrDefault

            If blogin Is Nothing Then
                MessageBox.Show("Password is incorrect")
            Else
                ' A negative index means the row is missing from the dataset filled at load. This
                ' gets the same message as a wrong password.
                Dim rowIndex As Integer = LoginBindingSource.Find("id", _UserName)
                If rowIndex < 0 Then
                    MessageBox.Show("Password is incorrect")
                    Exit Sub
                End If
                LoginBindingSource.Position = rowIndex
                SetCurrentRowValueViaBinding(LoginBindingSource, "id", _UserName)
                SetCurrentRowValueViaBinding(LoginBindingSource, "Adjust_Pwd", txtNewPwd.Text)
                ' EndEdit commits the pending edit into the DataTable so that Update sees a
                ' modified row to send to the database.
                Validate()
                LoginBindingSource.EndEdit()
                LoginTableAdapter.Update(DrateNex_OfficeDataSet.Login)
                Me.Close()
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Adjust Change Password Update " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub Add_Users_New_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+X closes, Ctrl+A saves and Ctrl+R clears. The button handlers are passed
            ' Nothing, which is harmless because they never read sender or e. Failures here are
            ' only logged, with no message shown.
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
                Exit Sub
            End If
            If e.Control AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
                Exit Sub
            End If
            If e.Control AndAlso e.KeyCode = Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)
                Exit Sub
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "CategoryLIst MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
