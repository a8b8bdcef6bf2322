' Lets the user apply a discount to the focused row of the invoice grid from a flyout, then
' recomputes that row's tax amounts and line total. A double-click on RebtnDiscount opens
' FlyoutPanel3 at the cursor. One button reads a percentage from TextEdit14 and works the discount
' back out of the taxable value; the other reads a flat amount from TextEdit15. The grid's focused
' column decides whether the unit discount ("1/Discount") or the total discount ("Total Discount")
' is set, and the other discount column and the unit rate are derived from it. Both buttons then
' recompute IGST, CGST, SGST and CESS amounts from the unchanged taxable value, total the row,
' clear their text box and hide the flyout.
Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Percentage path: the entered percent is treated as already contained in the taxable value,
    ''' so the pre-discount base is taxable / (1 + pct / 100). Blank or non-numeric input only shows
    ''' a message and changes nothing.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        If TextEdit14.Text.ToString().Trim() <> "" AndAlso Double.TryParse(TextEdit14.Text.ToString(), Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                ' Every derived value divides by quantity, so a zero quantity skips the discount
                ' update. The tax and total steps below still run.
                If quantity <> "0" Then
                    Dim discountedValue As Double = 0
                    Dim totalDiscount As Double = 0
                    Dim rate As Double
                    ' Example: taxable 118, 18 percent and quantity 2 give discountedValue 100,
                    ' unit discount 18 / 2 = 9, total discount 18, and rate (118 - 100 + 118) / 2
                    ' = 68.
                    discountedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString()) / 100), 2)
                    ' The unit discount is stored unrounded. The total discount is then rounded
                    ' after multiplying it back by quantity.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))
                    totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                    rate = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim discountedValue As Double = 0
                    Dim unitDiscount As Double = 0
                    Dim rate As Double
                    discountedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString()) / 100), 2)
                    ' This uses the same base as the unit branch, but the total discount is stored
                    ' first, as text, and the unit discount is derived by dividing it by quantity.
                    ' With the earlier numbers this branch also ends at total 18, unit 9 and rate
                    ' 68.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue).ToString())
                    unitDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    ' The rate reads the total discount back from the row, so the total discount
                    ' must be written before this line.
                    rate = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            End If

            ' Each tax amount is taxable × rate / 100, rounded to 2 places. It is written only
            ' when the rate is nonzero, so a zero rate leaves any earlier amount in the cell. A
            ' conversion failure in one block only clears the text box, and the remaining blocks
            ' still run.
            Try
                Dim igstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igstRate <> 0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim cgstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                If cgstRate <> 0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                ' The SGST rate is read straight from the focused row by the field name "SGST"
                ' rather than through GetRowValue.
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
                ' The row total is the taxable value plus all four tax amounts. If any of them
                ' cannot be converted, the total cell keeps its previous value.
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            ' The entry is cleared and the flyout hidden whether or not any block above failed.
            TextEdit14.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' Flat-amount path: the entered number is used directly as the unit or total discount. The
    ''' validation and zero-quantity rules are the same as in the percentage handler.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If TextEdit15.Text.ToString().Trim() <> "" AndAlso Double.TryParse(TextEdit15.Text.ToString(), Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> 0 Then
                    Dim totalDiscount As Double
                    Dim rate As Double
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(TextEdit15.Text.ToString())).ToString())
                    ' Example: taxable 100, quantity 4 and entry 5 give unit discount 5 and rate
                    ' 100 / 4 + 5 = 30, which is not rounded here.
                    rate = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString())).ToString()
                    SetRowValue(GridView1, col1rate, rate)
                    ' The unit discount is read back from the row after it was written, so total
                    ' discount = 4 × 5 = 20 in the example.
                    totalDiscount = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> 0 Then
                    Dim unitDiscount As Double
                    Dim rate As Double
                    ' The entry is rounded to 2 places before it is stored. Example: taxable 100,
                    ' quantity 4 and entry 20 give rate (100 + 20) / 4 = 30 and unit discount 5.
                    SetRowValue(GridView1, colTotalDiscount, (Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2)).ToString())
                    rate = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                    unitDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                End If
            End If
            ' The tax recomputation matches the percentage handler, except that the CGST, SGST and
            ' CESS rates are compared without rounding.
            Try
                Dim igstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igstRate <> "0" Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                Dim cgstRate = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If cgstRate <> "0" Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                Dim sgstRate As Double = Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                If sgstRate <> "0" Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                ' This sums the same five cells as the percentage handler. A failure leaves the
                ' previous total in place.
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            ' The text box is reset before the flyout closes, so it opens empty next time.
            TextEdit15.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' Opens the discount flyout at the mouse position. The two button handlers above apply the
    ''' entry and close it again.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub

End Class
