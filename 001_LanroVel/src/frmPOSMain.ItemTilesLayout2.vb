' Adds the item behind a tapped product tile to the current ticket grid. If a row for the same
' item already sits under the next ticket number, only that row's quantity changes; otherwise a
' new row is added and filled with price, tax, measure and description values from the tile. The
' quantity comes from a scale reading for weighed items, from the second value in the shared
' strarr collection, or defaults to one (or to one more on an existing row). When the
' price-category box is ticked, the price must come from Multi_PriceMasters, and a missing entry
' stops the click with a warning. Each path ends by showing grid editors, committing the row and
' moving focus back to the entry controls.
Imports System.Data.SqlClient
Imports LanroVel.GlobalModule
Imports DevExpress.XtraEditors

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Works in two phases: a search loop that updates the first matching row and returns, then the
    ''' add-new-row path, reached only when no row matched.
    ''' </summary>
    Private Sub TileView3_ItemClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView3.ItemClick

        Dim item_Text As String
        Dim item_Price As Double
        ' cch is the row index where the search starts; at 0 every data row is checked.
        Dim cch As Integer = 0
        Dim weight As Double = 0
        For i As Integer = cch To GridView5.DataRowCount - 1
            ' A row matches when its item equals the tile's item and its KOT number equals the
            ' label value plus one. With lblKotNo showing 7, only rows under ticket 8 count, so
            ' rows from earlier tickets with this item are left alone and a new row is added
            ' instead.
            If GetRowValue(TileView3, TileViewColumn1) = GridView5.GetRowCellValue(i, colItem) And GridView5.GetRowCellValue(i, ColKot_No) = lblKotNo.Text + 1 Then
                ' For an existing row, the price lookup only confirms that a category price
                ' exists. The row keeps its price and only its quantity changes.
                If CheckEdit1.Checked = True Then
                    Try
                        Dim dbPrice As New DataClasses1DataContext()
                        ' Sorting by ID descending and taking the first entry picks the most
                        ' recently added price for this item, category and company.
                        Dim itmPrice = (From j In dbPrice.Multi_PriceMasters Where j.Item = Convert.ToInt32(GetRowValue(TileView3, TileViewColumn1)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault
                        If itmPrice Is Nothing Then
                            XtraMessageBox.Show("Please Frist Add To Price In This Item!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Exit Sub
                        End If
                    Catch ex As Exception
                        ' Any lookup failure, such as a conversion error on the category value, is
                        ' shown and ends the click without touching the grid.
                        Msg(ex.Message)
                        Exit Sub
                    End Try
                End If
                ' When the tile's TileViewColumn35 flag is true, the quantity is taken from
                ' serialtohere instead of being counted.
                If GetRowValue(TileView3, TileViewColumn35) Then
                    Try
                        weight = CDbl(serialtohere())
                        ' The raw reading is divided by 1000, so 1250 becomes a quantity of 1.25.
                        weight = weight / 1000
                        GridView5.SetRowCellValue(i, colQuantity, weight)
                        GridView5.SetRowCellValue(i, colweightfrommachine, True)
                        ' posweight is display text: the quantity, a space, then the row's
                        ' measure.
                        GridView5.SetRowCellValue(i, colposweight, weight.ToString & " " + GridView5.GetRowCellValue(i, colmesure))
                    Catch ex As Exception
                        ' Reached when reading or converting the scale value fails. A non-empty
                        ' second strarr value is used as the quantity. Otherwise, whether that
                        ' value is empty or strarr lacks two elements, the user is asked for the
                        ' weight.
                        If strarr.Count = 2 Then
                            Dim x As String = strarr(1)
                            If x = "" Then
                                Dim frmCustomWeight As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                                Dim frmCustomWeight1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frmCustomWeight)
                                frmCustomWeight1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                ' ShowDialog blocks until the popup closes, so the text read next
                                ' is what the user entered.
                                frmCustomWeight1.ShowDialog()
                                Dim grams As Integer
                                ' ComboBoxEdit1 and ComboBoxEdit2 are combined into grams (1 and
                                ' 250 give 1250), but the quantity written below comes from
                                ' TextEdit1.
                                If CDbl(frmCustomWeight.ComboBoxEdit1.Text) > 0 Then
                                    grams = CInt(1000 * CDbl(frmCustomWeight.ComboBoxEdit1.Text))
                                Else
                                    grams = 0
                                End If
                                grams = CInt(grams + CDbl(frmCustomWeight.ComboBoxEdit2.Text))
                                ' Non-numeric text in TextEdit1 ends the click and leaves the row
                                ' unchanged.
                                If Not IsNumeric(frmCustomWeight.TextEdit1.Text) Then
                                    Exit Sub
                                End If
                                weight = Convert.ToDouble(frmCustomWeight.TextEdit1.Text)
                                GridView5.SetRowCellValue(i, colQuantity, weight)
                                GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                GridView5.SetRowCellValue(i, colposweight, weight.ToString & " " + GridView5.GetRowCellValue(i, colmesure))
                            Else
                                ' The strarr value replaces the quantity rather than adding to it.
                                ' The measure suffix is appended only when the row's measure text
                                ' is not "0".
                                GridView5.SetRowCellValue(i, colQuantity, x)
                                GridView5.SetRowCellValue(i, colposweight, x.ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                            End If
                        Else
                            Dim frmCustomWeight As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                            Dim frmCustomWeight1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frmCustomWeight)
                            frmCustomWeight1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                            frmCustomWeight1.ShowDialog()
                            Dim grams As Integer
                            If CDbl(frmCustomWeight.ComboBoxEdit1.Text) > 0 Then
                                grams = CInt(1000 * CDbl(frmCustomWeight.ComboBoxEdit1.Text))
                            Else
                                grams = 0
                            End If
                            grams = CInt(grams + CDbl(frmCustomWeight.ComboBoxEdit2.Text))
                            If Not IsNumeric(frmCustomWeight.TextEdit1.Text) Then
                                Exit Sub
                            End If
                            weight = Convert.ToDouble(frmCustomWeight.TextEdit1.Text)
                            GridView5.SetRowCellValue(i, colQuantity, weight)
                            GridView5.SetRowCellValue(i, colweightfrommachine, True)
                            GridView5.SetRowCellValue(i, colposweight, weight.ToString & " " + GridView5.GetRowCellValue(i, colmesure))
                        End If
                    End Try
                Else
                    ' For items that are not weighed, the existing quantity goes up by one unless
                    ' strarr holds a non-empty second value.
                    Dim currentQuantity As Object = GridView5.GetRowCellValue(i, colQuantity)
                    If strarr.Count = 2 Then
                        Dim x As String = strarr(1)
                        If x = "" Then
                            ' currentQuantity is an Object, so the addition is late-bound; a row
                            ' holding 3 becomes 4.
                            GridView5.SetRowCellValue(i, colQuantity, currentQuantity + 1)
                            GridView5.SetRowCellValue(i, colposweight, (currentQuantity + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                        Else
                            GridView5.SetRowCellValue(i, colQuantity, x)
                            GridView5.SetRowCellValue(i, colposweight, x.ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                        End If
                    Else
                        GridView5.SetRowCellValue(i, colQuantity, currentQuantity + 1)
                        GridView5.SetRowCellValue(i, colposweight, (currentQuantity + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                    End If
                End If
                ' The editor is shown on visible column 2 and then on column 0, moving the focused
                ' cell across the row before UpdateCurrentRow commits its edits.
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()
                ' Leaving here keeps a matched click from also adding a new row below.
                Exit Sub
            End If
        Next
        ' The tile's TileViewColumn14 value is the default price; the category lookup below can
        ' replace it.
        item_Price = GetRowValue(TileView3, TileViewColumn14)
        If CheckEdit1.Checked = True Then
            Try
                Dim dbPrice As New DataClasses1DataContext()
                ' This is the same latest-entry lookup as above, but here the found price replaces
                ' the tile price.
                Dim itmPrice = (From i In dbPrice.Multi_PriceMasters Where i.Item = Convert.ToInt32(GetRowValue(TileView3, TileViewColumn1)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.ID Descending Select i).FirstOrDefault
                If itmPrice IsNot Nothing Then
                    item_Price = itmPrice.Price
                Else
                    XtraMessageBox.Show("Please Frist Add To Price In This Item!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            Catch ex As Exception
                Msg(ex.Message)
                Exit Sub
            End Try
        Else
            item_Price = GetRowValue(TileView3, TileViewColumn14)
        End If
        ' The weight is gathered before AddNewRow, so a non-numeric prompt entry exits without
        ' leaving a half-filled new row.
        If GetRowValue(TileView3, TileViewColumn35) Then
            Try
                weight = CDbl(serialtohere())
                weight = weight / 1000
            Catch ex As Exception
                If strarr.Count = 2 Then
                    Dim x As String = strarr(1)
                    ' When strarr carries a non-empty second value, weight stays 0 here; the
                    ' quantity block further down uses that value instead.
                    If x = "" Then
                        Dim frmCustomWeight As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                        Dim frmCustomWeight1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frmCustomWeight)
                        frmCustomWeight1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                        frmCustomWeight1.ShowDialog()
                        Dim grams As Integer
                        If CDbl(frmCustomWeight.ComboBoxEdit1.Text) > 0 Then
                            grams = CInt(1000 * CDbl(frmCustomWeight.ComboBoxEdit1.Text))
                        Else
                            grams = 0
                        End If
                        grams = CInt(grams + CDbl(frmCustomWeight.ComboBoxEdit2.Text))
                        If Not IsNumeric(frmCustomWeight.TextEdit1.Text) Then
                            Exit Sub
                        End If
                        weight = Convert.ToDouble(frmCustomWeight.TextEdit1.Text)
                    End If
                Else
                    Dim frmCustomWeight As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                    Dim frmCustomWeight1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frmCustomWeight)
                    frmCustomWeight1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                    frmCustomWeight1.ShowDialog()
                    Dim grams As Integer
                    If CDbl(frmCustomWeight.ComboBoxEdit1.Text) > 0 Then
                        grams = CInt(1000 * CDbl(frmCustomWeight.ComboBoxEdit1.Text))
                    Else
                        grams = 0
                    End If
                    grams = CInt(grams + CDbl(frmCustomWeight.ComboBoxEdit2.Text))
                    If Not IsNumeric(frmCustomWeight.TextEdit1.Text) Then
                        Exit Sub
                    End If
                    weight = Convert.ToDouble(frmCustomWeight.TextEdit1.Text)
                End If

            End Try
        End If
        ' AddNewRow focuses the new row, so the focused-row writes below all land on it.
        GridView5.AddNewRow()
        GridView5.SetFocusedRowCellValue(colInvoiceCode, 0)
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView3, TileViewColumn3))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView3, TileViewColumn1))
        ' This uses the same label-plus-one ticket number as the search, so a second tap on this
        ' tile finds this row and updates its quantity.
        GridView5.SetFocusedRowCellValue(ColKot_No, Convert.ToInt32(lblKotNo.Text) + 1)
        ' A measure of "0" is stored as empty text.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView3, TileViewColumn16).ToString = "0", "", GetRowValue(TileView3, TileViewColumn16)))
        Try
            ' An expired item is still added, with only a warning. A missing or unreadable date is
            ' ignored by the empty Catch.
            If Now >= Convert.ToDateTime(GetRowValue(TileView3, TileViewColumn20)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception
        End Try
        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView3, TileViewColumn4))
        ' Quantity for the new row: a non-empty strarr value if present, else the weight for
        ' weighed items, else 1.
        If strarr.Count = 2 Then
            Dim x As String = strarr(1)
            If x = "" Then
                If GetRowValue(TileView3, TileViewColumn35) Then
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight.ToString & " " + GridView5.GetFocusedRowCellValue(colmesure))
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                End If
            Else
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, x)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, x.ToString + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
            End If
        ElseIf GetRowValue(TileView3, TileViewColumn35) Then
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight.ToString & " " + GridView5.GetFocusedRowCellValue(colmesure))
        Else
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
        End If
        ' Items flagged for open pricing ask for the price in a popup. A typed number replaces
        ' item_Price; other text keeps it.
        If GetRowValue(TileView3, TileViewColumn34) = True Then
            Dim frm As New ItemQuantity
            frm.TextEdit1.Text = item_Price
            frm.LabelControl3.Text = "Price"
            Dim displayControl As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
            displayControl.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
            displayControl.ShowDialog()
            If IsNumeric(frm.TextEdit1.Text) Then item_Price = frm.TextEdit1.Text
        End If
        ' Both rate columns start with the same price, including any price typed in the popup
        ' above.
        SetRowValue(GridView5, colWithoutGSTRate, item_Price)
        SetRowValue(GridView5, colWithoutGSTRate_New, item_Price)
        Try
            ' With TileViewColumn23 true, the percentage in TileViewColumn6 is taken out of the
            ' price less TileViewColumn17. Example: price 118, TileViewColumn17 10,
            ' TileViewColumn6 18 and quantity 2 give irate 108 / 1.18 = 91.525…, and rate 10 × 2 +
            ' 91.525 = 111.53 after rounding.
            If GetRowValue(TileView3, TileViewColumn23) = True Then
                Dim rate As Double = 0
                Dim irate As Double = 0
                irate = Convert.ToDouble(item_Price - GetRowValue(TileView3, TileViewColumn17)) / (1 + Convert.ToDouble(GetRowValue(TileView3, TileViewColumn6)) / 100)
                rate = Math.Round(Convert.ToDouble(GetRowValue(TileView3, TileViewColumn17) * Convert.ToDouble(GetRowValue(GridView5, colQuantity)) + irate), 2)
                SetRowValue(GridView5, GridColumn2, rate.ToString)
                SetRowValue(GridView5, stablerate, rate.ToString)
            Else
                SetRowValue(GridView5, GridColumn2, item_Price)
                SetRowValue(GridView5, stablerate, item_Price)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, item_Price)
            SetRowValue(GridView5, stablerate, item_Price)
        End Try
        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView3, TileViewColumn17))
        SetRowValue(GridView5, colDescription, GetRowValue(TileView3, TileViewColumn18))
        ' colIGST.Tag chooses between a single IGST percentage and a CGST/SGST split. The unused
        ' side is set to 0, so the row never carries both.
        If Me.colIGST.Tag = True Then
            SetRowValue(GridView5, colIGST, GetRowValue(TileView3, TileViewColumn6))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)

        Else
            SetRowValue(GridView5, colIGST, 0)
            SetRowValue(GridView5, colCGST, GetRowValue(TileView3, TileViewColumn8))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView3, TileViewColumn7))
        End If
        ' CESS is copied whichever tax split was chosen.
        SetRowValue(GridView5, colCESS, GetRowValue(TileView3, TileViewColumn9))
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        ' This is the same editor sequence as the update path: column 2, then column 0, then a
        ' commit of the new row.
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)
        GridView5.ShowEditor()
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()
        item_Text = GridView5.GetFocusedRowCellDisplayText(colItem)
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()
        ' The lookup text is cleared for the next item, whereas the update path only selects it.
        GridLookUpEdit1.Text = ""
    End Sub

End Class
