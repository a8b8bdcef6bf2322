''' <summary>
''' Lists the current company's expense categories. refresh resets SqlDataSource1's connection and
''' company parameter, refills it, and runs after each action. Adding and editing open
''' frmNew_Category_xox, and editing hands over the row id through EditRecordInvoiceID.
''' </summary>
Public Class frmCategory_List_xox

    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
    End Sub

    Private Sub frmCategory_List_xox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, True, GridDesign.Simple, True)
        refresh()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Child(New frmNew_Category_xox(Mode.NewRow), False)
        refresh()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If CheckRow(GridView1) Then
            ' frmNew_Category_xox loads the row whose id is in EditRecordInvoiceID.
            EditRecordInvoiceID = GetRowValue(GridView1, colid)
            Child(New frmNew_Category_xox(Mode.EditRow), False)
            refresh()
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If CheckRow(GridView1) AndAlso Question("Are you sure to delete this record?") Then
            Try
                Dim ds As New DatasetExtra
                Dim ta As New DatasetExtraTableAdapters.tblExpensesCategoryxoxoTableAdapter
                ' FillBy is filtered on both the row id and the company code, so only this
                ' company's matching row is loaded and deleted. If nothing matches, Update has
                ' nothing to write.
                ta.FillBy(ds.tblExpensesCategoryxoxo, GetRowValue(GridView1, colid), _CompanyCode)
                For Each r As DataRow In ds.tblExpensesCategoryxoxo.Rows
                    r.Delete()
                Next
                ta.Update(ds.tblExpensesCategoryxoxo)
            Catch ex As Exception
                ErrorMessage(ex)
            End Try
            ' This runs after a failed delete as well, so the grid matches the database again.
            refresh()
        End If
    End Sub
End Class
