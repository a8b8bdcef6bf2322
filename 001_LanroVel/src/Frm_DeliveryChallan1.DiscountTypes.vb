' Recalculates the discount, rate, GST and total columns on the focused row of GridView1 from two
' entry boxes. Button 6 reads TextEdit14 as a percentage and button 7 reads TextEdit15 as an
' amount. The focused column, "1/Discount" or "Total Discount", decides which discount column is
' filled first and which is derived from it. Both handlers leave the taxable value unchanged and
' then run the same tax chain through GetRowValue and SetRowValue: the IGST, CGST, SGST and CESS
' amounts, then the total amount. Each entry box is cleared when its handler finishes.
Imports LanroVel.GlobalModule
Imports System.Data.SqlClient


Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies a percentage discount from TextEdit14 to the focused row. The discount is backed out
    ''' of the existing taxable value, which itself is never changed here. Example: taxable 1100,
    ''' 10%, quantity 5 gives baseValue 1000, per-unit discount 20, total discount 100, rate 240.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel6.Click
        ' Blank or non-numeric input changes no row value and only shows the message in the Else
        ' branch.
        If TextEdit14.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit14.Text.ToString, Nothing) Then
            ' With any other column focused, the discount steps are skipped, but the tax and total
            ' steps below still run on the row.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                ' A quantity of 0 skips the discount step, so none of the divisions by quantity
                ' below use a zero divisor.
                If quantity <> "0" Then
                    Dim baseValue As Double = 0
                    Dim FinalResult2 As Double = 0
                    Dim totalDiscount As Double
                    Dim rate As Double
                    ' baseValue treats the taxable value as baseValue plus the percentage and
                    ' strips that percentage out: 1100 at 10% gives 1100 / 1.1 = 1000.
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    ' The per-unit discount is stored unrounded, so the total discount on the next
                    ' line is rounded from the product rather than built from a rounded unit
                    ' value.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))
                    totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                    ' rate adds the backed-out amount to the taxable value and spreads the sum
                    ' over the quantity; with the summary's figures that is (100 + 1100) / 5 =
                    ' 240.
                    rate = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim baseValue As Double = 0
                    Dim FinalTotalResult2 As Double = 0
                    Dim unitDiscount As Double
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    ' Here the total is written first, as text, and the unit discount is derived
                    ' from it: taxable 1100, 10% and quantity 5 store 100, then unit discount 20,
                    ' then rate (1100 + 100) / 5 = 240, the same figures as the per-unit branch.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString)
                    unitDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            End If


            ' Each tax block below stands alone. A zero rate leaves that tax amount as it was, and
            ' a failed conversion only clears TextEdit14 before the next block runs. An amount is
            ' the taxable value times the rate / 100, rounded to 2 places, so 1000 at 9% gives 90.
            Dim igstRate As Double
            Try
                igstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igstRate <> 0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                ' Clearing the box is the only reaction to a bad value here; any discount values
                ' already written to the row stay in place.
                TextEdit14.Text = ""
            End Try
            Dim cgstRate As Double
            Try
                cgstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                If cgstRate <> 0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If sgstRate <> 0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                Dim cessRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                If cessRate <> 0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                ' The total adds the taxable value to the four tax amounts as they are now stored,
                ' including any left untouched above because their rate was 0: 1000 + 90 + 90 + 0
                ' + 0 = 1180.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            ' The box is also cleared after a successful run, so each click needs fresh input.
            TextEdit14.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
    ''' <summary>
    ''' Applies a fixed amount from TextEdit15 instead of a percentage. Unlike button 6, the
    ''' discount is added on top of the per-unit taxable value instead of being backed out of it.
    ''' For example, taxable 1000, quantity 5 and 20 per unit give rate 200 + 20 = 220 and total
    ''' discount 100.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel7.Click
        If TextEdit15.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit15.Text.ToString, Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' Only a quantity of 0 skips the discount step.
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> 0 Then
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString)
                    ' In this branch the rate and the total discount are stored unrounded, while
                    ' the "Total Discount" branch rounds both to 2 places.
                    Dim rate As Double = ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                    SetRowValue(GridView1, col1rate, rate)
                    Dim totalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> 0 Then
                    ' The entered amount is taken as the discount for the whole row. With 100 on
                    ' taxable 1000 and quantity 5, rate becomes (1000 + 100) / 5 = 220 and the
                    ' unit discount becomes 20; rate is written before the unit discount.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)
                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)

                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                End If
            End If


            ' This is the same tax and total chain as in the percentage handler, but failures
            ' clear TextEdit15. The CGST, SGST and CESS rates are also compared without rounding,
            ' so a rate of 0.004 updates its amount here, while button 6 rounds it to 0 and skips
            ' it.
            Try
                Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igstRate <> "0" Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim cgstRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If cgstRate <> "0" Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                ' A rate of 0 skips the update. The amount itself uses the full rate from colSGST.
                Dim sgstRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                If sgstRate <> "0" Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                Dim cessRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If cessRate <> "0" Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                ' As in button 6, amounts left unchanged by a zero rate still count toward this
                ' sum.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            TextEdit15.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
    Private Sub RebtnDiscount_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RebtnDiscount.DoubleClick
        ' Shows FlyoutPanel3 as a beak form at the screen position of the mouse pointer at the
        ' moment of the double-click.
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub

End Class
