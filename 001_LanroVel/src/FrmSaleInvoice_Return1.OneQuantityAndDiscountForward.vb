' Reworks the focused line of the return grid from values typed into flyout editors. One button
' handler takes a final bill amount and a one-unit rate, sets the quantity to 1, and works the
' taxable value back out of the bill amount using the row's combined tax percentages. It then
' takes the discount as the rate minus that taxable value. Two Leave handlers keep the bill
' amount, rate and discount boxes consistent so that rate equals bill amount plus discount. A
' second button applies a percentage discount per unit or to the line total, depending on the
' focused column. Both buttons then recompute each nonzero tax amount and the line total, clear
' their inputs and hide their flyout.
Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Needs both the bill amount and the rate boxes filled; the discount box is only cleared here,
    ''' never read. The outer Catch swallows every exception, so a failure in any unguarded step
    ''' ends the handler with no message and leaves the row partly updated.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                Dim quantity As Integer
                quantity = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
                If quantity = "0" Then
                Else
                    Dim parsed As Double
                    ' Both boxes are checked before any cell is written, so a non-numeric entry
                    ' stops the handler before the row changes.
                    If Not Double.TryParse(txtBillAmt.Text, parsed) OrElse Not Double.TryParse(txtRate.Text, parsed) Then
                        MessageBox.Show("Please enter a valid number.")
                        Exit Sub
                    End If
                    ' The line is forced to a single unit, so every amount below is a one-unit
                    ' figure and the unit discount also serves as the total discount.
                    SetRowValue(GridView1, colQuantity, "1")

                    ' This provisional total is overwritten by the recomputed line total further
                    ' down.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))

                    Dim unitDiscount, TaxableValue As Double
                    TaxableValue = 0
                    unitDiscount = 0

                    ' Strips the tax out of the inclusive bill amount: bill / (1 + sum of the
                    ' CESS, IGST, SGST and CGST percentages / 100). With a bill of 118, CGST 9,
                    ' SGST 9 and no IGST or CESS, 118 / 1.18 gives 100; it is stored as a
                    ' fixed-point string.
                    TaxableValue = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    SetRowValue(GridView1, colTaxableValues, TaxableValue.ToString("F"))

                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))

                    ' Reads the 1/Rate and Taxable Values cells rather than the local variables,
                    ' so it sees whatever those cells hold at this point. With a rate of 120 and a
                    ' taxable value of 100, the discount is 20.00.
                    unitDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)

                    Dim taxRate As Double

                    ' The four tax blocks follow one pattern: amount = taxable value × rate / 100,
                    ' rounded to 2 places. A zero rate leaves that amount cell as it already was,
                    ' and the line total still adds it. A failure clears the three input boxes but
                    ' does not stop the later blocks.
                    Try
                        taxRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        If taxRate = 0 Then
                        Else
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        taxRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")
                        If taxRate = 0 Then
                        Else
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        taxRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                        If taxRate = 0 Then
                        Else
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        taxRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")
                        If taxRate = 0 Then
                        Else
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Dim lineTotal As Double

                    Try
                        ' Line total = taxable value + CGST + SGST + IGST + CESS amounts, so the
                        ' worked example gives 100 + 9 + 9 = 118.00.
                        lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, lineTotal)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    ' Commits the edited cells to the focused row before the flyout closes.
                    GridView1.UpdateCurrentRow()

                    txtBillAmt.Text = "" : txtRate.Text = "" : txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)

                End If

                ' Runs for a zero quantity as well, so the inputs are cleared and the flyout
                ' hidden even when the row is not touched.
                txtBillAmt.Text = "" : txtRate.Text = "" : txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)

            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Whichever of bill amount or discount is missing is filled from the other two boxes. With a
    ''' rate of 120 and a bill of 100, the discount becomes 20.00; a FormatException from unparsable
    ''' text leaves the boxes unchanged.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
            If txtBillAmt.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
                End If
            Else
                If txtDis.Text.ToString.Trim <> "" Then
                    If txtRate.Text.ToString.Trim <> "" Then
                        ' Reached only when the bill amount is empty, so a typed bill amount is
                        ' never overwritten here. With a rate of 120 and a discount of 20, the
                        ' bill becomes 100.00.
                        txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                    End If
                End If
            End If
        Catch ex As FormatException
        End Try
    End Sub

    ''' <summary>
    ''' The mirror of the rate handler: with a bill amount present, the rate is rebuilt as bill +
    ''' discount. With a bill of 100 and a discount of 20, the rate becomes 120.00.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
            If txtBillAmt.Text.ToString.Trim <> "" Then
                If txtDis.Text.ToString.Trim <> "" Then
                    txtRate.Text = (Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            Else
                If txtDis.Text.ToString.Trim <> "" Then
                    If txtRate.Text.ToString.Trim <> "" Then
                        txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                    End If
                End If
            End If
        Catch ex As FormatException
        End Try
    End Sub

    ''' <summary>
    ''' TextEdit13 holds a discount percentage. If the focused column is neither discount column, no
    ''' discount is changed, but the taxes and total are still recomputed from the row's current
    ''' taxable value. This handler has no outer Try around the discount steps.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        If TextEdit13.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit13.Text.ToString, Nothing) Then
            Dim TaxableValue, TotalDiscount, unitDiscount As Double

            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim quantity As Double
                quantity = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                ' A zero quantity skips the discount update only; the tax and total steps below
                ' still run.
                If quantity = "0" Then
                Else

                    unitDiscount = 0
                    TaxableValue = 0

                    ' The per-unit discount is the percentage of the unit rate. At a rate of 200
                    ' and 10%, it is 20.00.
                    unitDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, col1discount, unitDiscount.ToString)

                    ' Taxable = quantity × rate − unit discount × quantity. With a quantity of 3,
                    ' that is 600 − 60 = 540.
                    TaxableValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, colTaxableValues, TaxableValue)

                    ' Reads the 1/Discount cell just written and multiplies it by quantity: 3 × 20
                    ' = 60.
                    TotalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, TotalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Integer
                quantity = GetRowValue(GridView1, colQuantity)
                If quantity = "0" Then
                Else

                    TotalDiscount = 0
                    TaxableValue = 0

                    ' Here the percentage applies to the whole line. At a rate of 200, a quantity
                    ' of 3 and 10%, the total discount is 60.00 and the taxable value is 540.
                    TotalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, TotalDiscount.ToString)

                    TaxableValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - (TotalDiscount), 2)
                    SetRowValue(GridView1, colTaxableValues, TaxableValue)

                    ' The per-unit figure is derived from the total and rounded to 2 places. At a
                    ' rate of 10, a quantity of 3 and 5%, the total is 1.50 and the unit discount
                    ' 0.50.
                    Dim dis As Double = Math.Round(TotalDiscount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, dis)

                End If
            End If

            ' Same tax pattern as the bill-amount handler, but a failure here clears only the
            ' percentage box.
            Dim taxRate As Double
            Try
                taxRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If taxRate = 0 Then
                Else
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                taxRate = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If taxRate = 0 Then
                Else
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                taxRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                If taxRate = 0 Then
                Else
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                taxRate = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If taxRate = 0 Then
                Else
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            ' The line total is rebuilt from the taxable value and all four tax amount cells, so a
            ' discount change flows through to the total.
            Try
                Dim lineTotal As Double
                lineTotal = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            ' Clears the percentage box and closes its flyout whether or not any discount was
            ' applied.
            TextEdit13.Text = ""
            FlyoutPanel3.HideBeakForm(True)

        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

End Class
