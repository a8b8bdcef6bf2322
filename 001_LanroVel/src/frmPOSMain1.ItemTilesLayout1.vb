' Handles a press on an item tile in a point-of-sale screen by putting that item into the
' GridView5 sale grid. If a grid row already holds the same item, that row's quantity is raised,
' replaced or set to a weight, and the handler stops there. Otherwise a new row is added and
' filled from the pressed tile: type, measure, price, tax split, cess, discount and description.
' Weighed items take their weight from serialtohere and fall back to a manual weight dialog when
' that call throws. When CheckEdit1 is ticked, a price must exist in Multi_PriceMasters for the
' chosen category and company, or nothing changes.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UserDesigner
Imports System.Net.Sockets
Imports SuperSocket.ClientEngine
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports System.IO.Ports
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.Docking2010.Views

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub TileView1_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView1.ItemPress
        Dim grams As Integer

        Dim a As Integer = 0
        Dim b As String

        Dim rowIndex As Integer

        ' The first row whose colItem equals the tile's id is updated in place, and the method
        ' exits at the end of that branch. While a match exists, this handler never adds a second
        ' row for the same item.
        For rowIndex = 0 To GridView5.DataRowCount - 1

            If GetRowValue(TileView1, colid1) = GridView5.GetRowCellValue(rowIndex, colItem) Then
                If CheckEdit1.Checked = True Then
                    Dim findprice As Multi_PriceMaster

                    ' In this path the multi-price lookup only gates the update. If there is no
                    ' entry for the item, LookUpEdit2's category and _CompanyCode, or if any
                    ' database error occurs, a message is shown and the row is left unchanged.
                    Try

                        Dim g As New DataClasses1DataContext()

                        findprice = (From j In g.Multi_PriceMasters
                              Where j.Item = CInt(GetRowValue(TileView1, colid1)) And j.Category_ID = LookUpEdit2.EditValue And j.Company_Code = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault

                        If findprice Is Nothing Then
                            MessageBox.Show("Please Frist Add To Price In This Item")
                            Exit Sub
                        End If


                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Exit Sub
                    End Try
                End If

                If CBool(GetRowValue(TileView1, colAskWeight)) = True Then

                    Dim weight As Double

                    Try
                        ' The scale reading is divided by 1000, so 1250 from serialtohere becomes
                        ' 1.25. Any exception from the call or the conversion opens the manual
                        ' weight dialog instead.
                        weight = CDbl(serialtohere())
                        weight = weight / 1000

                    Catch ex As Exception
                        Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                        Dim flyout As New FlyoutDialog(FindForm(), frm)
                        flyout.Properties.Style = WindowsUI.FlyoutStyle.Popup

                        flyout.ShowDialog()
                        If frm.ComboBoxEdit1.Text > 0 Then
                            grams = 1000 * frm.ComboBoxEdit1.Text
                        Else
                            grams = 0
                        End If
                        grams = grams + frm.ComboBoxEdit2.Text
                        ' The typed weight is stored as it is, without the divide by 1000 used for
                        ' the scale reading. An empty or non-numeric entry leaves the row as it was.
                        If Not IsNumeric(frm.TextEdit1.Text) Then Exit Sub
                        weight = frm.TextEdit1.Text

                    End Try
                    GridView5.SetRowCellValue(rowIndex, colQuantity, weight)
                    ' The flag is set even when the weight was typed into the dialog.
                    GridView5.SetRowCellValue(rowIndex, colweightfrommachine, True)


                    ' The shown text is the weight, a space and the row's measure, so 1.25 with
                    ' measure M reads "1.25 M".
                    GridView5.SetRowCellValue(rowIndex, colposweight, weight.ToString() + " " + GridView5.GetRowCellValue(rowIndex, colmesure))

                Else
                    Dim currentQuantity As Object

                    currentQuantity = GridView5.GetRowCellValue(rowIndex, colQuantity)
                    ' When strarr has exactly two entries, a non-empty second entry becomes the
                    ' quantity as it stands. An empty second entry, or any other count, adds one
                    ' to the current quantity, so 3 becomes 4.
                    If strarr.Count = 2 Then
                        Dim ff As String

                        ff = strarr(1)

                        If ff = "" Then
                            GridView5.SetRowCellValue(rowIndex, colQuantity, currentQuantity + 1)

                            ' The measure is appended only when it is not "0", so a row with
                            ' measure "0" shows just the number.
                            GridView5.SetRowCellValue(rowIndex, colposweight, ((currentQuantity + 1).ToString() + IIf(Not GridView5.GetRowCellValue(rowIndex, colmesure).ToString() = "0", (" " + GridView5.GetRowCellValue(rowIndex, colmesure)), "")))

                        Else

                            GridView5.SetRowCellValue(rowIndex, colQuantity, ff)

                            GridView5.SetRowCellValue(rowIndex, colposweight, (ff.ToString() + IIf(Not GridView5.GetRowCellValue(rowIndex, colmesure).ToString() = "0", (" " + GridView5.GetRowCellValue(rowIndex, colmesure)), "")))
                        End If

                    Else
                        GridView5.SetRowCellValue(rowIndex, colQuantity, currentQuantity + 1)

                        GridView5.SetRowCellValue(rowIndex, colposweight, ((currentQuantity + 1).ToString() + IIf(Not GridView5.GetRowCellValue(rowIndex, colmesure).ToString() = "0", (" " + GridView5.GetRowCellValue(rowIndex, colmesure)), "")))
                    End If


                End If
                ' Focus visits visible column 2 and then column 0, opening the editor each time,
                ' before UpdateCurrentRow commits the row. Input focus then returns to TextEdit2
                ' and GridLookUpEdit1's text is selected for the next entry.
                GridView5.FocusedRowHandle = rowIndex
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)

                GridView5.ShowEditor()

                GridView5.FocusedRowHandle = rowIndex
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)

                GridView5.ShowEditor()

                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()

                Exit Sub
            End If
        Next

        ' Reached only when no grid row holds this item; the tile's selling price is the default
        ' rate.
        Dim price As Double

        price = GetRowValue(TileView1, colSellingPrice)

        Dim MultiRate As Multi_PriceMaster

        If CheckEdit1.Checked = True Then


            Try

                Dim g As New DataClasses1DataContext()

                ' The newest Multi_PriceMasters entry (highest ID) for the item, category and
                ' company replaces the selling price. A missing entry or any error stops the
                ' method before a row is added.
                MultiRate = (From j In g.Multi_PriceMasters
                           Where j.Item = CInt(GetRowValue(TileView1, colid1)) And j.Category_ID = LookUpEdit2.EditValue And j.Company_Code = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault

                If Not MultiRate Is Nothing Then
                    price = MultiRate.Price
                Else
                    MessageBox.Show("Please Frist Add To Price In This Item")
                    Exit Sub
                End If


            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
        Else
            price = GetRowValue(TileView1, colSellingPrice)
        End If

        ' AddNewRow focuses the new row, so the writes that follow fill that row.
        GridView5.AddNewRow()

        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView1, colType1))

        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView1, colid1))

        ' A measure of "0" is stored as an empty string.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView1, colMeasure).ToString() = "0", "", GetRowValue(TileView1, colMeasure)))

        ' The expiry check only warns. A missing or unreadable date falls into the empty Catch,
        ' and the item is still added.
        Try

            If GetRowValue(TileView1, colExpireDate) IsNot Nothing AndAlso Now >= Convert.ToDateTime(GetRowValue(TileView1, colExpireDate)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If

        Catch ex As Exception

        End Try
        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView1, GridColumn4))

        If CBool(GetRowValue(TileView1, colAskWeight)) = True Then

            Dim weight As Double

            Try

                weight = CDbl(serialtohere())
                weight = weight / 1000

            Catch ex As Exception

                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                Dim flyout As New FlyoutDialog(FindForm(), frm)
                flyout.Properties.Style = WindowsUI.FlyoutStyle.Popup

                flyout.ShowDialog()
                ' Unlike the existing-row path, this dialog text goes through ParseNumber, so an
                ' empty or non-numeric weight becomes 0 and the row is still added with quantity
                ' 0.
                If ParseNumber(frm.ComboBoxEdit1.Text) > 0 Then
                    grams = 1000 * ParseNumber(frm.ComboBoxEdit1.Text)
                Else
                    grams = 0
                End If
                grams = grams + ParseNumber(frm.ComboBoxEdit2.Text)
                weight = ParseNumber(frm.TextEdit1.Text)

            End Try

            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight)

            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)

            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight.ToString() + " " + GridView5.GetFocusedRowCellValue(colmesure))

        Else

            ' The same strarr rule applies as for an existing row, except that the fallback
            ' quantity is 1 rather than the current quantity plus one.
            If strarr.Count = 2 Then

                Dim ff As String

                ff = strarr(1)

                If ff = "" Then
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, ("1" + IIf(Not GridView5.GetFocusedRowCellValue(colmesure).ToString() = "0", (" " + GridView5.GetFocusedRowCellValue(colmesure)), "")))

                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, ff)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, (ff.ToString() + IIf(Not GridView5.GetFocusedRowCellValue(colmesure).ToString() = "0", (" " + GridView5.GetFocusedRowCellValue(colmesure)), "")))
                End If

            Else
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)

                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(Not GridView5.GetFocusedRowCellValue(colmesure).ToString() = "0", (" " + GridView5.GetFocusedRowCellValue(colmesure)), ""))

            End If
        End If
        ' For rate-editable items a price dialog opens, prefilled with the current price. Text
        ' that does not parse as a Double keeps the earlier price.
        If CBool(GetRowValue(TileView1, colRateEditable)) = True Then
            Dim frm As New ItemQuantity

            frm.TextEdit1.Text = price

            frm.LabelControl3.Text = "Price"
            Dim flyout As New FlyoutDialog(FindForm(), frm)
            flyout.Properties.Style = WindowsUI.FlyoutStyle.Popup


            flyout.ShowDialog()

            Dim typedPrice As Double
            If Double.TryParse(frm.TextEdit1.Text, typedPrice) Then
                price = typedPrice
            End If

        End If
        ' Both pre-tax rate columns start from the same price, whether or not tax is included.
        SetRowValue(GridView5, colWithoutGSTRate, price)
        SetRowValue(GridView5, colWithoutGSTRate_New, price)

        Try


            ' For tax-inclusive items the rate is backed out of the price using the tile's IGST
            ' percent, so 118 at 18% gives 118 / 1.18 = 100. If this throws, the full price is
            ' used.
            If GetRowValue(TileView1, colSellIncludeTax) = True Then

                SetRowValue(GridView5, GridColumn2, price / (1 + (GetRowValue(TileView1, colIGST1) / 100)))
                SetRowValue(GridView5, stablerate, price / (1 + (GetRowValue(TileView1, colIGST1) / 100)))

            Else
                SetRowValue(GridView5, GridColumn2, price)
                SetRowValue(GridView5, stablerate, price)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, price)
            SetRowValue(GridView5, stablerate, price)
        End Try

        ' For weighed rows GridColumn2 is divided by 1000 again, so 100 becomes 0.1, while
        ' stablerate keeps the undivided value. This happens only when a row is added, not when an
        ' existing row is updated.
        If GetRowValue(GridView5, colweightfrommachine) = True Then

            SetRowValue(GridView5, GridColumn2, GetRowValue(GridView5, GridColumn2) / 1000)

        End If


        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView1, colDiscount))

        SetRowValue(GridView5, colDescription, GetRowValue(TileView1, colDescription1))


        ' colIGST.Tag picks the tax split. When it is True, the whole IGST rate is stored and CGST
        ' and SGST are zero; otherwise IGST is zero and the tile's CGST and SGST rates are copied.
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

        ' This is the same editor round-trip as in the existing-row path, and UpdateCurrentRow
        ' then commits the new row.
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)

        GridView5.ShowEditor()
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)

        GridView5.ShowEditor()
        b = GridView5.GetFocusedRowCellDisplayText(colItem)
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()


    End Sub

    ''' <summary>
    ''' TryParse leaves value at 0 when it fails, so "" or "abc" yields 0. Parsing follows the
    ''' current culture, so "2.5" yields 2.5 where the decimal separator is a dot.
    ''' </summary>
    Private Function ParseNumber(text As String) As Double
        Dim value As Double
        Double.TryParse(text, value)
        Return value
    End Function

End Class
