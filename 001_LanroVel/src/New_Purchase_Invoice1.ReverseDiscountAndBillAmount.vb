' Reverse-calculates a purchase invoice grid row from one figure typed into a flyout, working on
' the focused row of GridView1. One handler takes a percentage from TextEdit14 and splits that
' share out of the row's taxable value, filling the per-unit discount, total discount and rate
' depending on which column has focus. Another handler is reached after the total-amount cell
' button opens FlyoutPanel1. It takes a tax-inclusive total from TextEdit7 and backs out the
' taxable value and rate. Both then recompute each nonzero tax amount from the taxable value and
' rebuild the line total, so the tax steps must come after the taxable value is settled.
Imports DevExpress.XtraEditors.Controls
Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies the percentage in TextEdit14 to the focused row. Row figures change only when the
    ''' focused column is the per-unit discount or total discount column. The tax and total
    ''' recalculation below runs whenever the text is non-blank, whichever column has focus.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        Try
            If TextEdit14.Text.ToString.Trim <> "" Then
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    Dim Qty As Integer
                    ' Qty is an Integer, so a quantity that converts to 0, such as 0.4, skips the
                    ' branch. The guard keeps the divisions by quantity below from producing an
                    ' infinite or undefined value.
                    Qty = GetRowValue(GridView1, colQuantity)
                    If Qty <> CDbl("0") Then
                        Dim TaxableAmt As Double
                        Dim discount As Double
                        TaxableAmt = 0.0
                        discount = 0.0
                        ' TaxableAmt is the taxable value with the percentage taken out as if it
                        ' were included. With taxable 1100 and 10 in TextEdit14, 1100 / 1.10 =
                        ' 1000, leaving 100 as the removed portion.
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1.0 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100.0)), 2)
                        ' The per-unit discount is the removed portion spread over the quantity:
                        ' with quantity 4 it is 100 / 4 = 25. The taxable value cell itself is not
                        ' changed here.
                        SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))

                        ' Total discount is rebuilt from the stored per-unit figure, giving
                        ' round(4 * 25, 2) = 100 in the example.
                        discount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))), 2)
                        SetRowValue(GridView1, colTotalDiscount, discount)

                        Dim InclusivePrice As Double
                        ' The rate adds the removed portion back onto the taxable value before
                        ' dividing by quantity: (100 + 1100) / 4 = 300.
                        InclusivePrice = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt) + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, InclusivePrice)

                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    Dim Qty As Integer
                    Qty = GetRowValue(GridView1, colQuantity)
                    If Qty <> CDbl("0") Then
                        Dim TaxableAmt As Double
                        Dim discount As Double
                        TaxableAmt = 0.0
                        discount = 0.0
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1.0 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100.0)), 2)
                        ' Here the removed portion goes straight into the total discount cell,
                        ' unrounded and as text. The per-unit discount is derived from it
                        ' afterward, the reverse order of the branch above.
                        SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt).ToString())

                        discount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount)

                        Dim InclusivePrice As Double
                        ' Reads back the total discount just written, so the result matches the
                        ' other branch: (1100 + 100) / 4 = 300.
                        InclusivePrice = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1rate, InclusivePrice)

                    End If
                End If
                ' Each tax amount is the taxable value times the rate over 100, rounded to two
                ' places, and is written only when its rate is nonzero. A zero rate leaves
                ' whatever amount the cell already held. Each block has its own Try, so a bad rate
                ' cell clears the input while the remaining taxes still run.
                Try
                    Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                    If igstRate <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim cgstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                    If cgstRate <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    ' SGST is read by field name rather than through GetRowValue; a blank cell
                    ' makes Math.Round fail and lands in the Catch.
                    Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If sgstRate <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim cessRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                    If cessRate <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim lineTotal As Double
                    ' The line total adds the taxable value and all four tax amounts as they now
                    ' stand in the row, so it must follow the tax blocks.
                    lineTotal = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                ' The box is cleared and FlyoutPanel3 closed on every non-blank run, even when the
                ' focused column matched neither branch.
                TextEdit14.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RepbtnTotalAmt_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepbtnTotalAmt.ButtonClick
        Try
            ' Opens FlyoutPanel1 at the mouse pointer. WindowsUIButtonPanel3_Click later consumes
            ' TextEdit7 and closes the flyout again.
            FlyoutPanel1.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Treats TextEdit7 as the tax-inclusive line total and derives the taxable value, unit rate
    ''' and total discount from it. Unlike the handler above, failures outside the tax blocks are
    ''' shown in a message box.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        Try
            If TextEdit7.Text.ToString.Trim <> "" Then
                Dim view As DevExpress.XtraGrid.Views.Grid.GridView
                Dim rowView As System.Data.DataRowView
                view = GridControl1.FocusedView
                rowView = view.GetRow(view.FocusedRowHandle)

                Dim Qty As Integer
                Qty = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
                ' With a quantity of 0 nothing is written, and the flyout stays open with the
                ' entered text intact.
                If Qty <> CDbl("0") Then
                    Dim rowHandle As Integer
                    Dim totalDiscount As Double
                    Dim unitRate As Double
                    Dim TaxableAmt As Double

                    rowHandle = GridView1.GetRowHandle(GridView1.DataRowCount)
                    ' The entered total is stored first, but the line total rebuilt at the end
                    ' overwrites it. Rounding of the tax amounts can therefore shift it by a small
                    ' amount.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))
                    TaxableAmt = 0.0
                    unitRate = 0.0
                    ' The combined rate of all four taxes is stripped out, with blank rates
                    ' counting as zero. With 1180 entered, CGST 9 and SGST 9, this gives 1180 /
                    ' 1.18 = 1000. The value is not rounded until it is formatted.
                    TaxableAmt = (Convert.ToDouble(TextEdit7.Text.ToString) / (1.0 + (RateOrZero(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + RateOrZero(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + RateOrZero(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + RateOrZero(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100.0))
                    ' The unit rate puts the per-unit discount back. With 5 per unit and quantity
                    ' 10, it is (5 * 10 + 1000) / 10 = 105.
                    unitRate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + TaxableAmt) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)

                    ' The taxable value is stored as fixed-point text, whose number of decimals
                    ' follows the current culture. The tax steps below read back this formatted
                    ' value.
                    SetRowValue(GridView1, colTaxableValues, TaxableAmt.ToString("F"))
                    SetRowValue(GridView1, col1rate, unitRate.ToString)

                    ' Total discount is the quantity times the existing per-unit discount, 10 * 5
                    ' = 50 in the example; the per-unit discount cell is not changed here.
                    totalDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                    Try
                        ' These rate reads pass the raw cell to Math.Round, so a blank rate throws
                        ' and only clears TextEdit7. They do not treat a blank as zero the way the
                        ' taxable value step does. In the example, CGST and SGST each become 1000
                        ' * 9 / 100 = 90.
                        Dim igstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        If igstRate <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"))) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        Dim cgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                        If cgstRate <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                        If sgstRate <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        Dim cessRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                        If cessRate <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        Dim lineTotal As Double
                        ' Adds the stored amounts: 1000 + 90 + 90, with the IGST and CESS amounts
                        ' at 0, gives 1180, matching the entry.
                        lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, lineTotal)
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    ' Commits the pending cell edits of the focused row before the input is
                    ' cleared and the flyout closes.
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

    ' A blank tax rate cell counts as a zero rate.
    Private Function RateOrZero(value As Object) As Double
        If value Is Nothing OrElse IsDBNull(value) OrElse value.ToString.Trim = "" Then Return 0.0
        Return Convert.ToDouble(value)
    End Function
End Class
