' Applies a discount typed into a flyout to a row of GridView1, then rebuilds that row's tax
' amounts and line total. Three button handlers take the value in different ways: as a percentage
' of the unit rate, as a percentage already contained in the taxable value, or as a fixed amount.
' The focused column, "1/Discount" or "Total Discount", decides whether the value is per unit or
' for the whole line. Each handler writes cells through SetRowValue and reads them back through
' GetRowValue, so every later step sees the values written just before it. Each handler ends by
' clearing its input box.
Imports System.Data.SqlClient
Imports LanroVel.GlobalModule
Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region "FlyOut Panel Functions"

    ''' <summary>
    ''' Treats TextEdit13 as a percentage of the unit rate. Taxable value, per-unit discount and
    ''' total discount are all rebuilt from rate and quantity, so any taxable value already in the
    ''' row is replaced.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click


        If TextEdit13.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit13.Text.ToString, Nothing) Then

            ' Any other focused column skips the discount step entirely, but the tax amounts and
            ' line total below are still recalculated from the current taxable value.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' A zero quantity skips the discount step, which keeps the later divisions by
                ' quantity off zero. The "0" string is converted to a number for the comparison.
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> "0" Then
                    Dim taxableValue As Double = 0
                    Dim unitDiscount As Double = 0
                    ' Per-unit discount is rate × percent / 100, rounded to two places. It must be
                    ' written before the total-discount line, which reads it back from the grid.
                    unitDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, col1discount, unitDiscount.ToString)

                    ' Taxable value is quantity × rate minus per-unit discount × quantity. Rate
                    ' 200, quantity 3 and 10% give a per-unit discount of 20 and taxable 600 − 60
                    ' = 540.
                    taxableValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - (unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity)))), 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)


                    ' Uses the rounded per-unit discount just stored, so the total is quantity
                    ' times that figure. In the example it is 3 × 20 = 60.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double = CType(GetRowValue(GridView1, colQuantity), Double)
                If quantity <> "0" Then
                    Dim totalDiscount As Double = 0
                    Dim taxableValue As Double = 0
                    ' The percentage is taken of rate × quantity and written as the total discount.
                    ' Taxable becomes rate × quantity minus it, and the per-unit discount is that
                    ' total over quantity. Rate 200, quantity 3 and 10% give 60, taxable 540 and
                    ' per-unit 20.
                    totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString)

                    taxableValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - totalDiscount, 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)

                    Dim unitDiscount As Double = Math.Round(totalDiscount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                End If
            End If

            ' The tax blocks read colTaxableValues after the discount step has written it, so they
            ' must stay below that step.
            Try

                Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                ' For a Double, Nothing is zero, so a zero IGST rate skips the write and leaves
                ' the existing IGST amount cell as it is. A rate cell that cannot be converted
                ' throws. The catch clears the input box, and the next block still runs.
                If igstRate = Nothing Then
                Else
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try

                Dim cgstRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If cgstRate = Nothing Then
                Else
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try

                ' The SGST rate is read directly by field name "SGST" on the focused row handle,
                ' while the amount is computed from colSGST.
                Dim sgstRate As Double = CType(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), Double)
                If sgstRate = Nothing Then
                Else
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                Dim cessRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If cessRate = Nothing Then
                Else
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                ' The line total is the taxable value plus the four tax amounts, rounded to two
                ' places. If any one of these cells fails to convert, the total is not written at
                ' all.
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            ' Cleared after every attempt, whether or not any of the blocks above failed.
            TextEdit13.Text = ""

        Else
            MessageBox.Show("Please Enter some value.")
        End If

    End Sub

    ''' <summary>
    ''' Treats TextEdit14 as a percentage already included in the taxable value. The taxable value
    ''' is kept as it is, and the discount and unit rate are worked backwards from it so that rate ×
    ''' quantity − total discount equals the taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click

        If TextEdit14.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit14.Text.ToString, Nothing) Then

            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim quantity As Double = CType(GetRowValue(GridView1, colQuantity), Double)
                If quantity <> "0" Then
                    Dim discountedValue As Double = 0
                    Dim totalDiscount As Double = 0


                    ' The taxable value is divided by 1 + percent/100 to strip out the included
                    ' percentage. Taxable 540 at 8% gives 500, leaving a difference of 40.
                    discountedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    ' The per-unit discount is the difference over quantity and is stored
                    ' unrounded. With quantity 4 it is 10.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))

                    totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * (Convert.ToDouble(GetRowValue(GridView1, col1discount))), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    ' Rate is the difference plus the taxable value, over quantity. In the example
                    ' this is (40 + 540) / 4 = 145, and 145 × 4 − 40 gives back 540.
                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double = CType(GetRowValue(GridView1, colQuantity), Double)
                If quantity <> "0" Then
                    Dim discountedValue As Double = 0
                    Dim unitDiscount As Double = 0
                    discountedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    ' The whole difference becomes the total discount and is stored as a string.
                    ' The next lines read it back from the grid.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountedValue).ToString)

                    unitDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)


                    ' Gives the same rate as the per-unit branch: taxable plus total discount,
                    ' over quantity.
                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            End If

            ' Same tax and total pattern as the percentage-of-rate handler, working from the
            ' unchanged taxable value. Any conversion failure clears TextEdit14 instead.
            Try

                Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If igstRate = Nothing Then
                Else
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try

                Dim cgstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                If cgstRate = Nothing Then
                Else
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try

                Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If sgstRate = Nothing Then
                Else
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim cessRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                If cessRate = Nothing Then
                Else
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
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

        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' Treats TextEdit15 as a fixed amount. As with the included-percentage handler, the taxable
    ''' value stays fixed, and the rate and the other discount column are derived from it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click


        If TextEdit15.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit15.Text.ToString, Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> 0 Then
                    ' The typed amount becomes the per-unit discount exactly as entered, without
                    ' rounding.
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString)

                    ' Rate is taxable over quantity plus the per-unit discount. Taxable 540,
                    ' quantity 3 and 20 give 180 + 20 = 200. The value passes through a string
                    ' before landing in the Double.
                    Dim rate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString

                    SetRowValue(GridView1, col1rate, rate)

                    ' The total discount here is not rounded. In the example it is 3 × 20 = 60.
                    Dim totalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)


                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim quantity As Double = GetRowValue(GridView1, colQuantity)
                If quantity <> 0 Then
                    ' The typed amount is rounded to two places and stored as the total discount.
                    ' Rate and per-unit discount are then read back from it: 60 with taxable 540
                    ' and quantity 3 gives rate 200 and per-unit 20.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)

                    Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)

                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)

                End If
            End If

            Try
                Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                ' The "0" string is compared as a number, so a zero rate is skipped, just as the
                ' Nothing checks do in the other two handlers.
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
                Dim sgstRate As Double = Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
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
                Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, lineTotal)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            TextEdit15.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub


    ''' <summary>
    ''' Double-clicking RebtnDiscount shows FlyoutPanel3 as a beak form at the current mouse pointer
    ''' position.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub

#End Region

End Class
