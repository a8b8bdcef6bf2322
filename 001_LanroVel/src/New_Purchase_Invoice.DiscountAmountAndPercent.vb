' Applies a discount typed into a flyout to the current line of the purchase-invoice grid, either
' as an amount or as a percent, then recalculates that line's tax amounts and total. Both click
' handlers follow the same path. They read the entry box and branch on which discount column has
' focus to fill the per-unit discount, the total discount and either the rate or the taxable
' value. They then rebuild the IGST, CGST, SGST and CESS amounts and the line total. The order
' matters because the tax amounts read the taxable value and the total reads the tax amounts.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Treats the TextEdit15 entry as a discount amount. In this handler the taxable value is kept
    ''' fixed and the rate is worked back from it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        Try
            If TextEdit15.Text.ToString().Trim() <> "" Then
                ' If the focused column is neither discount column, no discount is changed, but
                ' the tax amounts and total below are still recomputed.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' Rounding to whole units means a quantity such as 0.4 counts as zero and
                    ' skips the discount step. This also guards the divisions by quantity that
                    ' follow.
                    Dim roundedQty As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If roundedQty <> 0 Then
                        Dim discount As Double
                        Dim unitRate As Double
                        SetRowValue(GridView1, col1discount, ((Convert.ToDouble(TextEdit15.Text.ToString())).ToString()))
                        ' The gross rate is the net per-unit value plus the per-unit discount. For
                        ' example, a taxable value of 900 at quantity 10 with a discount of 10
                        ' gives a rate of 90 + 10 = 100 and a total discount of 10 × 10 = 100.
                        unitRate = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + (Convert.ToDouble(TextEdit15.Text.ToString()))).ToString()
                        SetRowValue(GridView1, col1rate, unitRate)
                        discount = (Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)))
                        SetRowValue(GridView1, colTotalDiscount, discount)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    Dim roundedQty As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If roundedQty <> 0 Then
                        Dim discount As Double
                        Dim unitRate As Double
                        ' The total is stored to two decimals first, so the rate and per-unit
                        ' discount are derived from the rounded figure.
                        SetRowValue(GridView1, colTotalDiscount, (Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2)).ToString())
                        ' For example, a taxable value of 900 with a total discount of 100 at
                        ' quantity 10 gives a rate of 100 and a per-unit discount of 10.
                        unitRate = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1rate, unitRate)
                        discount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1discount, discount)
                    End If
                End If

                ' Each tax is in its own Try, so a cell that cannot be converted only skips that
                ' tax and clears the entry box. A zero rate leaves that amount column as it was.
                Try
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> "0" Then
                        SetRowValue(GridView1, colIGSTAmt_, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100), 2)))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then
                        SetRowValue(GridView1, colCGSTAmt_, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100), 2)))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    ' The SGST rate is read by field name on the focused row handle rather than
                    ' through the column object.
                    If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100), 2)))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then
                        SetRowValue(GridView1, colCESSAmt_, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100), 2)))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                ' The line total is the taxable value plus all four tax amounts, so it must run
                ' after them. An unconvertible amount leaves the previous total in place.
                Try
                    SetRowValue(GridView1, colTotalAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_))), 2))
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                ' Clearing the box and hiding the flyout happen even when an inner Try failed,
                ' because those failures are caught locally.
                TextEdit15.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Treats the TextEdit13 entry as a discount percent. Here the rate is kept fixed and the
    ''' taxable value is rebuilt, and any conversion failure in the outer block shows a validation
    ''' message.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        Try
            If TextEdit13.Text.ToString().Trim() <> "" Then

                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    Dim roundedQty As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If roundedQty <> "0" Then
                        Dim disc As Double = 0
                        Dim TaxableAmt As Double = 0
                        ' The per-unit discount is the percent of the rate. For example, a rate of
                        ' 100 at 10% gives 10, so quantity 10 yields a taxable value of 1000 − 100
                        ' = 900 and a total discount of 100.
                        disc = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                        SetRowValue(GridView1, col1discount, (disc).ToString())
                        TaxableAmt = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - ((disc) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableAmt)
                        Dim discount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))), 2)
                        SetRowValue(GridView1, colTotalDiscount, discount)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    ' Here the quantity is held in an Integer, so the zero check works on a
                    ' whole-number conversion rather than on Math.Round.
                    Dim qty As Integer = GetRowValue(GridView1, colQuantity)
                    If qty <> "0" Then
                        Dim disc As Double = 0
                        Dim TaxableAmt As Double = 0
                        ' The percent applies to the whole line value. For example, a rate of
                        ' 33.33 at quantity 3 and 10% gives 9.999, stored as 10.00, and a taxable
                        ' value of 99.99 − 10 = 89.99.
                        disc = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                        SetRowValue(GridView1, colTotalDiscount, (disc).ToString())
                        TaxableAmt = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - (disc)), 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableAmt)
                        ' Continuing the example, 10 / 3 rounds to 3.33 per unit. Multiplying back
                        ' gives 9.99, so the per-unit and total discount columns need not
                        ' reconcile exactly.
                        Dim discount As Double = Math.Round((disc) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount)
                    End If
                End If

                ' The tax amounts now use the taxable value written just above, and each rate is
                ' checked independently as in the amount handler.
                Try
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100), 2)))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100), 2)))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                Try
                    If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100), 2)))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100), 2)))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    ' The line total is summed from the freshly set taxable value and tax amounts
                    ' and rounded to two decimals.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_))), 2))
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                TextEdit13.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            MessageBox.Show("Please Enter a valid value.")
        End Try
    End Sub

End Class
