' Recalculates the discount, rate, tax amounts and line total of the focused row in GridView1 from
' a value typed into the flyout FlyoutPanel3, which a double-click on RebtnDiscount opens at the
' cursor. The three button handlers follow one shape: check that their text box holds a number,
' branch on whether the focused column is "1/Discount" or "Total Discount", write the discount
' fields, then recompute the IGST, CGST, SGST and CESS amounts from the taxable value and add them
' into the total. WindowsUIButtonPanel5 takes a percentage of the rate and lowers the taxable
' value. WindowsUIButtonPanel6 and WindowsUIButtonPanel7 keep the taxable value fixed and raise
' the rate instead. Later steps read back cells written by earlier ones, so the order of writes
' matters.
Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies TextEdit13 as a percentage of the unit rate. Example with rate 250, quantity 4 and
    ''' 10 typed: the unit discount is 25, the taxable value is 1000 - 100 = 900 and the total
    ''' discount is 100. The Total Discount branch reaches the same three numbers through 250 × 4 ×
    ''' 10 / 100 = 100.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        If TextEdit13.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit13.Text.ToString, Nothing) Then
            ' The focused column alone picks the branch. On any other column no discount is
            ' written, but the tax and total steps below still run on the row's current values.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' Quantity is rounded to a whole number only for this zero test. The formulas
                ' below read the cell again without rounding.
                Dim quantity As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)

                ' A zero quantity leaves the discount and taxable cells as they were.
                If quantity <> "0" Then
                    Dim unitDiscount As Double = 0

                    unitDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount.ToString)

                    ' The taxable value is rate × quantity less the unit discount taken on every
                    ' unit, rounded to two places after multiplying.
                    Dim taxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)
                    ' Reads col1discount back after the write above, so this line depends on that
                    ' write coming first.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                ' Declared Integer here, so a fractional quantity is converted to a whole number
                ' before the zero test.
                Dim quantity As Integer = GetRowValue(GridView1, colQuantity)

                If quantity <> "0" Then
                    Dim totalDiscount As Double = 0

                    ' The percentage applies to the whole line value, rate × quantity, at once.
                    ' Rounding happens once on the total rather than per unit.
                    totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString)
                    Dim taxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - totalDiscount, 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)

                    ' The unit discount is derived from the total and rounded, so unit × quantity
                    ' can differ from the total by a few hundredths. For example, a total of 10
                    ' over quantity 3 gives 3.33.
                    Dim unitDiscount As Double = Math.Round(totalDiscount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)

                End If
            End If

            ' Each tax runs in its own Try. A cell that cannot convert to a number only skips that
            ' tax and clears TextEdit13, and the remaining steps still run.
            Try
                Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                ' A zero rate skips the write, so the amount cell keeps whatever it held before
                ' rather than being reset to zero.
                If igstRate <> 0.0 Then
                    ' Amount = taxable value × rate / 100, rounded to two places. For example, 900
                    ' at 9 gives 81.
                    Dim igstAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                    SetRowValue(GridView1, colIGSTAmt_, igstAmount)
                End If

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                Dim cgstRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If cgstRate <> 0.0 Then
                    Dim cgstAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                    SetRowValue(GridView1, colCGSTAmt_, cgstAmount)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                ' The SGST rate is read by field name from the focused row instead of through
                ' colSGST, while the amount below uses colSGST.
                Dim sgstRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                If sgstRate <> 0.0 Then
                    Dim sgstAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                    SetRowValue(GridView1, colSGSTAmt_, sgstAmount)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                Dim cessRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If cessRate <> 0.0 Then
                    Dim cessAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                    SetRowValue(GridView1, colCESSAmt_, cessAmount)
                End If

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                ' The line total adds the taxable value and all four tax amounts. With 900 plus 81
                ' CGST and 81 SGST it is 1062. If any of the five cells fails to convert, the
                ' previous total stays.
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            ' Clears the input once validation has passed, so the next opening of the flyout
            ' starts empty.
            TextEdit13.Text = ""
            ' Closes the flyout opened by RebtnDiscount_DoubleClick.
            FlyoutPanel3.HideBeakForm(True)
        Else
            ' Empty or non-numeric input leaves the row untouched and the flyout open.
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
    ''' <summary>
    ''' Applies TextEdit14 as a percentage already contained in the taxable value: the value is
    ''' divided by 1 + p/100, and the difference becomes the discount. The taxable value is never
    ''' written; the rate is raised so that rate × quantity − discount still equals it. Example:
    ''' taxable 1100, 10 typed and quantity 4 give a discounted value of 1000, total discount 100,
    ''' unit discount 25 and rate (1100 + 100) / 4 = 300.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        If TextEdit14.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit14.Text.ToString, Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim quantity As Integer = GetRowValue(GridView1, colQuantity)

                If quantity <> "0" Then
                    Dim discountedValue As Double = 0

                    discountedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                    ' The unit discount is written unrounded. The total on the next lines is
                    ' rounded only after multiplying back by quantity.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))

                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    ' Adds the discount back onto the taxable value before dividing by quantity,
                    ' giving the rate before discount.
                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                Dim quantity As Integer = GetRowValue(GridView1, colQuantity)

                If quantity <> "0" Then
                    Dim discountedValue As Double = 0

                    discountedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                    ' The total discount is the unrounded difference between the taxable value and
                    ' the rounded discounted value.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue).ToString)
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    ' Reads colTotalDiscount after the write above, so the rate comes from the
                    ' fresh total.
                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)

                End If
            End If


            ' The taxable value was not changed above, so these recomputations work from the same
            ' base as before the discount was entered.
            Try
                Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igstRate <> 0.0 Then
                    Dim igstAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                    SetRowValue(GridView1, colIGSTAmt_, igstAmount)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                Dim cgstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                If cgstRate <> 0.0 Then
                    Dim cgstAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                    SetRowValue(GridView1, colCGSTAmt_, cgstAmount)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                ' Here the SGST rate is rounded to two places before the zero test, like the other
                ' rates in this handler.
                Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If sgstRate <> 0.0 Then
                    Dim sgstAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                    SetRowValue(GridView1, colSGSTAmt_, sgstAmount)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim cessRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                If cessRate <> 0.0 Then
                    Dim cessAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                    SetRowValue(GridView1, colCESSAmt_, cessAmount)
                End If

            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)

            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            TextEdit14.Text = ""

            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If

    End Sub
    ''' <summary>
    ''' Applies TextEdit15 as a plain amount rather than a percentage, again keeping the taxable
    ''' value fixed and moving the rate. Example: taxable 900, quantity 4 and 25 typed on the
    ''' 1/Discount column give rate 900 / 4 + 25 = 250 and total discount 100. Typing 100 on Total
    ''' Discount gives the same rate and a unit discount of 25.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If TextEdit15.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit15.Text.ToString, Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' Unlike the other handlers, this zero test compares numbers directly.
                Dim quantity As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)

                If quantity <> 0 Then
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString)

                    ' The rate is the taxable value per unit plus the typed unit discount, and it
                    ' is not rounded in this branch.
                    Dim rate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                    SetRowValue(GridView1, col1rate, rate)


                    ' The total discount is not rounded here, while the Total Discount branch
                    ' below rounds the typed amount.
                    Dim totalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)

                If quantity <> 0 Then

                    ' The typed total is rounded to two places before it is stored, and both the
                    ' rate and the unit discount are derived from the stored value.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)

                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)


                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)

                End If

            End If


            ' The tax and total steps repeat the pattern of the handlers above, clearing
            ' TextEdit15 when a cell fails to convert.
            Try
                Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igstRate <> "0" Then
                    Dim igstAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                    SetRowValue(GridView1, colIGSTAmt_, igstAmount)
                End If

            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                Dim cgstRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If cgstRate <> "0" Then
                    Dim cgstAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                    SetRowValue(GridView1, colCGSTAmt_, cgstAmount)
                End If

            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim sgstRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                If sgstRate <> "0" Then
                    Dim sgstAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                    SetRowValue(GridView1, colSGSTAmt_, sgstAmount)
                End If

            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim cessRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If cessRate <> "0" Then
                    Dim cessAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                    SetRowValue(GridView1, colCESSAmt_, cessAmount)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            TextEdit15.Text = ""

            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' Opens the discount flyout next to the mouse pointer. Each button handler above closes it
    ''' after a numeric entry.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub

End Class
