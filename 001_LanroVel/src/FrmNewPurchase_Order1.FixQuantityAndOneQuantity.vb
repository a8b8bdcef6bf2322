' Two button handlers on the purchase order form turn amounts typed into a flyout panel into the
' figures of the focused GridView1 row. Each treats the entered amount as tax-inclusive and backs
' out the taxable value from the row's CESS, IGST, SGST and CGST percentages. It then derives a
' discount against the row's "1/Rate", fills each tax amount whose rate is nonzero, and rebuilds
' the row total from the taxable value plus the four tax amounts. The first handler forces the
' quantity to 1 and takes the rate from the panel; the second takes the quantity from the panel
' and keeps the row's existing rate. Both commit the row with UpdateCurrentRow, then clear their
' inputs and hide FlyoutPanel1.
Imports System.Data.SqlClient
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Single-unit entry: txtBillAmt holds the tax-inclusive amount for the row and txtRate the
    ''' unit rate to store; txtDis is only cleared, never read.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                ' The cell value is converted implicitly to Integer, so an empty or non-numeric
                ' cell throws here and ends in the outer message box with nothing written.
                Dim Qty As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
                Dim enteredBillAmt As Double = Convert.ToDouble(txtBillAmt.Text.ToString)
                Dim enteredRate As Double = Convert.ToDouble(txtRate.Text.ToString)

                ' A row whose quantity is 0 is skipped entirely: the inputs are still cleared and
                ' the panel hidden further down, but no cell changes.
                If Qty <> "0" Then
                    SetRowValue(GridView1, colQuantity, "1")
                    ' This total is provisional; it is replaced by the rebuilt line total once the
                    ' tax amounts are in.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(enteredBillAmt, 2))
                    Dim TaxableAmt As Double = 0.0
                    Dim discount As Double = 0.0
                    ' The bill amount is taken as tax-inclusive, so the taxable value is backed
                    ' out by dividing by dratenex the summed rates. For example, a bill of 1180
                    ' with rates totalling 18 gives 1180 / 1.18 = 1000.
                    TaxableAmt = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    ' "F" formatting stores the taxable value as text with two decimals, and every
                    ' later step reads it back from the row by name rather than reusing
                    ' TaxableAmt.
                    SetRowValue(GridView1, colTaxableValues, TaxableAmt.ToString("F"))
                    SetRowValue(GridView1, col1rate, Math.Round(enteredRate, 2))
                    ' With the quantity fixed at 1, the per-unit discount and the total discount
                    ' are the same number: the stored rate minus the taxable value. For example, a
                    ' rate of 1200 against a taxable value of 1000 gives 200 in both columns.
                    discount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, discount)
                    SetRowValue(GridView1, colTotalDiscount, discount)
                    ' Each tax has its own Try, so a bad cell in one rate only clears the inputs
                    ' and lets the remaining taxes and the total still be computed. A zero rate
                    ' leaves that tax amount column as it was.
                    Try
                        Dim igstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)

                        If igstRate <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If


                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try


                    Try
                        Dim cgstRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")

                        If cgstRate <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        Dim sgstRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")

                        If sgstRate <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try


                    Try
                        Dim cessRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")

                        If cessRate <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        ' The total is rebuilt from the stored parts: with CGST 9 and SGST 9 on a
                        ' taxable value of 1000, and zero IGST and CESS amounts, the amounts are
                        ' 90 and 90 and the total is 1180, matching the bill amount up to
                        ' rounding.
                        Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                        SetRowValue(GridView1, colTotalAmt_, lineTotal)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Validates and saves the focused row's pending cell edits before the panel
                    ' closes.
                    GridView1.UpdateCurrentRow()

                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If

                ' Runs after both outcomes of the quantity check, so the inputs are cleared and
                ' the panel hidden whether or not the row was changed.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Any failure outside the per-tax blocks, including bad number text, only shows the
            ' message; the inputs stay filled and the panel stays open for correction.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Multi-unit entry: TextEdit8 holds the tax-inclusive total for the whole line and TextEdit9
    ''' the quantity; the row's existing "1/Rate" is kept as the unit rate.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' The literal "0" tests catch the common case, and the numeric test on TextEdit9 also
            ' rejects forms such as "0.00", which would otherwise reach the division by the
            ' quantity in the per-unit discount. A total such as "0.00" still passes.
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then
                ' The gross value is taken before anything is written, from the row's current unit
                ' rate and the new quantity.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)

                Dim enteredTotal As Double = Convert.ToDouble(TextEdit8.Text.ToString)
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString)
                SetRowValue(GridView1, colTotalAmt_, Math.Round(enteredTotal, 2))
                Dim TaxableAmt As Double = 0.0
                ' Unlike the single-unit handler, the taxable value is rounded to two places here,
                ' before it feeds the discount.
                TaxableAmt = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)
                SetRowValue(GridView1, colTaxableValues, TaxableAmt.ToString("F"))
                ' The per-unit discount is the gap between gross and taxable value spread over the
                ' quantity. For example, quantity 10, rate 118, total 1000 and rates summing to 18
                ' give a taxable value of 847.46, a gross of 1180 and a per-unit discount of
                ' 332.54 / 10 = 33.25.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - TaxableAmt) / Convert.ToDouble(TextEdit9.Text.ToString), 2))

                ' The total discount is rebuilt from the stored quantity and the rounded per-unit
                ' discount, so in the example above it is 10 × 33.25 = 332.50 rather than 332.54.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                ' Same per-tax pattern as the single-unit handler: a failure clears TextEdit8 and
                ' TextEdit9, and the later taxes and the total are still computed.
                Try
                    Dim igstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)

                    If igstRate <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If


                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try


                Try
                    Dim cgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)

                    If cgstRate <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)

                    If sgstRate <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try


                Try
                    Dim cessRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)

                    If cessRate <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    ' Replaces the entered total set earlier; because the taxable value and each
                    ' tax are rounded separately, the result can differ by a few hundredths from
                    ' the figure typed in TextEdit8.
                    Dim lineTotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)
                Exit Sub
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            ' Unlike the single-unit handler, a failure here also clears the inputs and closes the
            ' panel before the message is shown.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            FlyoutPanel1.HideBeakForm(True)
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
