' Lets a user reprice the focused row of a delivery-challan grid and then recomputes that row's
' tax amounts and total. In one path the user enters a tax-inclusive bill amount and a rate in
' text boxes. The row is reduced to one unit, the taxable value is backed out of the bill amount,
' and the gap between rate and taxable value becomes the discount. In the other path a percentage
' in TextEdit13 is applied either per unit or to the row total, depending on which grid column has
' focus. Both paths then work out the IGST, CGST, SGST and CESS amounts from the taxable value and
' add them into the total, while Leave handlers keep rate equal to bill amount plus discount in
' the text boxes.
Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs only when both the bill amount and the rate are filled in. A blank or non-numeric
    ''' quantity cell throws here, and the outer handler shows the message and clears all three
    ''' inputs.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                Dim chargableQty As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
                If chargableQty <> "0" Then
                    ' This bill-amount total is provisional. The sum of the taxable value and the
                    ' tax amounts overwrites it further down.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))
                    ' Forcing the quantity to 1 makes the per-unit values equal the row totals.
                    ' That is why the same discount is written to both discount columns below.
                    SetRowValue(GridView1, colQuantity, "1")
                    Dim TaxableValues As Double = 0
                    ' Backs the tax-exclusive taxable value out of the tax-inclusive bill amount
                    ' by dividing by dratenex the sum of the four rates. For example, a bill of
                    ' 118 with CGST 9, SGST 9, IGST 0 and CESS 0 gives 118 / 1.18 = 100.00.
                    TaxableValues = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    ' The taxable value is stored as a two-decimal "F" string. Every later step
                    ' reads this rounded value back from the cell, so the tax amounts rest on the
                    ' rounded figure.
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(TaxableValues).ToString("F"))
                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))

                    Dim discount As Double
                    ' Worked example: a rate of 120 against a taxable value of 100.00 gives a
                    ' discount of 20.00.
                    discount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)

                    SetRowValue(GridView1, col1discount, discount)
                    SetRowValue(GridView1, colTotalDiscount, discount)
                    Dim igst As Double
                    Dim cgst As Double
                    Dim sgst As Double
                    Dim cess As Double
                    Dim Total_Amount As Double

                    ' Each tax amount is recomputed only when its rate is nonzero, so a zero-rate
                    ' amount cell keeps whatever it held. A failure clears the inputs and moves on
                    ' to the next tax instead of stopping.
                    Try
                        igst = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        If igst <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        cgst = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))
                        If cgst <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        sgst = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                        If sgst <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        cess = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))
                        If cess <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' With bill 118 and CGST and SGST at 9 each, this gives 100.00 + 9.00 +
                        ' 9.00 = 118.00. Rounding can make the total differ from the bill amount:
                        ' a bill of 10 at IGST 18 gives taxable 8.47 and IGST 1.52, for a total of
                        ' 9.99.
                        Total_Amount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, Total_Amount)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Posts the edited cell values of the focused row to the grid's data source
                    ' before the inputs are cleared.
                    GridView1.UpdateCurrentRow()

                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                End If

                ' Reached even when the quantity is 0 and nothing was written, so the inputs are
                ' always cleared after a valid entry.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            txtBillAmt.Text = ""
            txtRate.Text = ""
            txtDis.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' When the bill amount is present, the discount is derived from it. Otherwise the bill amount
    ''' is derived from the rate and the discount, so that rate = bill amount + discount holds.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
        If txtBillAmt.Text.ToString.Trim <> "" Then
            If txtRate.Text.ToString.Trim <> "" Then
                ' Worked example: a rate of 120 with a bill amount of 100 gives a discount of
                ' 20.00.
                txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
            End If
        Else
            If txtDis.Text.ToString.Trim <> "" AndAlso txtRate.Text.ToString.Trim <> "" Then
                txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
            End If
        End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors txtRate_Leave, but with a bill amount present it recomputes the rate rather than the
    ''' discount. For example, a bill of 100 with a discount of 15 gives a rate of 115.00.
    ''' Non-numeric text throws, and the message is shown.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
        If txtBillAmt.Text.ToString.Trim <> "" Then
            If txtDis.Text.ToString.Trim <> "" Then
                txtRate.Text = (Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)).ToString("F")
            End If
        Else
            If txtDis.Text.ToString.Trim <> "" AndAlso txtRate.Text.ToString.Trim <> "" Then
                txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
            End If
        End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        If TextEdit13.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit13.Text.ToString, Nothing) Then

            ' If any other column has focus, no discount is applied, but the tax amounts and total
            ' are still recomputed from the current taxable value.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' Only a quantity of 0 skips the discount.
                Dim chargableQty As Double = GetRowValue(GridView1, colQuantity)
                If chargableQty <> "0" Then
                    Dim unitDiscount As Double
                    Dim TaxableValues As Double
                    unitDiscount = 0
                    TaxableValues = 0

                    ' The per-unit discount is rounded before it is multiplied by the quantity.
                    ' For example, a rate of 33.33 at 10% gives 3.33.
                    unitDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount.ToString)
                    ' This is quantity × (rate − unit discount). With quantity 3 in that example,
                    ' it gives 99.99 − 9.99 = 90.00.
                    TaxableValues = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity)))), 2)
                    SetRowValue(GridView1, colTaxableValues, TaxableValues)
                    Dim totalDiscount As Double
                    ' The total is built from the stored per-unit value, so the example gives 3 ×
                    ' 3.33 = 9.99. The "Total Discount" branch gives 10.00 for the same inputs.
                    totalDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim chargableQty As Double = GetRowValue(GridView1, colQuantity)
                If chargableQty <> "0" Then
                    Dim totalDiscount As Double
                    Dim TaxableValues As Double
                    totalDiscount = 0
                    TaxableValues = 0

                    ' The total discount is this percentage of rate times quantity. For example,
                    ' a rate of 200 at 10% with quantity 3 gives a total discount of 60.00,
                    ' taxable 540.00 and per-unit 20.00.
                    totalDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString)
                    TaxableValues = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - (totalDiscount)), 2)
                    SetRowValue(GridView1, colTaxableValues, TaxableValues)
                    Dim unitDiscount As Double
                    ' Dividing the rounded total back by the quantity can leave unit × quantity
                    ' unequal to the total; for example, 10.00 / 3 gives 3.33. The zero-quantity
                    ' guard keeps this division off a zero divisor.
                    unitDiscount = Math.Round((totalDiscount / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                End If
            End If

            ' These tax and total steps run whichever branch was taken, and also when the quantity
            ' is 0.
            Dim igst As Double
            Dim cgst As Double
            Dim sgst As Double
            Dim cess As Double
            Dim Total_Amount As Double

            Try
                igst = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igst <> 0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                ' On failure, the percentage is cleared and the remaining steps are skipped.
                TextEdit13.Text = ""
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try

            ' From here on, a failure only clears the percentage and carries on, so the remaining
            ' taxes and the total are still attempted.
            Try
                cgst = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If cgst <> 0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                sgst = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                If sgst <> 0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                cess = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If cess <> 0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                ' Adds all four amount cells as they stand, including any left unchanged because
                ' their rate is zero.
                Total_Amount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, Total_Amount)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            ' The percentage is cleared once the steps have run, ready for the next entry.
            TextEdit13.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

End Class
