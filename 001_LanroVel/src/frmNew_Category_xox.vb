' Edits the rows of one expense category in a grid bound to the tblExpensesCategoryxoxo table. The
' constructor picks a mode: edit loads the rows matching EditRecordInvoiceID and _CompanyCode,
' delete loads and removes them at once, and the other modes load nothing. When the form is shown,
' the name box takes the first row's name. Saving copies that name and the company code onto every
' row, then writes the table back.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Public Class frmNew_Category_xox

    Private Sub frmNew_Category_xox_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        GridMajorProperty(GridView1, True, GridDesign.Simple, True)
    End Sub
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        If DxValidationProvider1.Validate = True Then
            ' Every row gets the same name, so the text box decides the category name for all rows
            ' shown.
            For i = 0 To GridView1.DataRowCount - 1
                GridView1.SetRowCellValue(i, colCategoryName, TextEdit1.Text)
                GridView1.SetRowCellValue(i, colCompanyCode, _CompanyCode)
            Next
            Try
                ' EndEdit pushes any pending grid edit into the table before Update writes it to
                ' the database.
                TblExpensesCategoryxoxoBindingSource.EndEdit()
                TblExpensesCategoryxoxoTableAdapter.Update(Me.DatasetExtra.tblExpensesCategoryxoxo)
                ' The form closes only if Update succeeds, and on an exception it stays open with
                ' the edits kept.
                Me.Close()
            Catch ex As Exception
                ErrorMessage(ex)
            End Try
        End If
    End Sub
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        AddNewRow(GridView1, 200)
    End Sub
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        EditRow(GridView1, 200)
    End Sub
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        GridView1.DeleteSelectedRows()
    End Sub
    Public Sub New(ByVal mode As Mode)
        InitializeComponent()
        Select Case mode
            Case Mode.EditRow
                ' EditRecordInvoiceID and _CompanyCode are read here, at construction, so they
                ' must be set before the form is created.
                Me.TblExpensesCategoryxoxoTableAdapter.FillBy(Me.DatasetExtra.tblExpensesCategoryxoxo, EditRecordInvoiceID, _CompanyCode)
            Case Mode.ChangeAttenstion
            Case Mode.Adjust
            Case Mode.DeleteRow
                Me.TblExpensesCategoryxoxoTableAdapter.FillBy(Me.DatasetExtra.tblExpensesCategoryxoxo, EditRecordInvoiceID, _CompanyCode)
                ' Rows are deleted from last to first so the remaining indexes don't shift. With
                ' three rows, deleting index 0 first would move the old index 2 to 1.
                For i = GridView1.DataRowCount - 1 To 0 Step -1
                    GridView1.DeleteRow(i)
                Next
                Try
                    TblExpensesCategoryxoxoBindingSource.EndEdit()
                    TblExpensesCategoryxoxoTableAdapter.Update(Me.DatasetExtra.tblExpensesCategoryxoxo)
                Catch ex As Exception
                    ErrorMessage(ex)
                End Try
            Case Mode.NewRow

        End Select
    End Sub

    Private Sub frmNew_Category_xox_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The name is read from row 0, which is the row the save step copies back over all rows.
        TextEdit1.Text = GridView1.GetRowCellValue(0, colCategoryName)
    End Sub

    Private Sub frmNew_Category_xox_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                ' The shortcuts pass Nothing for sender and args, which these handlers never read.
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.A Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.E Then
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.D Then
                SimpleButton4_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' A failure inside a shortcut is appended to a log file under the startup folder
            ' instead of being shown to the user.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "AddMeasurement MyBase.KeyDown " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
