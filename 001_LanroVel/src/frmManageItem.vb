''' <summary>
''' Lists the current company's items. New and edit open Add_New_Item, edit passing the item id
''' through the shared EditRecordID; a double-click also edits. Delete differs from the grid-edit
''' forms: after a confirmation it removes the selected rows and writes them to the database at
''' once. On failure it reloads the table, dropping the deletion that was not saved.
''' </summary>
Public Class frmManageItem

    Sub refresh()
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub frmManageItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        refresh()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        refresh()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If CheckRow(GridView1) Then
            ' Add_New_Item loads the item whose id is in EditRecordID.
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New Add_New_Item(Mode.EditRow, -1), False)
            refresh()
        End If
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        SimpleButton2_Click(Nothing, Nothing)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If CheckRow(GridView1) AndAlso Question("Are you sure to delete this record?") Then
            Try
                GridView1.DeleteSelectedRows()
                Me.ItemBindingSource.EndEdit()
                Me.ItemTableAdapter.Update(Me.DrateNex_OfficeDataSet.Item)
            Catch ex As Exception
                ErrorMessage(ex)
                ' The reload brings back the rows marked deleted, so the grid again shows what the
                ' database holds.
                refresh()
            End Try
        End If
    End Sub
End Class
