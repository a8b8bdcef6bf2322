' Handles a tap on an item tile in the point-of-sale screen by adding that item to the order grid
' GridView5, or by updating the grid row that already holds it for the next KOT number. A tapped
' item that already has a row for KOT number lblKotNo + 1 has its quantity raised, or replaced by
' a weight or by an amount from strarr. Otherwise a new row is built with price, discount, tax and
' quantity taken from the tile's row in TileView1. Both paths depend on shared form state: strarr
' (whose second entry, when present and non-empty, overrides the quantity), lblKotNo, CheckEdit1
' with LookUpEdit2 for category pricing, and _CompanyCode. Both paths end by walking the grid
' focus across the row, committing it and returning focus to TextEdit2.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils.Drawing
Imports Microsoft.SqlServer.Server

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Runs the update-existing-row search first and leaves on the first match, so the add-new-row
    ''' code below runs only when no row matches.
    ''' </summary>
    Private Sub TileView1_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView1.ItemClick
        Dim count As Integer = 0
        ' A row matches when it has the same item as the tapped tile and its KOT number is one
        ' above lblKotNo, which is the value that new rows are given further down. Only the first
        ' such row is touched.
        For i As Integer = 0 To GridView5.DataRowCount - 1
            If (GetRowValue(TileView1, colid1) = GridView5.GetRowCellValue(i, colItem)) And GridView5.GetRowCellValue(i, ColKot_No) = lblKotNo.Text + 1 Then
                ' With category pricing on, a price record for the item must still exist before an
                ' existing row can change, although the row's rate is not updated from it here.
                If CheckEdit1.Checked Then
                    Try
                        Dim db1 As New DataClasses1DataContext()
                        ' Takes the record with the highest ID for this item, category and
                        ' company, so the newest price entry wins.
                        Dim prices = From j In db1.Multi_PriceMasters Where j.Item = Convert.ToInt32(GetRowValue(TileView1, colid1)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode Order By j.ID Descending Select j
                        Dim MultiRate As Multi_PriceMaster = prices.FirstOrDefault()
                        If MultiRate Is Nothing Then
                            XtraMessageBox.Show("Please Frist Add To Price In This Item!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Exit Sub
                        End If
                    Catch ex As Exception
                        Msg(ex.Message)
                        Exit Sub
                    End Try
                End If
                Dim Weight2 As Double = 0
                ' Weighed items replace the quantity rather than adding to it. The reading from
                ' serialtohere is divided by 1000, so 1250 becomes 1.25.
                If GetRowValue(TileView1, colAskWeight) Then
                    Try
                        Weight2 = serialtohere()
                        Weight2 = Weight2 / 1000
                        GridView5.SetRowCellValue(i, colQuantity, Weight2)
                        GridView5.SetRowCellValue(i, colweightfrommachine, True)
                        ' The display text is the weight followed by a space and the row's
                        ' measure, for example "1.25 kg".
                        GridView5.SetRowCellValue(i, colposweight, (Weight2.ToString() + " ") + GridView5.GetRowCellValue(i, colmesure))

                    Catch ex As Exception
                        If strarr.Count() = 2 Then
                            Dim x2 As String = strarr(1)
                            If x2 = "" Then
                                ' The dialog shows the tile's measure and opens as a modal flyout
                                ' over the parent form. Only its TextEdit1 value becomes the
                                ' weight.
                                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                                Dim FD As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                                FD.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                                FD.ShowDialog()
                                Dim grams As Integer
                                If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                                    grams = 1000 * frm.ComboBoxEdit1.Text
                                Else
                                    grams = 0
                                End If
                                grams = grams + frm.ComboBoxEdit2.Text
                                ' An empty or non-numeric weight entry cancels the whole tap, and
                                ' the row keeps its old quantity.
                                If Not IsNumeric(frm.TextEdit1.Text) Then Exit Sub
                                Weight2 = Convert.ToDouble(frm.TextEdit1.Text)
                                GridView5.SetRowCellValue(i, colQuantity, Weight2)
                                GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                GridView5.SetRowCellValue(i, colposweight, (Weight2.ToString() + " ") + GridView5.GetRowCellValue(i, colmesure))
                            Else
                                GridView5.SetRowCellValue(i, colQuantity, x2)
                                ' The measure suffix is left off when the row's measure is "0", so
                                ' the text is just the quantity.
                                GridView5.SetRowCellValue(i, colposweight, x2.ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString() <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                            End If
                        Else
                            Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                            Dim FD As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                            FD.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                            FD.ShowDialog()
                            Dim grams As Integer
                            If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                                grams = 1000 * frm.ComboBoxEdit1.Text
                            Else
                                grams = 0
                            End If
                            grams = grams + frm.ComboBoxEdit2.Text
                            If Not IsNumeric(frm.TextEdit1.Text) Then Exit Sub
                            Weight2 = Convert.ToDouble(frm.TextEdit1.Text)
                            GridView5.SetRowCellValue(i, colQuantity, Weight2)
                            GridView5.SetRowCellValue(i, colweightfrommachine, True)
                            GridView5.SetRowCellValue(i, colposweight, (Weight2.ToString() + " ") + GridView5.GetRowCellValue(i, colmesure))
                        End If
                    End Try
                Else
                    ' Items that are not weighed go up by one per tap, for example from 2 to 3,
                    ' unless strarr's second entry is non-empty, in which case that value replaces
                    ' the quantity outright.
                    Dim temp = GridView5.GetRowCellValue(i, colQuantity)
                    If strarr.Count() = 2 Then
                        Dim x2 As String = strarr(1)
                        If x2 = "" Then
                            GridView5.SetRowCellValue(i, colQuantity, temp + 1)
                            GridView5.SetRowCellValue(i, colposweight, (temp + 1).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString() <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                        Else
                            GridView5.SetRowCellValue(i, colQuantity, x2)
                            GridView5.SetRowCellValue(i, colposweight, x2.ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString() <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                        End If
                    Else
                        GridView5.SetRowCellValue(i, colQuantity, temp + 1)
                        GridView5.SetRowCellValue(i, colposweight, (temp + 1).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString() <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                    End If
                End If
                ' Moving focus to visible column 2 and back to column 0, opening the editor each
                ' time, takes the row through its cells before UpdateCurrentRow commits the row.
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                ' Focus goes back to TextEdit2 and GridLookUpEdit1's text is selected, so the next
                ' entry types over it.
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()
                Exit Sub
            End If
        Next
        ' For a new row the tile's selling price is the default. It is replaced by the category
        ' price when CheckEdit1 is on.
        Dim saleprice As Double = GetRowValue(TileView1, colSellingPrice)
        If CheckEdit1.Checked Then
            Try
                Dim db1 As New DataClasses1DataContext()
                Dim prices = From i In db1.Multi_PriceMasters Where i.Item = Convert.ToInt32(GetRowValue(TileView1, colid1)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.ID Descending Select i
                Dim MultiRate As Multi_PriceMaster = prices.FirstOrDefault()
                ' A missing category price stops the tap before any row is added, so the grid is
                ' unchanged.
                If MultiRate IsNot Nothing Then
                    saleprice = MultiRate.Price
                Else
                    XtraMessageBox.Show("Please Frist Add To Price In This Item!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            Catch ex As Exception
                Msg(ex.Message)
                Exit Sub
            End Try
        Else
            saleprice = GetRowValue(TileView1, colSellingPrice)
        End If

        Dim Weight As Double = 0
        Dim ColName As String
        ' The weight for a new row is found the same way as for an existing one. When strarr's
        ' second entry is non-empty, Weight stays 0, because that entry becomes the quantity
        ' below.
        If GetRowValue(TileView1, colAskWeight) Then
            Try
                Weight = serialtohere()
                Weight = Weight / 1000

            Catch ex As Exception
                If strarr.Count() = 2 Then
                    ColName = strarr(1)
                    If ColName = "" Then
                        Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                        Dim FD As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                        FD.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                        FD.ShowDialog()
                        Dim grams As Integer = 0
                        If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                            grams = 1000 * frm.ComboBoxEdit1.Text
                        Else
                            grams = 0
                        End If
                        grams = grams + frm.ComboBoxEdit2.Text
                        ' An empty or non-numeric weight entry cancels the tap before the new
                        ' row is created.
                        If Not IsNumeric(frm.TextEdit1.Text) Then Exit Sub
                        Weight = Convert.ToDouble(frm.TextEdit1.Text)
                    End If
                Else
                    Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                    Dim FD As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                    FD.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                    FD.ShowDialog()
                    Dim grams As Integer = 0
                    If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                        grams = 1000 * frm.ComboBoxEdit1.Text
                    Else
                        grams = 0
                    End If
                    grams = grams + frm.ComboBoxEdit2.Text
                    If Not IsNumeric(frm.TextEdit1.Text) Then Exit Sub
                    Weight = Convert.ToDouble(frm.TextEdit1.Text)
                End If
            End Try
        End If

        ' AddNewRow focuses the new row, so the SetFocusedRowCellValue calls that follow write
        ' into it.
        GridView5.AddNewRow()
        GridView5.SetFocusedRowCellValue(colInvoiceCode, 0)
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView1, colType1))

        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView1, colid1))
        ' The KOT number is lblKotNo plus one, for example 4 becomes 5, which is the value the
        ' search at the top looks for, so a second tap on the same item updates this row.
        GridView5.SetFocusedRowCellValue(ColKot_No, Convert.ToInt32(lblKotNo.Text) + 1)
        ' A measure of "0" is stored as an empty string.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView1, colMeasure).ToString() = "0", "", GetRowValue(TileView1, colMeasure)))
        Try
            ' Shows a warning when the expiry date has passed. A value that cannot be converted to
            ' a date is ignored and gives no warning.
            If Now >= Convert.ToDateTime(GetRowValue(TileView1, colExpireDate)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception
        End Try

        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView1, GridColumn4))
        ' Quantity is set before the rate below. The line totals are worked out from both once
        ' the focus moves along the new row.
        If strarr.Count() = 2 Then
            ColName = strarr(1)
            If ColName = "" Then
                If GetRowValue(TileView1, colAskWeight) Then
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Weight)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, (Weight.ToString() + " ") + GridView5.GetFocusedRowCellValue(colmesure))
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString() <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                End If

            Else
                ' A non-empty override from strarr is stored as text in the quantity, together
                ' with the measure suffix.
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, ColName)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, ColName.ToString() + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString() <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
            End If
        Else
            If GetRowValue(TileView1, colAskWeight) Then
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Weight)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, (Weight.ToString() + " ") + GridView5.GetFocusedRowCellValue(colmesure))
            Else
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString() <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
            End If

        End If

        ' For rate-editable items, the price typed in the dialog replaces saleprice, including any
        ' category price. Text that is not a number keeps saleprice.
        If CBool(GetRowValue(TileView1, colRateEditable)) = True Then
            ' The ItemQuantity dialog is reused to ask for a price. Its box is filled in with the
            ' current sale price and its label is changed to "Price".
            Dim frm As New ItemQuantity()
            frm.TextEdit1.Text = saleprice
            frm.LabelControl3.Text = "Price"
            Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
            flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
            flyout.ShowDialog()
            If IsNumeric(frm.TextEdit1.Text) Then saleprice = frm.TextEdit1.Text
        End If

        ' Both without-GST rate columns get the final sale price, after any category or typed
        ' override.
        SetRowValue(GridView5, colWithoutGSTRate, saleprice)

        SetRowValue(GridView5, colWithoutGSTRate_New, saleprice)
        Try
            If GetRowValue(TileView1, colSellIncludeTax) = True Then
                Dim Rate As Double = 0
                Dim Landing As Double = 0
                ' For tax-inclusive selling prices, the discount is taken off and the tax is
                ' removed using the IGST rate, even when the row is later split into CGST and
                ' SGST. For example, a price of 128 with a discount of 10 and IGST of 18 gives
                ' (128 - 10) / 1.18 = 100.
                Landing = Convert.ToDouble(saleprice - GetRowValue(TileView1, colDiscount)) / (1 + Convert.ToDouble(GetRowValue(TileView1, colIGST1)) / 100)
                ' The per-unit discount is added back and the result is rounded to 2 places, for
                ' any quantity. In the example above, the rate is 10 + 100 = 110.
                Rate = Math.Round(Convert.ToDouble(GetRowValue(TileView1, colDiscount) + Landing), 2)
                SetRowValue(GridView5, GridColumn2, Rate.ToString())
                ' stablerate is given the same value as GridColumn2, so the row keeps a second
                ' copy of the starting rate.
                SetRowValue(GridView5, stablerate, Rate.ToString())
            Else
                SetRowValue(GridView5, GridColumn2, saleprice)
                SetRowValue(GridView5, stablerate, saleprice)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, saleprice)
            SetRowValue(GridView5, stablerate, saleprice)
        End Try

        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView1, colDiscount))
        SetRowValue(GridView5, colDescription, GetRowValue(TileView1, colDescription1))

        ' colIGST.Tag chooses the tax split: either IGST alone, or CGST plus SGST. The columns
        ' that are not used are set to 0. CESS is copied in both cases.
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
        ' Assigning FocusedRowHandle to itself keeps the new row focused. The column walk that
        ' follows is the same one used when an existing row is updated.
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)
        GridView5.ShowEditor()
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()
        Dim itms As String = GridView5.GetFocusedRowCellDisplayText(colItem)
        ' Commits the new row before focus goes back to TextEdit2 for the next entry.
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()
    End Sub

End Class
