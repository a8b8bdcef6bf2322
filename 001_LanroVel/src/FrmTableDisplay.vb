' Lets the user choose how an order is served, either by picking a dining table from tiles
' coloured by status, or by choosing pick-up or home delivery. The choice is handed back through
' the shared values GblTableId, GblTableName and GblType, and then the form closes. Callers read
' those values after the form is gone.
Imports DevExpress.XtraGrid.Views.Tile

Public Class FrmTableDisplay
    Public Sub New()
        InitializeComponent()
        ' The XpoProvider prefix names the SQL Server provider for the DevExpress data source. The
        ' company code parameter is set before Fill so that the query runs with it.
        SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource3.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource3.Fill()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' Closing without a choice resets all three shared values, so an empty GblType means nothing
    ''' was picked.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        GblTableId = 0
        GblTableName = ""
        GblType = ""
        Me.Close()
    End Sub
    Private Sub TileView6_ItemPress(sender As Object, e As TileViewItemClickEventArgs) Handles TileView6.ItemPress
        Try
            ' If either read throws, the form stays open, but GblTableId may already hold the new
            ' value.
            GblTableId = GetRowValue(TileView6, colTable_ID)
            GblTableName = GetRowValue(TileView6, colTable_Name)
            GblType = "Table"
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TileView6_ItemCustomize(sender As Object, e As TileViewItemCustomizeEventArgs) Handles TileView6.ItemCustomize
        Try
            Dim v As TileView = CType(sender, TileView)
            ' The status text in colType2 picks the tile colour. A row with any other status keeps
            ' its default look.
            If CStr(v.GetRowCellValue(e.RowHandle, colType2) = "Blank Table") Then
                e.Item.AppearanceItem.Normal.BackColor = Color.FromArgb(215, 196, 157)
                e.Item.AppearanceItem.Normal.ForeColor = Color.White
            ElseIf CStr(v.GetRowCellValue(e.RowHandle, colType2) = "Running Table") Then
                e.Item.AppearanceItem.Normal.BackColor = Color.FromArgb(149, 165, 166)
                e.Item.AppearanceItem.Normal.ForeColor = Color.White
            ElseIf CStr(v.GetRowCellValue(e.RowHandle, colType2) = "Printed Table") Then
                e.Item.AppearanceItem.Normal.BackColor = Color.FromArgb(46, 204, 113)
                e.Item.AppearanceItem.Normal.ForeColor = Color.White
            ElseIf CStr(v.GetRowCellValue(e.RowHandle, colType2) = "Paid Table") Then
                e.Item.AppearanceItem.Normal.BackColor = Color.FromArgb(52, 152, 219)
                e.Item.AppearanceItem.Normal.ForeColor = Color.White
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            GblTableId = 0
            GblTableName = ""
            GblType = "Pick Up"
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Delivery and pick-up orders carry no table, so the table id is 0 and the name is empty.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            GblTableId = 0
            GblTableName = ""
            GblType = "Home Delivery"
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
