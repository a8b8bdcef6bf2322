' Pressing a tile in TileView1 either updates the matching order line in GridView5 or adds a new
' one filled from the tile's values. The handler first scans GridView5 for a line with the same
' item id and a KOT number one above lblKotNo. If it finds one, it sets that line's quantity and
' display text and returns. Otherwise it adds a row and copies type, item, KOT number, measure,
' price, tax-adjusted rate, discount, description and tax shares from the tile. For items flagged
' to ask weight, the quantity comes from serialtohere divided by 1000, or from the
' frmCustomWeightAsk flyout when that call throws.
Imports LanroVel.GlobalModule
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Tile

Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub TileView1_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView1.ItemPress
        Dim itemText As String
        Dim startRow As Integer = 0
        ' A line matches only when both the item id and the KOT number agree. For example, with
        ' lblKotNo showing 4, only rows with KOT number 5 match, so the same item in an earlier
        ' KOT gets a new row.
        For i As Integer = startRow To GridView5.DataRowCount - 1
            If GetRowValue(TileView1, colid1) = GridView5.GetRowCellValue(i, colItem) And GridView5.GetRowCellValue(i, ColKot_No) = lblKotNo.Text + 1 Then

                If GetRowValue(TileView1, colAskWeight) Then
                    Dim qnty As Double
                    Dim grams As Integer
                    Try
                        qnty = serialtohere()
                        ' The serialtohere result is scaled down by 1000, so 1250 becomes 1.25.
                        ' Any exception from it falls through to the manual flyout.
                        qnty = qnty / 1000
                    Catch ex As Exception
                        Dim customWeight As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                        Dim flyout = New FlyoutDialog(Me.FindForm, customWeight)
                        flyout.Properties.Style = FlyoutStyle.MessageBox
                        flyout.ShowDialog()
                        If CDbl(customWeight.ComboBoxEdit1.Text) > 0 Then
                            grams = 1000 * CDbl(customWeight.ComboBoxEdit1.Text)
                        Else
                            grams = 0
                        End If
                        grams = grams + CDbl(customWeight.ComboBoxEdit2.Text)
                        ' An empty or non-numeric entry (the dialog closed) leaves the row as it
                        ' was.
                        If Not IsNumeric(customWeight.TextEdit1.Text) Then Exit Sub
                        qnty = customWeight.TextEdit1.Text
                    End Try
                    ' For weighed items the quantity is overwritten rather than added to. The
                    ' display column shows the weight followed by the row's measure, for example
                    ' "1.25 " plus the measure.
                    GridView5.SetRowCellValue(i, colQuantity, qnty)
                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                    GridView5.SetRowCellValue(i, colposweight, qnty.ToString + " " + GridView5.GetRowCellValue(i, colmesure))
                Else
                    ' For counted items the existing quantity is the base. With two parts in
                    ' strarr, an empty second part adds one (2 becomes 3), while a non-empty
                    ' second part replaces the quantity outright.
                    Dim qnty = GridView5.GetRowCellValue(i, colQuantity)
                    If strarr.Count() = 2 Then
                        Dim strval = strarr(1)
                        If strval = "" Then
                            GridView5.SetRowCellValue(i, colQuantity, qnty + 1)
                            ' A measure of "0" suppresses the unit suffix, so the display shows
                            ' only the number.
                            GridView5.SetRowCellValue(i, colposweight, (qnty + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString = "0", "", " " + GridView5.GetRowCellValue(i, colmesure)))
                        Else
                            GridView5.SetRowCellValue(i, colQuantity, strval)
                            GridView5.SetRowCellValue(i, colposweight, strval.ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString = "0", "", " " + GridView5.GetRowCellValue(i, colmesure)))
                        End If
                    Else
                        GridView5.SetRowCellValue(i, colQuantity, qnty + 1)
                        GridView5.SetRowCellValue(i, colposweight, (qnty + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString = "0", "", " " + GridView5.GetRowCellValue(i, colmesure)))
                    End If
                End If

                ' Focus moves to the matched row, and the editor is opened on visible column 2 and
                ' then on column 0 before UpdateCurrentRow posts the changed values.
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()

                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()


                GridView5.UpdateCurrentRow()

                ' Selecting all the lookup text means the next typed search replaces it.
                GridLookUpEdit1.SelectAll()

                ' Returning here keeps a matched item from also being added as a second line.
                Exit Sub
            End If
        Next

        Dim ItemPrice As Double
        ' The tile's selling price is the starting price. It may still be replaced by the price
        ' flyout below, before any tax split.
        ItemPrice = GetRowValue(TileView1, colSellingPrice)
        ItemPrice = GetRowValue(TileView1, colSellingPrice)
        'Add New Row
        GridView5.AddNewRow()
        GridView5.SetFocusedRowCellValue(colInvoiceCode, 0)
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView1, colType1))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView1, colid1))
        ' The same KOT number the match loop looks for, so a second press of this tile finds this
        ' row.
        GridView5.SetFocusedRowCellValue(ColKot_No, Convert.ToInt32(lblKotNo.Text) + 1)
        ' A tile measure of "0" is stored as an empty string.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView1, colMeasure).ToString = "0", "", GetRowValue(TileView1, colMeasure)))

        Try

            ' An expired item only raises a warning. A missing or unparseable expiry date throws,
            ' the exception is swallowed, and the row is added anyway.
            If Now() >= CDate(GetRowValue(TileView1, colExpireDate)) Then
                GlobalModule.Msg("W:Keep in mind that item date has been expired!")

            End If
        Catch
        End Try

        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView1, GridColumn4))

        ' This mirrors the weight handling for a matched row but writes to the focused new row.
        If GetRowValue(TileView1, colAskWeight) Then
            Dim qnty As Double
            Dim grams As Integer
            Try
                qnty = serialtohere()
                qnty = qnty / 1000
            Catch ex As Exception
                Dim customWeight As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                Dim flyout = New FlyoutDialog(Me.FindForm, customWeight)
                flyout.Properties.Style = FlyoutStyle.MessageBox
                flyout.ShowDialog()
                If CDbl(customWeight.ComboBoxEdit1.Text) > 0 Then
                    grams = 1000 * CDbl(customWeight.ComboBoxEdit1.Text)
                Else
                    grams = 0
                End If
                grams = grams + CDbl(customWeight.ComboBoxEdit2.Text)
                ' The row is already added: an empty or non-numeric entry gives it weight 0.
                If IsNumeric(customWeight.TextEdit1.Text) Then qnty = customWeight.TextEdit1.Text
            End Try
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, qnty)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, qnty.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))
        Else
            ' This follows the same strarr rule as for a matched row, except that the base
            ' quantity is 1 instead of the old value.
            If strarr.Count() = 2 Then
                Dim strval = strarr(1)
                If strval = "" Then
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString = "0", "", " " + GridView5.GetFocusedRowCellValue(colmesure)))
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, strval)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, strval.ToString + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString = "0", "", " " + GridView5.GetFocusedRowCellValue(colmesure)))
                End If
            Else
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString = "0", "", " " + GridView5.GetFocusedRowCellValue(colmesure)))
            End If
        End If
        ' The tile price pre-fills the dialog, and a number confirmed replaces it before the tax
        ' split. Other text keeps the tile price.
        If GetRowValue(TileView1, colRateEditable) Then

            ' The quantity dialog is reused for price entry by relabelling it.
            Dim priceBox = New ItemQuantity
            priceBox.TextEdit1.Text = ItemPrice
            priceBox.LabelControl3.Text = "Price"
            Dim flyout = New FlyoutDialog(Me.FindForm, priceBox)
            flyout.Properties.Style = FlyoutStyle.MessageBox
            flyout.ShowDialog()

            If IsNumeric(priceBox.TextEdit1.Text) Then ItemPrice = priceBox.TextEdit1.Text

        End If

        ' Both without-GST columns get the final price, whether or not it was edited.
        SetRowValue(GridView5, colWithoutGSTRate, ItemPrice)
        SetRowValue(GridView5, colWithoutGSTRate_New, ItemPrice)
        Try
            ' A tax-inclusive price has the tax backed out: 118 with IGST 18 gives 118 / 1.18 =
            ' 100. If anything in this block throws, both rate columns take the price unchanged.
            If GetRowValue(TileView1, colSellIncludeTax) = True Then
                SetRowValue(GridView5, GridColumn2, ItemPrice / (1 + GetRowValue(TileView1, colIGST1) / 100))
                SetRowValue(GridView5, stablerate, ItemPrice / (1 + GetRowValue(TileView1, colIGST1) / 100))
            Else
                SetRowValue(GridView5, GridColumn2, ItemPrice)
                SetRowValue(GridView5, stablerate, ItemPrice)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, ItemPrice)
            SetRowValue(GridView5, stablerate, ItemPrice)
        End Try

        ' The tile's discount is copied to the new row as it is.
        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView1, colDiscount))

        SetRowValue(GridView5, colDescription, GetRowValue(TileView1, colDescription1))

        ' When colIGST.Tag is True, only IGST is charged and CGST and SGST are zeroed. Otherwise
        ' IGST is zeroed and the CGST and SGST shares are copied from the tile. CESS is copied in
        ' both cases.
        If colIGST.Tag = True Then
            SetRowValue(GridView5, colIGST, GetRowValue(TileView1, colIGST1))

            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)
        Else
            SetRowValue(GridView5, colIGST, 0)

            SetRowValue(GridView5, colCGST, GetRowValue(TileView1, colCGST1))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView1, colSGST1))
        End If
        SetRowValue(GridView5, colCESS, GetRowValue(TileView1, colCESS1))

        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

        ' As for a matched row, the editor is opened on visible column 2 and then on column 0 of
        ' the new row before it is posted.
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)
        GridView5.ShowEditor()

        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()

        itemText = GridView5.GetFocusedRowCellDisplayText(colItem)
        ' This posts the new row's values to the grid's data source.
        GridView5.UpdateCurrentRow()



    End Sub


End Class
