' Recomputes the focused GridView1 row when a discount is typed into one of three text boxes.
' TextEdit13 takes a percentage of the rate, TextEdit14 a percentage worked back out of the
' taxable value, and TextEdit15 a flat amount. Each button handler first checks which column has
' focus: "1/Discount" for a per-unit discount or "Total Discount" for a whole-line discount. It
' then writes the related cells through GetRowValue and SetRowValue. All three then run the same
' tail, which takes the IGST, CGST, SGST and CESS amounts from the taxable value, sums them into
' the total amount and clears the text box, so the tail sees the cells the branch just wrote.
Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies a percentage discount to the unit rate. Unlike the other two handlers, this one
    ''' lowers the taxable value and leaves the rate as it is.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        '-------for %dis--------------   
        If TextEdit13.Text.ToString().Trim() <> "" Then
            ' If the text is not a number, or focus is on any other column, neither branch writes
            ' a discount, but the tax tail below still recomputes the row from its current taxable
            ' value.
            If GridView1.FocusedColumn.FieldName = "1/Discount" AndAlso Double.TryParse(TextEdit13.Text.ToString(), Nothing) Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                ' The string "0" is converted to a number for this comparison, so a zero quantity
                ' skips the discount figures.
                If quantity <> "0" Then
                    Dim unitDiscount As Double = 0
                    Dim taxable As Double = 0
                    ' The per-unit discount is the percentage of the unit rate. For rate 150,
                    ' quantity 4 and 5 percent, the unit discount is 7.5, the taxable value is 600
                    ' minus 30 = 570, and the total discount is 30.
                    unitDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString())) / 100, 2)
                    SetRowValue(GridView1, col1discount, unitDiscount.ToString())

                    ' The taxable value subtracts quantity times the already rounded unit
                    ' discount, so that rounding carries into the line total.
                    taxable = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, colTaxableValues, taxable)

                    ' The total discount is read back from the cell written above rather than
                    ' taken from unitDiscount, so it depends on that write having taken effect.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" AndAlso Double.TryParse(TextEdit13.Text.ToString(), Nothing) Then
                ' This keeps the division by quantity below away from zero.
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim totalDiscount As Double = 0
                    Dim taxable As Double = 0
                    totalDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString())) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString())

                    ' In this branch the percentage is taken of the whole line's value, and the result
                    ' is the discount for the whole line. Rate 200, quantity 3 and 10 percent give
                    ' total discount 60, taxable value 540 and per-unit discount 20.
                    taxable = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - totalDiscount, 2)
                    SetRowValue(GridView1, colTaxableValues, taxable)
                    ' The per-unit discount is derived last, from the rounded total. The total
                    ' therefore stays as computed, while the unit value may be rounded: a total of
                    ' 100 over quantity 3 gives 33.33.
                    Dim unitDiscount As Double = Math.Round(totalDiscount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                End If
            End If
            ' Each tax is recomputed in its own Try, so a cell that cannot be converted skips only
            ' that tax. The catch clears the input box, and the next block still runs.
            Try
                ' The percentage is rounded only for the zero test, while the amount uses the
                ' unrounded cell value, so a percentage below 0.005 is treated as zero.
                Dim IGSTper As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                ' A zero percentage leaves the stored IGST amount as it was instead of writing 0.
                If IGSTper <> 0.0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                Dim CGSTper As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If CGSTper <> 0.0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                ' The zero test reads the "SGST" field directly from the focused row, while the
                ' amount below is computed from colSGST.
                Dim SGSTper As Double = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                If SGSTper <> 0.0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If 'SGSTAmt
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                Dim CESSper As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If CESSper <> 0.0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            ' The sum uses whatever amounts are in the cells, including any left untouched above
            ' because their percentage was zero. If a value fails to convert, the total keeps its
            ' old value.
            Try
                'Total Amount =Item Amount + CGSTAmount + SGSTAmount + IGSTAmount + Cess Amount                
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            ' The input box is cleared on every run that had text, whether or not a discount was
            ' applied.
            TextEdit13.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' Works the discount backward from the current taxable value, which stays fixed. That value is
    ''' treated as a base raised by the typed percentage, the excess becomes the discount, and the
    ''' rate is raised so that rate times quantity minus discount gives back the taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        If TextEdit14.Text.ToString().Trim() <> "" Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" AndAlso Double.TryParse(TextEdit14.Text.ToString(), Nothing) Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)

                If quantity <> "0" Then
                    Dim baseValue As Double = 0
                    Dim dis As Double = 0
                    ' For taxable value 1100 and 10 percent, baseValue = 1100 / 1.1 = 1000, so the
                    ' discount is 100. With quantity 4 the unit discount is 25, the total 100 and
                    ' the rate (100 + 1100) / 4 = 300, and 300 × 4 − 100 returns 1100.
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100)), 2)

                    ' This per-unit value is written without rounding; only the total and the rate
                    ' derived from it are rounded.
                    SetRowValue(GridView1, col1discount, (((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))))))

                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    ' The rate adds the discount back onto the taxable value and spreads the sum
                    ' over the quantity.
                    Dim rate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, col1rate, (rate))
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" AndAlso Double.TryParse(TextEdit14.Text.ToString(), Nothing) Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim baseValue As Double = 0
                    Dim dis As Double = 0
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100)), 2)

                    ' The difference is written unrounded as text. The per-unit discount and the
                    ' rate are then both derived from that cell, giving the same figures as the
                    ' per-unit branch.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString())

                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)

                    'Rate=(Discunt amunt + Total amunt base) / Quantity    
                    Dim rate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity)))), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            End If
            '-----------For Calcultion ----------------
            Try
                ' From here on the tax and total tail matches the first handler, with TextEdit14
                ' cleared on any conversion failure.
                Dim IGSTper As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If IGSTper <> 0.0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                Dim CGSTper As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                If CGSTper <> 0.0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                Dim SGSTper As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If SGSTper <> 0.0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                Dim CESSper As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                If CESSper <> 0.0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                'Total Amount =Item Amount + CGSTAmount + SGSTAmount + IGSTAmount + Cess Amount
                Dim totalAmount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_))), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            TextEdit14.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' Applies a flat discount amount while keeping the taxable value fixed, so the rate rises by
    ''' the discount per unit.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If TextEdit15.Text.ToString().Trim() <> "" Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" AndAlso Double.TryParse(TextEdit15.Text.ToString(), Nothing) Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> 0 Then
                    ' Nothing in this branch is rounded. For taxable value 500, quantity 5 and
                    ' input 10, the unit discount is 10, the rate 500 / 5 + 10 = 110 and the total
                    ' discount 50.
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString()).ToString())

                    Dim rate As Double = ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + Convert.ToDouble(TextEdit15.Text.ToString())).ToString()
                    SetRowValue(GridView1, col1rate, rate)

                    Dim totalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" AndAlso Double.TryParse(TextEdit15.Text.ToString(), Nothing) Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> 0 Then
                    ' The total discount is rounded to two places first, and the rate and unit
                    ' discount are derived from that cell. Input 50 with taxable value 500 and
                    ' quantity 5 gives rate 110 and unit discount 10.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2).ToString())

                    Dim rate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, col1rate, rate)

                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                End If
            End If

            Try
                'IGST = (Amt _with out_tax /100)*%
                Dim IGSTper As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                ' The string "0" is converted to a number here, so this test behaves like the
                ' numeric zero checks in the other handlers.
                If IGSTper <> "0" Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                'CGST = (Amt _with out_tax /100)*%
                Dim CGSTper As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If CGSTper <> "0" Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                'SGST = (Amt _with out_tax /100)*%
                Dim SGSTper As Double = Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                If SGSTper <> "0" Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                'Cass= (Amt _with out_tax /100)*%
                Dim CESSper As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If CESSper <> "0" Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            ' As in the other handlers, the total sums the taxable value and all four tax amounts,
            ' stale or fresh.
            Try
                'Total Amount =Item Amount + CGSTAmount + SGSTAmount + IGSTAmount + Cess Amount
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

    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        ' Opens FlyoutPanel3 as a beak popup at the mouse pointer's current screen position.
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub

End Class
