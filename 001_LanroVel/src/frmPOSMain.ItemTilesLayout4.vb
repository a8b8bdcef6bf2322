' Handles a click on an item tile by either raising the quantity of a matching order line in
' GridView5 or appending a new line built from the tile's values. An existing line is reused only
' when it has the same item and the KOT number that is one above the value in lblKotNo. The
' quantity comes from the shared strarr array, from a scale reading by serialtohere, or from a
' flyout weight prompt. When CheckEdit1 is checked, the price must come from Multi_PriceMasters
' for the category in LookUpEdit2. Every path that changes a row moves between grid editors,
' commits the row and returns focus to TextEdit2.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports WebSocket4Net

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub TileView5_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView5.ItemClick
        ' Holds the weight used as quantity for items flagged by TileViewColumn107; it stays 0
        ' unless the scale or the prompt supplies a value.
        Dim Mrp As Double = 0
        For i As Integer = 0 To GridView5.DataRowCount - 1

            ' The label text plus 1 is added as a number under late binding, so a label of "4"
            ' matches only rows whose KOT number is 5. The first matching row is updated and the
            ' handler returns, so later duplicates are never touched.
            If GetRowValue(TileView5, TileViewColumn73) = GridView5.GetRowCellValue(i, colItem) And GridView5.GetRowCellValue(i, ColKot_No) = lblKotNo.Text + 1 Then

                ' In category-price mode, a matched line is only changed when a price exists for
                ' this item, category and company. Any query error is swallowed and the update
                ' goes ahead.
                If CheckEdit1.Checked = True Then
                    Try
                        Dim dc As New DataClasses1DataContext
                        Dim prices = From j In dc.Multi_PriceMasters Where j.Item = Convert.ToInt32(GetRowValue(TileView5, TileViewColumn73)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode Order By j.ID Descending Select j

                        ' Only the presence of a price matters here; the rate of an existing line
                        ' is not changed.
                        If prices.FirstOrDefault() Is Nothing Then
                            XtraMessageBox.Show("Please Frist Add To Price In This Item!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Return
                        End If
                    Catch ex As Exception

                    End Try

                End If
                ' A true TileViewColumn107 marks a weighed item. The scale is read first, and
                ' strarr or the prompt are used only when that read throws.
                If GetRowValue(TileView5, TileViewColumn107) Then
                    Try
                        Mrp = serialtohere()
                        ' Divides the raw reading by 1000, so a reading of 1250 becomes 1.25.
                        Mrp = Mrp / 1000
                    Catch ex As Exception
                        ' strarr with exactly two entries means a second part was supplied. An
                        ' empty second part still needs a weight prompt, while a non-empty one is
                        ' used as the quantity text as it is.
                        If strarr.Count = 2 Then
                            Dim line As String = strarr(1)
                            If line = "" Then

                                ' The measure from TileViewColumn88 is passed to the weight
                                ' dialog, and ShowDialog blocks until the flyout closes.
                                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                                Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                                flyout.ShowDialog()

                                Dim grams As Integer
                                If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                                    grams = 1000 * CDbl(frm.ComboBoxEdit1.Text)
                                Else
                                    grams = 0
                                End If
                                grams = grams + CDbl(frm.ComboBoxEdit2.Text)
                                ' A blank TextEdit1 means no weight was entered. The handler then
                                ' leaves without changing the row or moving focus.
                                If frm.TextEdit1.Text.ToString = "" Then
                                    Return
                                End If
                                Mrp = Convert.ToDouble(frm.TextEdit1.Text)
                                GridView5.SetRowCellValue(i, colQuantity, Mrp)
                                GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                ' The display weight is the number, then a space, then the
                                ' measure, so 1.25 with "kg" shows as "1.25 kg".
                                GridView5.SetRowCellValue(i, colposweight, (Mrp.ToString + " ") + GridView5.GetRowCellValue(i, colmesure))
                            Else
                                GridView5.SetRowCellValue(i, colQuantity, line)
                                ' The measure is appended only when it is not "0", so a typed "3"
                                ' with measure "0" shows as just "3".
                                GridView5.SetRowCellValue(i, colposweight, (line.ToString + (IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), "")))
                                                          )
                            End If
                        Else
                            ' Without a two-part strarr, the weight always comes from the prompt.
                            Dim frm As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                            Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                            flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                            flyout.ShowDialog()

                            Dim grams As Integer
                            If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                                grams = 1000 * CDbl(frm.ComboBoxEdit1.Text)
                            Else
                                grams = 0
                            End If
                            grams = grams + CDbl(frm.ComboBoxEdit2.Text)
                            If frm.TextEdit1.Text.ToString = "" Then
                                Return
                            End If
                            Mrp = Convert.ToDouble(frm.TextEdit1.Text)

                            GridView5.SetRowCellValue(i, colQuantity, Mrp)
                            GridView5.SetRowCellValue(i, colweightfrommachine, True)
                            GridView5.SetRowCellValue(i, colposweight, (Mrp.ToString + " ") + GridView5.GetRowCellValue(i, colmesure))
                        End If
                    End Try
                Else

                    ' Items that are not weighed add one unit per click unless a non-empty
                    ' strarr(1) is present. In that case strarr(1) replaces the quantity and is
                    ' not added to it.
                    Dim currentQuantity = GridView5.GetRowCellValue(i, colQuantity)
                    If strarr.Count = 2 Then
                        Dim line As String = strarr(1)
                        If line = "" Then
                            GridView5.SetRowCellValue(i, colQuantity, currentQuantity + 1)
                            GridView5.SetRowCellValue(i, colposweight, (((currentQuantity + 1).ToString + (IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))))
                                                          )
                        Else
                            GridView5.SetRowCellValue(i, colQuantity, line)
                            GridView5.SetRowCellValue(i, colposweight, (line.ToString + (IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), "")))
                                                          )
                        End If

                    Else
                        GridView5.SetRowCellValue(i, colQuantity, currentQuantity + 1)
                        GridView5.SetRowCellValue(i, colposweight, (((currentQuantity + 1).ToString + (IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))))
                                                      )
                    End If
                End If
                ' Opening the editor on visible column 2 and then on column 0 moves focus between
                ' cells of the row. UpdateCurrentRow then commits the row. This needs at least
                ' three visible columns.
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
                ' Selects the lookup text so the next scan or typed entry overwrites it.
                GridLookUpEdit1.SelectAll()
                Return


            End If
        Next

        ' A new line starts from the tile's rate in TileViewColumn86. This stays the rate if the
        ' category price lookup throws.
        Dim dRate As Double
        dRate = GetRowValue(TileView5, TileViewColumn86)
        If CheckEdit1.Checked = True Then
            Try
                Dim dc As New DataClasses1DataContext
                ' Ordering by ID descending makes FirstOrDefault take the most recently added
                ' price for this item, category and company.
                Dim prices = From i In dc.Multi_PriceMasters Where i.Item = Convert.ToInt32(GetRowValue(TileView5, TileViewColumn73)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.ID Descending Select i

                Dim MultiRate = prices.FirstOrDefault()
                If MultiRate IsNot Nothing Then
                    dRate = MultiRate.Price
                Else
                    ' With no category price, the click is refused and no row is added.
                    XtraMessageBox.Show("Please Frist Add To Price In This Item!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return
                End If


            Catch ex As Exception

            End Try
        Else
            dRate = GetRowValue(TileView5, TileViewColumn86)
        End If

        ' Same rule as for an existing line: scale first, then strarr or the prompt. Here only Mrp
        ' is set, and the new row is filled further down.
        If GetRowValue(TileView5, TileViewColumn107) Then
            Try
                Mrp = serialtohere()
                Mrp = Mrp / 1000
            Catch ex As Exception
                If strarr.Count = 2 Then
                    Dim line As String = strarr(1)
                    ' When strarr(1) is non-empty, no prompt is shown and Mrp stays 0, because
                    ' that text becomes the quantity below.
                    If line = "" Then

                        Dim frm As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                        Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                        flyout.ShowDialog()

                        Dim grams As Integer
                        If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                            grams = 1000 * CDbl(frm.ComboBoxEdit1.Text)
                        Else
                            grams = 0
                        End If
                        grams = grams + CDbl(frm.ComboBoxEdit2.Text)
                        If frm.TextEdit1.Text.ToString = "" Then
                            Return
                        End If
                        Mrp = Convert.ToDouble(frm.TextEdit1.Text)

                    End If
                Else
                    Dim frm As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                    Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                    flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                    flyout.ShowDialog()

                    Dim grams As Integer
                    If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                        grams = 1000 * CDbl(frm.ComboBoxEdit1.Text)
                    Else
                        grams = 0
                    End If
                    grams = grams + CDbl(frm.ComboBoxEdit2.Text)
                    If frm.TextEdit1.Text.ToString = "" Then
                        Return
                    End If
                    Mrp = Convert.ToDouble(frm.TextEdit1.Text)

                End If
            End Try

        End If
        ' AddNewRow focuses the new row, so every SetFocusedRowCellValue and FocusedRowHandle
        ' write below goes into it.
        GridView5.AddNewRow()
        GridView5.SetFocusedRowCellValue(colInvoiceCode, 0)
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView5, TileViewColumn75))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView5, TileViewColumn73))
        ' Stores the next KOT number (label plus one), which is the value the matching loop above
        ' looks for on later clicks.
        GridView5.SetFocusedRowCellValue(ColKot_No, Convert.ToInt32(lblKotNo.Text) + 1)
        ' A measure of "0" is stored as an empty string.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView5, TileViewColumn88).ToString = "0", "", GetRowValue(TileView5, TileViewColumn88)))
        Try
            ' If the tile's date is in the past, the user gets a warning but the item is still
            ' added. A missing or unparsable date is ignored.
            If Now >= Convert.ToDateTime(GetRowValue(TileView5, TileViewColumn92)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception

        End Try

        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView5, TileViewColumn76))
        ' Quantity rules for the new row follow the same order as for an existing line. A
        ' non-empty strarr(1) wins, weighed items use Mrp, and everything else starts at 1.
        If strarr.Count = 2 Then
            Dim line As String = strarr(1)
            If line = "" Then
                If GetRowValue(TileView5, TileViewColumn107) Then
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Mrp)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, (Mrp.ToString + " ") + GridView5.GetFocusedRowCellValue(colmesure))
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + (IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), "")))
                End If
            Else
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, line)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, (line.ToString + (IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))))
            End If

        Else
            If GetRowValue(TileView5, TileViewColumn107) Then
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Mrp)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, (Mrp.ToString + " ") + GridView5.GetFocusedRowCellValue(colmesure))
            Else
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + (IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), "")))
            End If
        End If


        ' When TileViewColumn106 is set, the user is asked for the price. The ItemQuantity form is
        ' reused with its label changed to "Price" and prefilled with the current rate.
        If GetRowValue(TileView5, TileViewColumn106) Then

            Dim frm As New ItemQuantity()
            frm.TextEdit1.Text = dRate
            frm.LabelControl3.Text = "Price"

            Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
            flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
            flyout.ShowDialog()
            ' Whatever text is left in the dialog becomes the rate through implicit conversion.
            dRate = frm.TextEdit1.Text
        End If

        ' Both rate columns keep the price exactly as chosen, before any tax-inclusive adjustment
        ' below.
        SetRowValue(GridView5, colWithoutGSTRate, dRate)
        SetRowValue(GridView5, colWithoutGSTRate_New, dRate)
        Try
            ' A true TileViewColumn95 treats dRate as including tax. The taxable part is taken out
            ' using the rate in TileViewColumn78, and the TileViewColumn89 amount is added back
            ' once per unit of quantity.
            If GetRowValue(TileView5, TileViewColumn95) = True Then
                Dim xb As Double = 0
                Dim xt As Double = 0
                ' Worked example: dRate 128, TileViewColumn89 of 10 and a rate of 18 give (128 -
                ' 10) / 1.18 = 100.
                xt = (Convert.ToDouble(dRate - GetRowValue(TileView5, TileViewColumn89)) / (1 + (Convert.ToDouble(GetRowValue(TileView5, TileViewColumn78)) / 100)))
                ' Continuing the example with quantity 2: 10 × 2 + 100 = 120, rounded to two
                ' decimals and stored as text in both GridColumn2 and stablerate.
                xb = Math.Round(((Convert.ToDouble(GetRowValue(TileView5, TileViewColumn89) * ((Convert.ToDouble(GetRowValue(GridView5, colQuantity)))) + xt))), 2)
                SetRowValue(GridView5, GridColumn2, xb.ToString)
                SetRowValue(GridView5, stablerate, xb.ToString)
            Else
                SetRowValue(GridView5, GridColumn2, dRate)
                SetRowValue(GridView5, stablerate, dRate)
            End If

        Catch ex As Exception
            ' If any part of the calculation fails, such as a non-numeric quantity or an empty
            ' tile value, the unadjusted rate is used instead.
            SetRowValue(GridView5, GridColumn2, dRate)
            SetRowValue(GridView5, stablerate, dRate)
        End Try

        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView5, TileViewColumn89))
        SetRowValue(GridView5, colDescription, GetRowValue(TileView5, TileViewColumn90))
        ' The Tag on colIGST selects the tax split. When true, the whole rate from
        ' TileViewColumn78 goes to IGST. Otherwise IGST is 0 and the CGST and SGST rates come from
        ' their own tile columns.
        If (colIGST.Tag = True) Then

            SetRowValue(GridView5, colIGST, GetRowValue(TileView5, TileViewColumn78))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)
        Else
            SetRowValue(GridView5, colIGST, 0)

            SetRowValue(GridView5, colCGST, GetRowValue(TileView5, TileViewColumn80))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView5, TileViewColumn79))
        End If
        ' CESS is copied whichever split was chosen.
        SetRowValue(GridView5, colCESS, GetRowValue(TileView5, TileViewColumn81))

        ' Same editor sequence as for an existing line, so the new row's values are committed by
        ' UpdateCurrentRow.
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)
        GridView5.ShowEditor()
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()
        Dim Itemname = GridView5.GetFocusedRowCellDisplayText(colItem)
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()

        ' Unlike the update path, which selects the lookup text, adding a line clears it.
        GridLookUpEdit1.Text = ""

    End Sub


End Class
