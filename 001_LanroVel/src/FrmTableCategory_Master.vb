' A form for listing, adding, renaming and deleting table categories for the company in
' _CompanyCode. The constructor loads that company's rows into the typed dataset, and the grid
' shows them. T_ID sets the mode: zero means adding, and a positive value means the grid row that
' was double-clicked is being edited. save checks for a duplicate name in the database through a
' LINQ data context, then writes through the binding source and table adapter. It reports a
' refusal through saveRefused, so that btnSave_Click can decide whether to clear the inputs.
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Public Class FrmTableCategory_Master

    ''' <summary>
    ''' Zero means add mode; a double-click sets it to the row's ID, and ClearAll puts it back to
    ''' zero.
    ''' </summary>
    Dim T_ID As Integer = 0
    ''' <summary>
    ''' Set only inside save; btnSave_Click sets it to False before each call and reads it right
    ''' after.
    ''' </summary>
    Dim saveRefused As Boolean = False
    ''' <summary>
    ''' The duplicate check runs against the database rather than the in-memory dataset, so only
    ''' rows already saved count as duplicates.
    ''' </summary>
    Public Sub save()
        Try

            ' For example, T_ID = 0 inserts a new row; T_ID = 7 updates, and the check below skips
            ' ID 7.
            If T_ID = 0 Then
                Dim db As New NewsDBMLDataContext

                Dim data = (From i In db.tblTableCategory_Masters
                            Where i.Category_Name = txtCategory.Text And i.Company_Id = _CompanyCode
                            Order By i.Category_Name Descending
                            Select i).FirstOrDefault

                ' A name already used by this company is refused with a message, and the typed
                ' text is kept so it can be corrected.
                If data IsNot Nothing Then
                    saveRefused = True
                    XtraMessageBox.Show("Category Name Already Exists!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                ' AddNew makes the new row current, so the following writes land in it.
                TableCategory_MasterBindingSource.AddNew()
                SetCurrentRowValueViaBinding(TableCategory_MasterBindingSource, "Category_Name", txtCategory.Text)

                SetCurrentRowValueViaBinding(TableCategory_MasterBindingSource, "Company_Id", _CompanyCode)
                ' Validate and EndEdit commit the pending edits to the DataTable first, so that
                ' Update sends them.
                Me.Validate()
                Me.TableCategory_MasterBindingSource.EndEdit()
                TableCategory_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.TableCategory_Master)
            Else
                Dim db As New NewsDBMLDataContext
                ' Leaving out the record's own ID means saving it under its current name is not
                ' reported as a duplicate.
                Dim data = (From i In db.tblTableCategory_Masters
                            Where i.Category_Name = txtCategory.Text And i.ID <> T_ID And i.Company_Id = _CompanyCode
                            Order By i.Category_Name Descending
                            Select i).FirstOrDefault

                If data IsNot Nothing Then
                    saveRefused = True
                    XtraMessageBox.Show("Category Name Already Exists!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                ' These writes go to the binding source's current row, and Update then sends that
                ' modified row.
                SetCurrentRowValueViaBinding(TableCategory_MasterBindingSource, "ID", T_ID)

                SetCurrentRowValueViaBinding(TableCategory_MasterBindingSource, "Category_Name", txtCategory.Text)

                SetCurrentRowValueViaBinding(TableCategory_MasterBindingSource, "Company_Id", _CompanyCode)
                Me.Validate()
                Me.TableCategory_MasterBindingSource.EndEdit()
                TableCategory_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.TableCategory_Master)
            End If


        Catch ex As Exception
            ' The error and the tail of the stack trace are appended to log.txt in the Setting
            ' folder under the startup path, then the form closes and the error is shown.
            System.IO.File.AppendAllText(Application.StartupPath & ("\\Setting\\log.txt"), Environment.NewLine & "Captain Master Save " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Me.Close()
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to add mode and puts the cursor in the name box; saveRefused is left
    ''' unchanged.
    ''' </summary>
    Private Sub ClearAll()
        Try
            T_ID = 0
            txtCategory.Text = ""

            GridControl1.Enabled = True
            btnSave.Text = "Add"
            txtCategory.Focus()
            txtCategory.SelectAll()

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & ("\\Setting\\log.txt"), Environment.NewLine & "Captain Clear " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' When the grid removes a row, Update sends the delete to the database at once, with no
    ''' separate save step.
    ''' </summary>
    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            Me.Validate()
            Me.TableCategory_MasterBindingSource.EndEdit()
            TableCategory_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.TableCategory_Master)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & ("\\Setting\\log.txt"), Environment.NewLine & "Captain  Row Delete " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            ' Reads the ID and name of the focused row. The grid is then disabled, so the focus
            ' cannot move to another row during the edit.
            T_ID = Convert.ToInt32(Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "ID"))
            txtCategory.Text = Convert.ToString(Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Category_Name"))
            GridControl1.Enabled = False
            btnSave.Text = "Update"
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & ("\\Setting\\log.txt"), Environment.NewLine & "Captain Row Double Click " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Runs after InitializeComponent because the adapter and dataset are created there;
        ' _CompanyCode is passed to Fill to limit the rows loaded.
        Me.TableCategory_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.TableCategory_Master, _CompanyCode)

    End Sub
    Private Sub FrmTableMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The find panel, group panel and horizontal lines are turned off after
            ' GridMajorProperty has run.
            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

            txtCategory.Focus()
            txtCategory.SelectAll()

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & ("\\Setting\\log.txt"), Environment.NewLine & "Captain Master Load " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Nothing is saved unless the validation provider passes.
        If (DxValidationProvider1.Validate <> True) Then
            Exit Sub
        End If
        saveRefused = False
        save()
        If saveRefused Then
            Exit Sub
        End If
        ' The form clears only when save did not refuse, so a refused name stays in the box to be
        ' corrected.
        ClearAll()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ClearAll()
    End Sub


    Private Sub FrmTableMaster_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+X closes the form, Ctrl+A saves, Ctrl+R clears and Ctrl+D deletes; the handlers
            ' are called with Nothing because they do not use their arguments.
            If e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.A Then
                btnSave_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & ("\\Setting\\log.txt"), Environment.NewLine & "Captain Master MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Deleting is allowed only in add mode. The rows removed here raise RowDeleted, which
            ' sends the delete to the database.
            If T_ID <= 0 Then
                If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Me.GridView1.DeleteSelectedRows()
                End If
            Else
                XtraMessageBox.Show("Frist Update then Delete!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & ("\\Setting\\log.txt"), Environment.NewLine & "Captain Master Delete " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without saving anything pending.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub
End Class
