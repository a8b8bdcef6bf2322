' Event handlers on the quotation form that rework the focused grid row from either a
' tax-inclusive bill amount or a discount percentage. Three text boxes hold the bill amount, rate
' and discount, and their Leave handlers keep rate equal to bill amount plus discount by filling
' in whichever value can be derived. One button takes the bill amount and rate, sets quantity to
' 1, backs out the taxable value and puts the gap up to the rate into the discount columns.
' Another applies the percentage in TextEdit13 to either the per-unit or the total discount,
' depending on which grid column is focused. Both buttons then recompute the IGST, CGST, SGST and
' CESS amounts from the taxable value and sum them into the total amount.
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors

Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Needs txtBillAmt (tax-inclusive) and txtRate. txtDis is never read here, only cleared, so
    ''' the discount comes from the grid rate minus the derived taxable value. For example, rate 120
    ''' and bill 118 on a row with CGST 9 and SGST 9 give taxable 100.00, discount 20.00 and a total
    ''' of 118.00.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click

        Try
            If txtBillAmt.Text.ToString().Trim() <> "" And txtRate.Text.ToString().Trim() <> "" Then
                ' A Quantity cell that can't be converted throws here and lands in the outer
                ' Catch, which shows the message and leaves the text boxes as they are.
                Dim Quantity As Double = Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))
                ' Only a non-zero quantity is reworked. A zero quantity falls through to the
                ' clearing below, and the row is not changed.
                If Quantity <> "0" Then
                    ' Total Amt_ gets the bill amount first, so if the recomputed sum below fails,
                    ' the cell still holds the amount typed.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString()), 2))
                    ' Quantity is forced to 1 so the whole bill amount counts as one unit, which
                    ' is why the per-unit and total discount columns below get the same value.
                    SetRowValue(GridView1, colQuantity, "1")

                    Dim Taxable_Values = 0.0
                    Dim all = 0.0
                    Dim Discount As Double

                    ' Backs the pre-tax value out of the tax-inclusive bill amount by dividing by
                    ' dratenex the sum of all four rates. For example, 118 with CGST 9 and SGST 9
                    ' gives 118 / 1.18 = 100. IGST is summed too, so a row carrying IGST alongside
                    ' CGST and SGST is divided by the combined rate.
                    Taxable_Values = Convert.ToDouble(Me.txtBillAmt.Text.ToString()) / ((1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    ' Taxable Values is stored as an "F" formatted string and read back in the
                    ' following steps, so the discount and every tax amount use the rounded
                    ' figure, not the raw quotient.
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(Taxable_Values).ToString("F"))
                    ' The rate must be written before the next line reads "1/Rate" from the row.
                    ' Swapping the two would take the discount from the old rate.
                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(Me.txtRate.Text.ToString()), 2))

                    ' The discount is the gap between the rate and the pre-tax value, e.g. 120 −
                    ' 100.00 = 20.00. A rate below the taxable value makes it negative.
                    Discount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)

                    SetRowValue(GridView1, col1discount, Discount)
                    SetRowValue(GridView1, colTotalDiscount, Discount)

                    ' Each tax has its own Try, so a rate cell that can't be converted only clears
                    ' the text boxes and skips that tax. The later taxes and the total are still
                    ' computed.
                    Try
                        Dim TaxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        ' A zero rate leaves that tax amount cell untouched, so it keeps whatever
                        ' it held before, and that value is still added into the total.
                        If TaxRate <> 0 Then
                            ' Each tax amount is taxable × rate / 100 rounded to cents, e.g.
                            ' 100.00 × 9 / 100 = 9.00.
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100), 2))
                        End If
                    Catch ex As Exception
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""
                    End Try
                    Try
                        Dim TaxRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")
                        If TaxRate <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100), 2))
                        End If
                    Catch ex As Exception
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""
                    End Try
                    Try
                        Dim TaxRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                        If TaxRate <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100), 2))
                        End If
                    Catch ex As Exception
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""
                    End Try
                    Try
                        Dim TaxRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")
                        If TaxRate <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100), 2))
                        End If
                    Catch ex As Exception
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""
                    End Try
                    Try
                        ' The total is the rounded sum of the taxable value and all four tax
                        ' amounts, e.g. 100.00 + 9.00 + 9.00 + 0 + 0 = 118.00, which returns the
                        ' bill amount when the rates match.
                        Dim total As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, total)
                    Catch ex As Exception
                        Me.txtBillAmt.Text = ""
                        Me.txtRate.Text = ""
                        Me.txtDis.Text = ""
                    End Try
                    ' UpdateCurrentRow posts the focused row's edited cells to the bound data
                    ' before the inputs are cleared.
                    Me.GridView1.UpdateCurrentRow()
                    Me.txtBillAmt.Text = ""
                    Me.txtRate.Text = ""
                    Me.txtDis.Text = ""
                End If
                ' Also reached for a zero quantity, so the inputs are cleared whether or not the
                ' row changed.
                Me.txtBillAmt.Text = ""
                Me.txtRate.Text = ""
                Me.txtDis.Text = ""
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Any conversion failure outside the per-tax blocks ends here with its message, such
            ' as non-numeric text in the boxes. By then quantity and total may already have been
            ' written, so the row can be left partly updated.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps rate = bill amount + discount. With a bill amount present, the discount is recomputed,
    ''' e.g. rate 120 and bill 100 give "20.00". Without a bill amount, a filled discount and rate
    ''' give bill = rate − discount. With only the rate filled, nothing changes.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
        If txtBillAmt.Text.ToString().Trim() <> "" Then
            If txtRate.Text.ToString().Trim() <> "" Then
                Me.txtDis.Text = (Convert.ToDouble(Me.txtRate.Text) - Convert.ToDouble(Me.txtBillAmt.Text)).ToString("F")
            End If
        Else
            If txtDis.Text.ToString().Trim() <> "" Then
                If txtRate.Text.ToString().Trim() <> "" Then
                    Me.txtBillAmt.Text = (Convert.ToDouble(Me.txtRate.Text) - Convert.ToDouble(Me.txtDis.Text)).ToString("F")
                End If
            End If
        End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors txtRate_Leave. With a bill amount, the rate becomes bill + discount, e.g. 100 and 15
    ''' give "115.00". Without one, the bill amount becomes rate − discount. An empty discount box
    ''' changes nothing.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
        If txtBillAmt.Text.ToString().Trim() <> "" Then
            If txtDis.Text.ToString().Trim() <> "" Then
                Me.txtRate.Text = (Convert.ToDouble(Me.txtBillAmt.Text) + Convert.ToDouble(Me.txtDis.Text)).ToString("F")
            End If
        Else
            If txtDis.Text.ToString().Trim() <> "" Then
                If txtRate.Text.ToString().Trim() <> "" Then
                    Me.txtBillAmt.Text = (Convert.ToDouble(Me.txtRate.Text) - Convert.ToDouble(Me.txtDis.Text)).ToString("F")
                End If
            End If
        End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' TextEdit13 holds a discount percentage, and the focused grid column decides which discount
    ''' it sets: "1/Discount" for the per-unit discount, "Total Discount" for the whole line. With
    ''' any other column or non-numeric text, neither branch runs, but the tax amounts and total
    ''' below are still recomputed from the row's current taxable value and the box is cleared.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        If TextEdit13.Text.ToString().Trim() <> "" Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" AndAlso Double.TryParse(TextEdit13.Text.ToString(), Nothing) Then
                Dim Quantity As Double = GetRowValue(GridView1, colQuantity)
                If Quantity <> "0" Then
                    Dim unitDiscount As Double = 0
                    Dim taxable As Double = 0


                    ' The per-unit discount is a percentage of the unit rate, so rate 250 at 4%
                    ' gives 10.00.
                    unitDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(Me.TextEdit13.Text.ToString()) / 100, 2)
                    SetRowValue(GridView1, col1discount, unitDiscount.ToString())
                    ' The taxable value is quantity × rate less quantity × unit discount. With
                    ' quantity 2 that is 500 − 20 = 480.00.
                    taxable = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity)))), 2)
                    SetRowValue(GridView1, colTaxableValues, taxable)


                    ' The total discount reads the unit discount back from the row, so it uses the
                    ' value just written: here 2 × 10.00 = 20.00.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" AndAlso Double.TryParse(TextEdit13.Text.ToString(), Nothing) Then
                Dim Quantity As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity))
                If Quantity <> "0" Then
                    Dim unitDiscount As Double = 0
                    Dim taxable As Double = 0
                    Dim totalDiscount As Double = 0

                    ' The percentage is taken of the line amount. Rate 200 at 10% with quantity 3
                    ' gives a total discount of 60 and a taxable value of 540. The per-unit
                    ' discount becomes 60 / 3 = 20.
                    totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Quantity * Convert.ToDouble(Me.TextEdit13.Text.ToString()) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString())

                    taxable = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - totalDiscount, 2)
                    SetRowValue(GridView1, colTaxableValues, taxable)

                    ' The unit discount is derived from the rounded total, so it may not multiply
                    ' back exactly. A total of 10.00 over quantity 3 gives 3.33.
                    unitDiscount = Math.Round(totalDiscount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                End If
            End If
            ' Each tax has its own Try, as in the bill-amount button. A failure only clears
            ' TextEdit13 and moves on, and a zero rate leaves its amount cell as it was.
            Try
                Dim IGST As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If IGST <> 0 Then
                    ' For example, taxable 480.00 at IGST 18 gives 86.40.
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100), 2))

                End If
            Catch ex As Exception
                Me.TextEdit13.Text = ""
            End Try
            Try
                Dim CGST As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If CGST <> 0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100), 2))
                End If
            Catch ex As Exception
                Me.TextEdit13.Text = ""
            End Try
            Try
                Dim SGST As Double = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                If SGST <> 0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100), 2))
                End If
            Catch ex As Exception
                Me.TextEdit13.Text = ""
            End Try
            Try
                Dim CESS As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If CESS <> 0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100), 2))
                End If
            Catch ex As Exception
                Me.TextEdit13.Text = ""
            End Try
            Try
                ' The total sums the taxable value and all four tax amount cells, e.g. 480.00 +
                ' 43.20 + 43.20 + 0 + 0 = 566.40 for CGST and SGST at 9.
                Dim total As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, total)
            Catch ex As Exception
                Me.TextEdit13.Text = ""
            End Try
            ' Cleared after every run, including when no discount branch applied.
            Me.TextEdit13.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub


End Class
