' Maintains a company-scoped list of waiter names in a grid bound to a typed dataset, which is
' filled for _CompanyCode when the form is constructed. T_ID acts as the shared mode flag: zero
' means the next save adds a row, and a nonzero id loaded by double-clicking a row means that row
' is being edited. ClearAll puts the form back into add mode. Saving first checks through a LINQ
' data context that no other waiter in the same company already has the name, then writes through
' the binding source and sends changes to the database with the table adapter. Deleting a grid row
' sends its change through the same adapter, and Ctrl shortcuts route to the save, clear, delete
' and close handlers.
Imports System.IO
Imports DevExpress.XtraEditors
Public Class Waiter_Master
    ''' <summary>
    ''' Zero means add mode; otherwise this holds the Waiter_ID of the row loaded by
    ''' GridView1_DoubleClick.
    ''' </summary>
    Dim T_ID As Integer = 0
    Sub save()
        Try
            If T_ID = 0 Then
                Dim ST As tblWaiter_Master
                Dim DB As New NewsDBMLDataContext
                ' Duplicate check: if any row in this company already has exactly this name, the
                ' insert stops. Only FirstOrDefault's null test matters, so the ordering has no
                ' effect on the outcome.
                ST = (From I In DB.tblWaiter_Masters Where I.Waiter_Name = txtWaiterName.Text And I.Company_ID = _CompanyCode Order By I.Waiter_Name Descending Select I).FirstOrDefault
                If ST IsNot Nothing Then
                    ' Returns without any message, and btnSave_Click still calls ClearAll, so the
                    ' typed name is discarded.
                    Exit Sub
                End If
                ' AddNew creates a row and makes it current, so the SetCurrentRowValueViaBinding
                ' calls below fill that new row.
                Waiter_MasterBindingSource.AddNew()
                SetCurrentRowValueViaBinding(Me.Waiter_MasterBindingSource, "Waiter_Name", txtWaiterName.Text)
                SetCurrentRowValueViaBinding(Me.Waiter_MasterBindingSource, "Company_ID", _CompanyCode)
                ' Validate and EndEdit commit the pending edit into the DataTable, so Update can
                ' see the new or changed row.
                Me.Validate()
                Me.Waiter_MasterBindingSource.EndEdit()
                Me.Waiter_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.Waiter_Master)
            Else
                Dim ST As tblWaiter_Master
                Dim DB As New NewsDBMLDataContext
                ' Same duplicate test, but it excludes the row being edited. A waiter can
                ' therefore keep its own name without being treated as a duplicate.
                ST = (From I In DB.tblWaiter_Masters Where I.Waiter_Name = txtWaiterName.Text And I.Waiter_ID <> T_ID And I.Company_ID = _CompanyCode Order By I.Waiter_Name Descending Select I).FirstOrDefault
                If ST IsNot Nothing Then
                    Exit Sub
                End If
                ' Writes to whatever row is current in the binding source. This relies on the
                ' double-clicked row staying current, which holds because the grid is disabled
                ' while editing.
                SetCurrentRowValueViaBinding(Me.Waiter_MasterBindingSource, "Waiter_ID", T_ID)
                SetCurrentRowValueViaBinding(Me.Waiter_MasterBindingSource, "Waiter_Name", txtWaiterName.Text)
                SetCurrentRowValueViaBinding(Me.Waiter_MasterBindingSource, "Company_ID", _CompanyCode)
                Me.Validate()
                Me.Waiter_MasterBindingSource.EndEdit()
                Me.Waiter_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.Waiter_Master)

            End If

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Waiter Master Save " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' The form is closed before ErrorMessage reports the exception.
            Me.Close()
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub ClearAll()
        Try
            T_ID = 0
            txtWaiterName.Text = ""
            ' Re-enables the grid so another row can be picked for editing.
            GridControl1.Enabled = True
            btnSave.Text = "Add"
            txtWaiterName.Focus()
            txtWaiterName.SelectAll()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Waiter Clear " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fires after the grid removes a row, so the deletion reaches the database at once rather than
    ''' waiting for a save.
    ''' </summary>
    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            Me.Validate()
            Me.Waiter_MasterBindingSource.EndEdit()
            Me.Waiter_MasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.Waiter_Master)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Waiter  Row Delete " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            ' Enters edit mode by copying the focused row's id and name into the form. The grid is
            ' then locked so the current row cannot change before saving.
            T_ID = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Waiter_ID"))
            txtWaiterName.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Waiter_Name"))
            GridControl1.Enabled = False
            btnSave.Text = "Update"
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Waiter Row Double Click " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Waiter_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Waiter_Master, _CompanyCode)
    End Sub
    Private Sub FrmTableMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
            txtWaiterName.Focus()
            txtWaiterName.SelectAll()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Waiter Master Load " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The designer-configured validation rules must pass before anything is saved.
        If DxValidationProvider1.Validate = False Then
            Exit Sub
        End If
        save()
        ' Runs whether save inserted, updated, or skipped a duplicate, and it always returns the
        ' form to add mode.
        ClearAll()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ClearAll()
    End Sub

    Private Sub FrmTableMaster_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Shortcuts: Ctrl+X closes, Ctrl+A saves, Ctrl+R clears and Ctrl+D deletes. The
            ' handlers are called with Nothing arguments, which they do not read.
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
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " Waiter Master MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try

            ' Deleting is allowed only in add mode. After confirmation, the selected grid rows are
            ' removed, and GridView1_RowDeleted then saves that change.
            If T_ID <= 0 Then
                If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    Me.GridView1.DeleteSelectedRows()
                Else
                    Exit Sub
                End If
            Else
                XtraMessageBox.Show("Frist Update then Delete!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " Waiter Master Delete " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without saving any text still in the name box.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub
End Class
