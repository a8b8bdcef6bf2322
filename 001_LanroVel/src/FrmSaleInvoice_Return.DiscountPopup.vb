Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies TextEdit13 as a percentage discount to the focused row. The focused column picks
    ''' which discount cell is taken as entered: the unit discount or the total discount.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        If TextEdit13.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit13.Text.ToString, Nothing) Then
            ' With any other column focused, no discount cell is rewritten, but the tax amounts
            ' and line total below are still recalculated.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' Quantity is rounded to a whole number only for this guard. A quantity of 0.4
                ' rounds to 0 and leaves the row untouched.
                Dim Str As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)

                If Str <> "0" Then
                    Dim discountR As Double = 0
                    Dim i As Double = 0

                    ' The unit discount is the percentage of the unit rate. For example, rate 200
                    ' at 10% gives 20.00.
                    discountR = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100), 2)
                    SetRowValue(GridView1, col1discount, discountR.ToString)

                    ' Taxable value is quantity times rate, less quantity times unit discount. For
                    ' example, 3 × 200 − 20 × 3 = 540.00.
                    Dim txrate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - discountR * Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, colTaxableValues, txrate)
                    ' This reads the unit discount back from the grid, so it must come after the
                    ' write above it. For example, 3 × 20 = 60.00.
                    Dim TotalDis As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, TotalDis)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                ' Implicit Integer conversion rounds to the nearest whole number. A quantity of
                ' 0.4 becomes 0 and is skipped, so the division below never sees a zero quantity.
                Dim Str As Integer = GetRowValue(GridView1, colQuantity)

                If Str <> "0" Then
                    Dim discountR As Double = 0
                    Dim i As Double = 0

                    discountR = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, discountR.ToString)
                    ' Here the discount is taken off the line value once, not per unit.
                    Dim txrate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - discountR, 2)
                    SetRowValue(GridView1, colTaxableValues, txrate)

                    ' The unit discount is derived back from the total by dividing by quantity and
                    ' rounding to 2 places.
                    Dim str16 As Double = Math.Round(discountR / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, str16)

                End If
            End If

            ' Tax amounts read the taxable value back from the grid, so they must run after the
            ' discount branch. Each tax has its own Try, so one unreadable cell does not stop the
            ' others.
            Try
                Dim qagst As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                ' A zero rate skips the write, and the amount cell keeps whatever value it already
                ' held. The line total below adds that value.
                If qagst <> 0.0 Then
                    Dim str5 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                    SetRowValue(GridView1, colIGSTAmt_, str5)
                End If

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                Dim qacgst As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If qacgst <> 0.0 Then
                    Dim str6 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                    SetRowValue(GridView1, colCGSTAmt_, str6)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                ' SGST is read by field name rather than through colSGST. An empty cell fails the
                ' Double conversion and lands in the Catch.
                Dim qasgst As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                If qasgst <> 0.0 Then
                    Dim str7 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                    SetRowValue(GridView1, colSGSTAmt_, str7)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                Dim qacess As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If qacess <> 0.0 Then
                    Dim str8 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                    SetRowValue(GridView1, colCESSAmt_, str8)
                End If

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                ' The line total is taxable value plus all four tax amounts. For example, 540 +
                ' 48.60 CGST + 48.60 SGST = 637.20.
                Dim tot As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, tot)

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            ' The input is cleared and the flyout closed even when a tax step above failed.
            TextEdit13.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
    ''' <summary>
    ''' Applies TextEdit14 as a tax-inclusive percentage. The current taxable value is treated as
    ''' the gross, and the amount net of that percentage is split out.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        If TextEdit14.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit14.Text.ToString, Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim str As Integer = GetRowValue(GridView1, colQuantity)

                If str <> "0" Then
                    Dim discountR As Double = 0
                    Dim i As Double = 0

                    ' For example, taxable 1180 at 18% gives 1180 / 1.18 = 1000.00.
                    discountR = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                    ' The unit discount is written without rounding. For example, (1180 − 1000) /
                    ' 3 = 60.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountR) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))

                    Dim str15 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, str15)

                    ' For example, (1180 − 1000 + 1180) / 3 = 453.33.
                    Dim str16 As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountR + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, str16)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                Dim Str As Integer = GetRowValue(GridView1, colQuantity)

                If Str <> "0" Then
                    Dim discountR As Double = 0
                    Dim i As Double = 0

                    ' This is the same net amount as in the unit-discount branch.
                    discountR = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                    ' The total discount is the gross minus the net. For example, 1180 − 1000 =
                    ' 180.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - discountR).ToString)
                    Dim str13 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, str13)
                    ' The rate is rebuilt from taxable value plus total discount. For example,
                    ' (1180 + 180) / 3 = 453.33.
                    Dim str14 As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, str14)

                End If
            End If


            ' This method never rewrites the taxable value, so these amounts are computed on the
            ' taxable value as it stood before the click.
            Try
                Dim qagst As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If qagst <> 0.0 Then
                    Dim str9 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                    SetRowValue(GridView1, colIGSTAmt_, str9)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                Dim qacgst As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                If qacgst <> 0.0 Then
                    Dim str10 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                    SetRowValue(GridView1, colCGSTAmt_, str10)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim qasgst As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If qasgst <> 0.0 Then
                    Dim str11 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                    SetRowValue(GridView1, colSGSTAmt_, str11)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim qacess As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                If qacess <> 0.0 Then
                    Dim str12 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                    SetRowValue(GridView1, colCESSAmt_, str12)
                End If

            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                Dim tot As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, tot)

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
    ''' Applies TextEdit15 as a flat amount. The taxable value is kept, and the unit rate is rebuilt
    ''' so that rate minus unit discount returns the same taxable value per unit.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If TextEdit15.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit15.Text.ToString, Nothing) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                Dim Str As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)

                If Str <> 0 Then
                    ' The entered amount becomes the unit discount as typed, with no rounding.
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString)

                    ' For example, taxable 540, quantity 3 and a flat 20 give 540 / 3 + 20 = 200.
                    ' The result is not rounded.
                    Dim str16 As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                    SetRowValue(GridView1, col1rate, str16)


                    ' The total discount is not rounded here, unlike the percentage paths. For
                    ' example, 3 × 20 = 60.
                    Dim TotalDis As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, TotalDis)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                Dim str As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)

                If str <> 0 Then

                    ' The entered total is rounded to 2 places before it is used below.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)

                    ' For example, (540 + 60) / 3 = 200.00.
                    Dim str16 As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, str16)


                    Dim TotalDis As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, TotalDis)

                End If

            End If


            Try
                Dim qagst As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                If qagst <> "0" Then
                    Dim str17 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                    SetRowValue(GridView1, colIGSTAmt_, str17)
                End If

            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                Dim qacgst As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                If qacgst <> "0" Then
                    Dim str18 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                    SetRowValue(GridView1, colCGSTAmt_, str18)
                End If

            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim qasgst As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                If qasgst <> "0" Then
                    Dim str19 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                    SetRowValue(GridView1, colSGSTAmt_, str19)
                End If

            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim qacess As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                If qacess <> "0" Then
                    Dim str20 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                    SetRowValue(GridView1, colCESSAmt_, str20)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                Dim tot As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, tot)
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
    ''' The flyout opens at the cursor. The three apply buttons act on whichever row and column the
    ''' grid has focused when they are clicked, not when the flyout opened.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub

End Class
