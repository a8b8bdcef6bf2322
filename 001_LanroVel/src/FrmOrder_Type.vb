' Maintains the company's list of order types: a grid of the rows loaded for `_CompanyCode`, plus
' one text box used both to add new names and to rename existing ones. `T_ID` switches the form
' between add and edit mode. A double-click enters edit mode and `ClearAll` leaves it. `save`
' checks the database for a duplicate name through the LINQ data context, then writes through the
' binding source and table adapter. Every handler's errors are appended to `Setting\log.txt` under
' the startup folder.
Imports DevExpress.XtraEditors
Imports System.IO
Public Class FrmOrder_Type
    ''' <summary>
    ''' Zero means add mode. A grid double-click sets it to that row's `OrderType_ID`, and
    ''' `ClearAll` sets it back to zero.
    ''' </summary>
    Dim T_ID As Integer = 0
    Sub save()
        Try
            If T_ID = 0 Then
                Dim db As New NewsDBMLDataContext
                ' Duplicate check is per company and matches the name exactly. On a match the save
                ' quits with a warning, and the caller still clears the entry.
                Dim found = (From p In db.tblOrder_Types Where p.Ordertype_name = txtordertype.Text And p.Company_ID = _CompanyCode).OrderByDescending(Function(i) i.Ordertype_name).Select(Function(i) i).FirstOrDefault
                If Not found Is Nothing Then
                    XtraMessageBox.Show("Order Type Already Exists!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' `AddNew` makes a fresh row the binding source's current item, so the values set
                ' against the current row on the next two lines fill that new row.
                Order_TypeBindingSource.AddNew()
                SetCurrentRowValueViaBinding(Order_TypeBindingSource, "Ordertype_name", txtordertype.Text)
                SetCurrentRowValueViaBinding(Order_TypeBindingSource, "Company_ID", _CompanyCode)
                ' `Validate` pushes pending control edits and `EndEdit` commits the row into the
                ' DataTable. Only then does `Update` see the row as added or modified and write it
                ' to the database.
                Me.Validate()
                Order_TypeBindingSource.EndEdit()
                Order_TypeTableAdapter.Update(Me.DrateNex_OfficeDataSet.Order_Type)
            Else
                Dim db As New NewsDBMLDataContext
                ' Excluding the row's own `OrderType_ID` lets a row be saved with its name
                ' unchanged without being flagged as its own duplicate.
                Dim found = (From p In db.tblOrder_Types Where p.Ordertype_name = txtordertype.Text And p.OrderType_ID <> T_ID And p.Company_ID = _CompanyCode).OrderByDescending(Function(i) i.Ordertype_name).Select(Function(i) i).FirstOrDefault
                If Not found Is Nothing Then
                    XtraMessageBox.Show("Order Type Already Exists!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' The edit path writes to whatever row is current in the binding source rather
                ' than looking up `T_ID`. The grid is disabled during editing, which keeps the
                ' double-clicked row current.
                SetCurrentRowValueViaBinding(Order_TypeBindingSource, "OrderType_ID", T_ID)
                SetCurrentRowValueViaBinding(Order_TypeBindingSource, "Ordertype_name", txtordertype.Text)
                SetCurrentRowValueViaBinding(Order_TypeBindingSource, "Company_ID", _CompanyCode)
                Me.Validate()
                Order_TypeBindingSource.EndEdit()
                Order_TypeTableAdapter.Update(Me.DrateNex_OfficeDataSet.Order_Type)
            End If
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            ' Each log entry holds a heading, the exception message and the part of the stack
            ' trace from its last "c" character onward.
            File.AppendAllText(logFile, Environment.NewLine & "Order Type Master Save " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' On failure the form closes first, then the error is shown.
            Me.Close()
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub ClearAll()
        Try
            ' Returns the form to add mode and re-enables the grid so another row can be picked.
            T_ID = 0
            txtordertype.Text = ""
            GridControl1.Enabled = True
            btnSave.Text = "Add"
            txtordertype.Focus()
            txtordertype.SelectAll()
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "Order Type Clear " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Deleting a grid row only marks it deleted in the DataTable, and this `Update` sends that
    ''' delete to the database at once.
    ''' </summary>
    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            Me.Validate()
            Order_TypeBindingSource.EndEdit()
            Order_TypeTableAdapter.Update(Me.DrateNex_OfficeDataSet.Order_Type)
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "Order Type Row Delete " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            ' For example, double-clicking a row with `OrderType_ID` 7 sets `T_ID` to 7, and the
            ' next save takes the update branch.
            T_ID = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "OrderType_ID"))
            txtordertype.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Ordertype_name"))
            ' Disabling the grid stops the focused row from changing while its name is being
            ' edited.
            GridControl1.Enabled = False
            btnSave.Text = "Update"
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "Order Type Row Double Click " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.Order_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Order_Type, _CompanyCode)

    End Sub

    Private Sub FrmOrder_Type_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
            txtordertype.Focus()
            txtordertype.SelectAll()
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "Order Type Master Load " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The validation provider stops the save when the entry fails its rules. When validation
        ' passes, `ClearAll` runs after `save` however the save ended.
        If Not DxValidationProvider1.Validate Then Exit Sub
        save()
        ClearAll()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ClearAll()
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: Ctrl+X closes, Ctrl+A saves, Ctrl+R clears and Ctrl+D deletes. The
    ''' button handlers are called with `Nothing` arguments, since they do not read them.
    ''' </summary>
    Private Sub FrmOrder_Type_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                btnSave_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & " Order Type Master MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Deleting is allowed only in add mode. While a row is loaded for editing, the user is
            ' told to finish the update first.
            If T_ID <= 0 Then
                If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' Removing the selected rows raises `GridView1_RowDeleted`, which saves the
                    ' deletion.
                    GridView1.DeleteSelectedRows()
                End If
            Else
                XtraMessageBox.Show("Frist Update then Delete!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & " Order Type Master Delete " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without saving. Unsaved text in the entry box is discarded.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub
End Class
