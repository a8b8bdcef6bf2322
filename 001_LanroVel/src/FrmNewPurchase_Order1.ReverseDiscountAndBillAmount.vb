' Reworks the amounts on one purchase-order grid row from values typed into flyout text boxes.
' WindowsUIButtonPanel6_Click takes a percentage from TextEdit14 and splits the row's taxable
' value into a discount and a rate. Which discount column it derives first depends on the focused
' column. WindowsUIButtonPanel3_Click takes a tax-inclusive total from TextEdit7 and backs the
' taxable value out of it. Both handlers then recompute the IGST, CGST, SGST and CESS amounts and
' the line total in the same order, so each later step reads the values written by the earlier
' ones.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies the percentage in TextEdit14 to the row's taxable value. The taxable value itself is
    ''' never rewritten here; only the discounts, rate, tax amounts and total change. A blank box
    ''' gets a message. Any other failure outside the tax blocks is swallowed with no message, and
    ''' the flyout stays open.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        Try
            If TextEdit14.Text.ToString.Trim <> "" Then
                ' With "1/Discount" focused, the per-unit discount is derived first and the total
                ' comes from it. With "Total Discount" focused, the order is reversed. Any other
                ' focused column skips straight to the tax recomputation.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' Qty is a Double, so a fractional quantity still gets the discount step.
                    ' The check keeps the per-unit divisions off a zero quantity.
                    Dim Qty As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity))
                    If Qty <> Convert.ToDouble("0") Then
                        Dim InclusivePrice, discount, TaxableAmt As Double
                        TaxableAmt = 0
                        ' TaxableAmt is the taxable value with the percentage backed out. For example, 1180
                        ' at 18 gives 1000.00.
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100)), 2)
                        ' The per-unit discount is stored unrounded. With 1180 and a TaxableAmt of 1000
                        ' over a quantity of 3, it is 60.
                        SetRowValue(GridView1, col1discount, ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))))
                        ' The total is the unrounded per-unit value times the quantity, so 60
                        ' times 3 gives back exactly 180.
                        discount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, discount)
                        ' The rate is the taxable value plus the backed-out difference, taken per
                        ' unit. For 1180 at 18 over a quantity of 3, (180 + 1180) / 3 gives
                        ' 453.33.
                        InclusivePrice = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, InclusivePrice)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    Dim Qty As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity))
                    If Qty <> Convert.ToDouble("0") Then
                        Dim InclusivePrice, discount, TaxableAmt As Double
                        TaxableAmt = 0
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100)), 2)
                        ' Here the difference is written unrounded and as text, 180 for 1180 at
                        ' 18. The next step reads it back as a number.
                        SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt).ToString)
                        ' The per-unit discount is rounded in this branch. So 180 over 3 gives 60,
                        ' but 100 over 3 gives 33.33, and quantity times that need not equal the
                        ' stored total.
                        discount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount)
                        ' This matches the other branch's rate. (1180 + 180) / 3 gives 453.33.
                        InclusivePrice = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, InclusivePrice)
                    End If
                End If
                ' Each tax has its own Try, so a bad rate in one column leaves only that amount
                ' unchanged, and the remaining taxes still run. A zero rate also keeps the old
                ' amount rather than writing zero.
                Try
                    Dim igstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                    If igstRate <> 0 Then
                        ' The amount is the taxable value times the rate over 100, rounded. For
                        ' example, 1000 at 9 gives 90.
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim cgstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                    If cgstRate <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If sgstRate <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim cessRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                    If cessRate <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim lineTotal As Double
                    ' The line total adds all four tax amounts, including any skipped above for a
                    ' zero rate. If any of them won't convert, this block fails and the total
                    ' keeps its old value.
                    lineTotal = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                ' The box is cleared and the flyout hidden on every non-blank path, even when the
                ' quantity was zero and nothing was recomputed.
                TextEdit14.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens FlyoutPanel1 at the mouse pointer. WindowsUIButtonPanel3_Click hides it again after
    ''' applying TextEdit7.
    ''' </summary>
    Private Sub RepbtnTotalAmt_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepbtnTotalAmt.ButtonClick
        Try
            FlyoutPanel1.ShowBeakForm(Cursor.Position)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Treats TextEdit7 as a tax-inclusive line total and rebuilds the row backwards from it.
    ''' Unlike the percentage handler, an error here is shown in a message box. With a zero quantity
    ''' nothing is written, and the box and flyout are left as they are.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        Try
            If TextEdit7.Text.ToString.Trim <> "" Then
                Dim view As GridView = DirectCast(GridControl1.FocusedView, GridView)
                Dim rowView As DataRowView = DirectCast(view.GetRow(view.FocusedRowHandle), DataRowView)
                Dim Qty As Double = Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))

                If Qty <> Convert.ToDouble("0") Then
                    Dim TaxableAmt, unitRate, totalDiscount As Double
                    Dim rowHandle As Integer
                    rowHandle = Me.GridView1.GetRowHandle(Me.GridView1.DataRowCount)
                    ' The typed total is stored first, rounded. The final block overwrites it with
                    ' the recomputed sum, which can differ from it by rounding.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))
                    TaxableAmt = 0 : unitRate = 0

                    ' TaxableAmt is the taxable value, taken as the total divided by dratenex the summed
                    ' rates. For example, 1180 with CGST 9 and SGST 9 gives 1000.
                    TaxableAmt = (Convert.ToDouble(TextEdit7.Text.ToString) / (1 + (((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))))
                    ' The unit rate adds back the per-unit discount already in the row. With
                    ' "1/Discount" at 10, a quantity of 2 and a taxable value of 1000, (20 + 1000)
                    ' / 2 gives 510.
                    unitRate = Math.Round(Convert.ToDouble(((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + TaxableAmt) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)

                    ' The value is stored as two-decimal text, so the tax blocks below work from
                    ' the rounded taxable value. A total of 1000 with CGST 9 and SGST 9 gives
                    ' 847.46 taxable and 76.27 for each tax, for a final total of 1000.00.
                    SetRowValue(GridView1, colTaxableValues, TaxableAmt.ToString("F"))
                    SetRowValue(GridView1, col1rate, unitRate.ToString)


                    ' The total discount follows whatever per-unit discount the row already holds;
                    ' this handler never changes "1/Discount".
                    totalDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount"))), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    Try
                        Dim igstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        If igstRate <> 0 Then

                            SetRowValue(GridView1, colIGSTAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2)))

                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        Dim cgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                        If cgstRate <> 0 Then

                            SetRowValue(GridView1, colCGSTAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2)))

                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                        If sgstRate <> 0 Then

                            SetRowValue(GridView1, colSGSTAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2)))

                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        Dim cessRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                        If cessRate <> 0 Then

                            SetRowValue(GridView1, colCESSAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2)))

                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        Dim lineTotal As Double
                        ' This reads back by field name the amounts just written through
                        ' SetRowValue, including any left untouched for a zero rate.
                        lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, lineTotal)

                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    ' Commits the edited values of the focused row so its bound data row holds
                    ' them before the flyout closes.
                    GridView1.UpdateCurrentRow()

                    TextEdit7.Text = ""
                    FlyoutPanel1.HideBeakForm(True)


                End If
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


End Class
