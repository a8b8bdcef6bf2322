' Handles taps on item tiles in TileView4 by updating the matching order row in GridView5 or, when
' none matches, adding a new row built from the tile's columns. A row matches on item value and on
' a KOT number one above lblKotNo. A matching row gets its quantity raised by one, replaced by a
' weight, or set from strarr's second element. A new row also gets its rate, taxes, description
' and expiry check. Prices come from the tile, or from Multi_PriceMasters when CheckEdit1 is on.
' Weighed items take their quantity from serialtohere() or from a frmCustomWeightAsk flyout, and
' each path that is not abandoned commits the row with UpdateCurrentRow and moves focus to
' TextEdit2.
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraEditors

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' The handler has two phases. The loop updates the first matching row and leaves with Exit
    ''' Sub, and only when no row matches does the code after Next build a new one. Any Exit Sub
    ''' taken before AddNewRow leaves the grid unchanged.
    ''' </summary>
    Private Sub TileView4_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView4.ItemClick
        Dim cur As String, Category1 As String

        Dim r As Integer = 0

        For r = 0 To GridView5.DataRowCount - 1
            ' A row matches when its colItem equals the tile's item value and its ColKot_No is one
            ' above lblKotNo. For example, with lblKotNo showing 4, only rows with KOT 5 are
            ' candidates, so the same item under another KOT number never has its quantity changed
            ' here.
            If GetRowValue(TileView4, TileViewColumn37) = GridView5.GetRowCellValue(r, colItem) And GridView5.GetRowCellValue(r, ColKot_No) = lblKotNo.Text + 1 Then
                If CheckEdit1.Checked = True Then
                    Try
                        Dim plu As New DataClasses1DataContext
                        ' With CheckEdit1 on, the price comes from the selected category and
                        ' company, and the highest ID wins. If no price is found, or the query
                        ' throws, the tap is refused.
                        Dim findprice = (From j In plu.Multi_PriceMasters Where j.Item = Convert.ToInt32(GetRowValue(TileView4, TileViewColumn37)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault
                        ' For a row that already exists, this lookup only decides whether the tap
                        ' goes ahead. The price it finds is not written to the row.
                        If findprice Is Nothing Then
                            DevExpress.XtraEditors.XtraMessageBox.Show("Please Frist Add To Price In This Item!", "Warning", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
                            Exit Sub
                        End If
                    Catch ex As Exception
                        Msg(ex.Message)
                        Exit Sub
                    End Try
                End If
                Dim weight As Double = 0, Category As String
                ' When TileViewColumn71 is set, the row's quantity is replaced by a weight on each
                ' tap rather than increased.
                If GetRowValue(TileView4, TileViewColumn71) Then

                    Try
                        ' The value from serialtohere() is divided by 1000, so 1250 becomes 1.25
                        ' and colposweight shows "1.25 " followed by the row's colmesure. Any
                        ' exception from this step goes to the Catch, which uses strarr or a
                        ' prompt instead.
                        weight = serialtohere()
                        weight = weight / 1000
                        GridView5.SetRowCellValue(r, colQuantity, weight)
                        GridView5.SetRowCellValue(r, colweightfrommachine, True)
                        GridView5.SetRowCellValue(r, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(r, colmesure))
                        ' Jumps to the label just after End Try, so the shared focus and commit
                        ' steps still run.
                        GoTo asdd
                    Catch ex As Exception
                        ' When strarr has two elements and the second is not empty, that value
                        ' becomes the quantity with no prompt and without setting
                        ' colweightfrommachine. In every other case the weight is asked for.
                        If strarr.Count = 2 Then
                            Category = strarr(1)
                            If Category = "" Then

                                ' The weight prompt shows the tile's unit. If TextEdit1 is left
                                ' empty or not a number, the tap is abandoned and the row is left
                                ' as it was.
                                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                                Dim flyout As New FlyoutDialog(Me.FindForm, frm)
                                flyout.Properties.Style = FlyoutStyle.Popup

                                flyout.ShowDialog()
                                Dim grams As Integer
                                If CType(frm.ComboBoxEdit1, TextEdit).Text > 0 Then

                                    grams = 1000 * CType(frm.ComboBoxEdit1, TextEdit).Text
                                Else
                                    grams = 0
                                End If
                                grams = grams + CType(frm.ComboBoxEdit2, TextEdit).Text
                                If Not IsNumeric(frm.TextEdit1.Text) Then
                                    Exit Sub
                                Else
                                    ' The typed value is stored as-is, with no division by 1000,
                                    ' unlike the serialtohere() result.
                                    weight = Convert.ToDouble(frm.TextEdit1.Text)
                                    GridView5.SetRowCellValue(r, colQuantity, weight)
                                    GridView5.SetRowCellValue(r, colweightfrommachine, True)
                                    GridView5.SetRowCellValue(r, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(r, colmesure))
                                End If
                            Else
                                GridView5.SetRowCellValue(r, colQuantity, Category)
                                ' The unit is appended to colposweight only when colmesure is not
                                ' "0". For example, quantity "2" with colmesure "0" shows just
                                ' "2".
                                GridView5.SetRowCellValue(r, colposweight, Category.ToString + IIf(GridView5.GetRowCellValue(r, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(r, colmesure), ""))
                            End If
                        Else

                            ' This is the same weight prompt as above, used when strarr does not
                            ' have exactly two elements. An empty or non-numeric TextEdit1 again
                            ' abandons the tap.
                            Dim frm As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                            Dim flyout As New FlyoutDialog(Me.FindForm, frm)
                            flyout.Properties.Style = FlyoutStyle.Popup

                            flyout.ShowDialog()
                            Dim grams As Integer
                            If CType(frm.ComboBoxEdit1, TextEdit).Text > 0 Then

                                grams = 1000 * CType(frm.ComboBoxEdit1, TextEdit).Text
                            Else
                                grams = 0
                            End If
                            grams = grams + CType(frm.ComboBoxEdit2, TextEdit).Text
                            If Not IsNumeric(frm.TextEdit1.Text) Then
                                Exit Sub
                            Else
                                weight = Convert.ToDouble(frm.TextEdit1.Text)
                                GridView5.SetRowCellValue(r, colQuantity, weight)
                                GridView5.SetRowCellValue(r, colweightfrommachine, True)
                                GridView5.SetRowCellValue(r, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(r, colmesure))
                            End If
                        End If
                    End Try


asdd:



                Else
                    ' For items that are not weighed, the quantity goes up by one unless strarr's
                    ' second element is set, in which case that value replaces it. For example,
                    ' quantity 2 becomes 3 and colposweight becomes "3" plus the unit.
                    Dim currentQuantity = GridView5.GetRowCellValue(r, colQuantity)
                    If strarr.Count = 2 Then
                        Category = strarr(1)
                        If Category = "" Then
                            GridView5.SetRowCellValue(r, colQuantity, currentQuantity + 1)
                            GridView5.SetRowCellValue(r, colposweight, (currentQuantity + 1).ToString + IIf(GridView5.GetRowCellValue(r, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(r, colmesure), ""))
                        Else
                            GridView5.SetRowCellValue(r, colQuantity, Category)
                            GridView5.SetRowCellValue(r, colposweight, Category.ToString + IIf(GridView5.GetRowCellValue(r, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(r, colmesure), ""))

                        End If

                    Else
                        GridView5.SetRowCellValue(r, colQuantity, currentQuantity + 1)
                        GridView5.SetRowCellValue(r, colposweight, (currentQuantity + 1).ToString + IIf(GridView5.GetRowCellValue(r, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(r, colmesure), ""))

                    End If
                End If
                ' The editor is opened on visible column 2 and then on column 0 before
                ' UpdateCurrentRow commits the change. The new-row path ends with the same
                ' sequence.
                GridView5.FocusedRowHandle = r
                GridView5.FocusedColumn = GridView5.VisibleColumns.Item(2)
                GridView5.ShowEditor()

                GridView5.FocusedRowHandle = r
                GridView5.FocusedColumn = GridView5.VisibleColumns.Item(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()
                Exit Sub
            End If
        Next
        ' This is the new-row path. Rate starts as the tile's TileViewColumn50 value. With
        ' CheckEdit1 on, it is replaced by the newest matching Multi_PriceMasters price, and a
        ' missing entry or a query error ends the tap before any row is added.
        Dim Rate As Double = GetRowValue(TileView4, TileViewColumn50)
        If CheckEdit1.Checked = True Then
            Try
                Dim plu As New DataClasses1DataContext
                Dim findprice = (From i In plu.Multi_PriceMasters Where i.Item = Convert.ToInt32(GetRowValue(TileView4, TileViewColumn37)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.ID Descending Select i).FirstOrDefault
                If findprice IsNot Nothing Then
                    Rate = findprice.Price
                Else
                    DevExpress.XtraEditors.XtraMessageBox.Show("Please Frist Add To Price In This Item!", "Warning", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
                    Exit Sub
                End If

            Catch ex As Exception
                Msg(ex.Message)
                Exit Sub
            End Try

        Else
            Rate = GetRowValue(TileView4, TileViewColumn50)
        End If
        ' weight1 stays 0 unless the tile is weighed. Here the weight is only collected; it is
        ' written to the row after AddNewRow.
        Dim weight1 As Double = 0
        If GetRowValue(TileView4, TileViewColumn71) Then
            Try
                weight1 = serialtohere()
                weight1 = weight1 / 1000

            Catch ex As Exception


                ' If strarr's second element is not empty, no prompt is shown and weight1 stays 0,
                ' because that element becomes the quantity further down.
                If strarr.Count = 2 Then
                    Category1 = strarr(1)
                    If Category1 = "" Then
                        Dim frm As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                        Dim flyout As New FlyoutDialog(Me.FindForm, frm)
                        flyout.Properties.Style = FlyoutStyle.Popup

                        flyout.ShowDialog()
                        Dim grams As Integer
                        If CType(frm.ComboBoxEdit1, TextEdit).Text > 0 Then

                            grams = 1000 * CType(frm.ComboBoxEdit1, TextEdit).Text
                        Else
                            grams = 0
                        End If
                        grams = grams + CType(frm.ComboBoxEdit2, TextEdit).Text
                        ' Leaving the prompt without a number exits before AddNewRow, so no row is
                        ' created.
                        If Not IsNumeric(frm.TextEdit1.Text) Then
                            Exit Sub
                        Else
                            weight1 = Convert.ToDouble(frm.TextEdit1.Text)

                        End If
                    End If
                Else
                    ' This is the same prompt, used when strarr does not have exactly two
                    ' elements.
                    Dim frm As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                    Dim flyout As New FlyoutDialog(Me.FindForm, frm)
                    flyout.Properties.Style = FlyoutStyle.Popup

                    flyout.ShowDialog()
                    Dim grams As Integer
                    If CType(frm.ComboBoxEdit1, TextEdit).Text > 0 Then

                        grams = 1000 * CType(frm.ComboBoxEdit1, TextEdit).Text
                    Else
                        grams = 0
                    End If
                    grams = grams + CType(frm.ComboBoxEdit2, TextEdit).Text
                    If Not IsNumeric(frm.TextEdit1.Text) Then
                        Exit Sub
                    Else
                        weight1 = Convert.ToDouble(frm.TextEdit1.Text)

                    End If
                End If

            End Try


        End If



        ' AddNewRow focuses the new row, so the SetFocusedRowCellValue and FocusedRowHandle calls
        ' below write to it.
        GridView5.AddNewRow()

        GridView5.SetFocusedRowCellValue(colInvoiceCode, 0)


        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView4, TileViewColumn39))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView4, TileViewColumn37))
        ' The KOT number written here is the same one the loop matches on, so a later tap on this
        ' item updates this row instead of adding another.
        GridView5.SetFocusedRowCellValue(ColKot_No, Convert.ToInt32(lblKotNo.Text) + 1)

        ' A tile unit of "0" is stored as an empty colmesure.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView4, TileViewColumn52).ToString = "0", "", GetRowValue(TileView4, TileViewColumn52)))
        Try
            ' An expiry date that is now or already past only triggers a warning; the item is
            ' still added. A missing or unreadable date throws and is ignored, so no warning
            ' appears.
            If Now >= Convert.ToDateTime(GetRowValue(TileView4, TileViewColumn56)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception

        End Try
        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView4, TileViewColumn40))


        ' Quantity is chosen as in the update path. A non-empty second element of strarr wins;
        ' otherwise a weighed item gets weight1 and colweightfrommachine, and any other item
        ' starts at 1.
        If strarr.Count = 2 Then
            Category1 = strarr(1)
            If Category1 = "" Then
                If GetRowValue(TileView4, TileViewColumn71) Then

                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight1.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))

                End If
            Else
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Category1)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, Category1.ToString + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
            End If
        Else
            If GetRowValue(TileView4, TileViewColumn71) Then

                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight1)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight1.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))
            Else

                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
            End If
        End If


        ' TileViewColumn70 asks for the price, pre-filled with the current rate. A number that is
        ' entered replaces Rate; an empty field or other text keeps it.
        If GetRowValue(TileView4, TileViewColumn70) Then
            Dim frm As New ItemQuantity
            frm.TextEdit1.Text = Rate
            frm.LabelControl3.Text = "Price"
            Dim flyout As New FlyoutDialog(Me.FindForm, frm)
            flyout.Properties.Style = FlyoutStyle.Popup

            flyout.ShowDialog()

            If IsNumeric(frm.TextEdit1.Text) Then Rate = frm.TextEdit1.Text
        End If


        ' Rate at this point already includes any price typed in the prompt above, and both
        ' WithoutGSTRate columns receive it.
        SetRowValue(GridView5, colWithoutGSTRate, Rate)
        SetRowValue(GridView5, colWithoutGSTRate_New, Rate)
        Try
            ' When TileViewColumn60 is true, the TileViewColumn53 amount is taken off Rate and the
            ' rest is divided by 1 + TileViewColumn42/100 (the value that goes to colIGST).
            ' TileViewColumn53 times the row's quantity is then added back and the sum rounded to
            ' two places. For example, Rate 118, TileViewColumn53 10, TileViewColumn42 18 and
            ' quantity 1 give (118 - 10) / 1.18 = 91.5254, plus 10 = 101.53. The quantity is read
            ' from the grid, so it must already be set above.
            If GetRowValue(TileView4, TileViewColumn60) = True Then
                Dim disamt As Double = 0
                Dim rate_tax As Double = 0
                rate_tax = Convert.ToDouble(Rate - GetRowValue(TileView4, TileViewColumn53)) / (1 + Convert.ToDouble(GetRowValue(TileView4, TileViewColumn42)) / 100)

                disamt = Math.Round(Convert.ToDouble(GetRowValue(TileView4, TileViewColumn53) * Convert.ToDouble(GetRowValue(GridView5, colQuantity)) + rate_tax), 2)
                SetRowValue(GridView5, GridColumn2, disamt.ToString)
                SetRowValue(GridView5, stablerate, disamt.ToString)
            Else
                SetRowValue(GridView5, GridColumn2, Rate)
                SetRowValue(GridView5, stablerate, Rate)
            End If
        Catch ex As Exception
            ' Any conversion error falls back to the plain Rate, for example a non-numeric
            ' quantity taken from strarr.
            SetRowValue(GridView5, GridColumn2, Rate)
            SetRowValue(GridView5, stablerate, Rate)
        End Try
        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView4, TileViewColumn53))
        SetRowValue(GridView5, colDescription, GetRowValue(TileView4, TileViewColumn54))


        ' colIGST.Tag chooses between a single IGST value from TileViewColumn42 and a CGST/SGST
        ' pair from TileViewColumn44 and TileViewColumn43. The side not used is set to 0.
        If colIGST.Tag = True Then
            SetRowValue(GridView5, colIGST, GetRowValue(TileView4, TileViewColumn42))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)
        Else
            SetRowValue(GridView5, colIGST, 0)
            SetRowValue(GridView5, colCGST, GetRowValue(TileView4, TileViewColumn44))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView4, TileViewColumn43))
        End If
        SetRowValue(GridView5, colCESS, GetRowValue(TileView4, TileViewColumn45))

        ' This is the same editor sequence used for an existing row, ending with UpdateCurrentRow
        ' to commit the new row.
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns.Item(2)
        GridView5.ShowEditor()

        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns.Item(0)
        GridView5.ShowEditor()
        cur = GridView5.GetFocusedRowCellDisplayText(colItem)
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()

        ' GridLookUpEdit1 is cleared here, whereas the update path only selects its text.
        GridLookUpEdit1.Text = ""

    End Sub

End Class
