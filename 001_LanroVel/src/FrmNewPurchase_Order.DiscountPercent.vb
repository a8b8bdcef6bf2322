' Two flyout buttons apply a percentage typed by the user to the current purchase-order line in
' GridView1, and a third grid button opens another flyout. The focused column, "1/Discount" or
' "Total Discount", decides which discount column is worked out first and which values are derived
' from it. Both percentage handlers then recompute the IGST, CGST, SGST and CESS amounts from the
' taxable value and add them into the line total. After that they clear the text box and hide
' FlyoutPanel3. The discount, taxable and tax columns are shared row state, so the discount step
' must write its values before the tax steps read them back.
Imports DevExpress.XtraBars

Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies the percentage forward: the discount is a share of the current unit rate, and the
    ''' taxable value is lowered to match while the rate stays as it is.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        Try
            ' Blank input shows a message and leaves the flyout open. Non-numeric input throws in
            ' Convert and the outer Catch asks for a valid value, so the row is left as it was and
            ' the flyout stays open.
            If TextEdit13.Text.ToString.Trim <> "" Then
                ' If any other column is focused, the discount step is skipped, but the tax
                ' recomputation still runs and the flyout still closes.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' The quantity is rounded to a whole number only for this zero test. A zero
                    ' quantity leaves the discount columns untouched, and later steps read the
                    ' column again.
                    Dim qty As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If qty <> 0 Then
                        Dim discount As Double = 0.0, lineTotal As Double = 0.0

                        ' Example: rate 250 and 10% give 25.00 per unit. With qty 4 the taxable
                        ' value becomes 1000 - 100 = 900.00.
                        discount = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString())) / CDbl(100)), 2)
                        SetRowValue(GridView1, col1discount, discount.ToString())
                        Dim TaxableAmt As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (discount * Convert.ToDouble(GetRowValue(GridView1, colQuantity)))), 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableAmt)

                        ' The total is built from the per-unit value just written back, so it uses
                        ' the rounded figure. Rate 10 at 3.33% and qty 3 give 0.33 per unit and a
                        ' total of 0.99.
                        Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    ' A zero quantity skips this branch, which also keeps the per-unit division
                    ' below from dividing by zero.
                    Dim qty As Integer = GetRowValue(GridView1, colQuantity)
                    If qty <> 0 Then
                        Dim totalDiscount As Double = 0.0, lineTotal As Double = 0.0
                        ' The percentage is taken of the line amount (rate times quantity). Example:
                        ' rate 250, 10% and qty 4 give a total discount of 100.00, a taxable value
                        ' of 900.00 and 25.00 per unit.
                        totalDiscount = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString()) / (100))), 2)
                        SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString())

                        Dim TaxableAmt As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - totalDiscount), 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableAmt)

                        ' The per-unit value is derived from the rounded total, so it may not
                        ' multiply back exactly. A total of 100.00 over qty 3 gives 33.33, and
                        ' 33.33 times 3 is 99.99.
                        Dim discount As Double = Math.Round(((totalDiscount) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1discount, discount)

                    End If
                End If

                ' Each tax sits in its own Try, so a failing rate cell does not stop the others or
                ' the line total. A failure only clears the text box. A zero rate leaves that
                ' amount column as it was, and the old amount still goes into the total. Example:
                ' taxable 900.00 at 9% gives 81.00.
                Try
                    Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                    If igstRate <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / CDbl(100)), 2))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                Try
                    Dim cgstRate As Double
                    cgstRate = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                    If cgstRate <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / CDbl(100)), 2))

                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                Try
                    Dim sgstRate As Double
                    ' The SGST rate for the zero test is read by field name "SGST" on the focused
                    ' row, while the amount uses colSGST.
                    sgstRate = CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))
                    If sgstRate <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / CDbl(100)), 2))

                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    Dim cessRate As Double
                    cessRate = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                    If cessRate <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / CDbl(100)), 2))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                Try
                    ' Taxable value plus the four tax amounts. Example: 900.00 + 81.00 + 81.00 + 0
                    ' + 0 = 1062.00. If any read fails, the line total keeps its old value.
                    Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                ' The text box is cleared and the flyout hidden only on this path.
                TextEdit13.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            MessageBox.Show("Please Enter a valid value.")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the percentage in reverse: it treats the percentage as already contained in the
    ''' current taxable value and keeps that value fixed. It then solves for a discount and unit
    ''' rate that reproduce it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        Try
            If TextEdit14.Text.ToString.Trim <> "" Then
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' A zero quantity skips the branch and so avoids dividing by zero below.
                    Dim qty As Integer = GetRowValue(GridView1, colQuantity)
                    If qty <> 0 Then

                        Dim TaxableAmt As Double = 0.0, lineTotal As Double = 0.0
                        ' Example: taxable 1100 at 10% gives 1100 / 1.10 = 1000.00. The difference
                        ' of 100 is 10% of that base.
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / ((1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100))), 2)
                        ' The per-unit discount is stored unrounded, here 100 / 4 = 25.
                        SetRowValue(GridView1, col1discount, ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))))
                        Dim discount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, discount)

                        ' The rate is chosen so that rate times qty minus the total discount gives
                        ' back the taxable value. (100 + 1100) / 4 = 300.00, and 300 × 4 - 100 =
                        ' 1100.
                        Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, unitRate)

                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    Dim qty As Integer = GetRowValue(GridView1, colQuantity)
                    If qty <> 0 Then

                        Dim TaxableAmt As Double = 0.0, lineTotal As Double = 0.0
                        Dim discount As Double

                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / ((1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100))), 2)
                        ' The total discount is written unrounded, as a string, and then read back
                        ' for the per-unit and rate steps.
                        SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt).ToString())

                        discount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount)

                        ' This gives the same rate as the other branch, computed from the stored
                        ' total: (1100 + 100) / 4 = 300.00.
                        Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, unitRate)

                    End If
                End If

                ' Neither branch above writes the taxable value, so these amounts use the same
                ' base as before and change only if a rate column did.
                Try
                    Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                    If igstRate <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / CDbl(100)), 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim cgstRate As Double
                    cgstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                    If cgstRate <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / CDbl(100)), 2))

                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim sgstRate As Double
                    sgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If sgstRate <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / CDbl(100)), 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try

                Try
                    Dim cessRate As Double
                    cessRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                    If cessRate <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / CDbl(100)), 2))

                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    Dim lineTotal As Double
                    lineTotal = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                ' Blank input shows a message and keeps the flyout open. Any other failure is
                ' swallowed by the empty outer Catch with no message, leaving the flyout open.
                TextEdit14.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens FlyoutPanel1 at the mouse position. Any exception from showing it is discarded.
    ''' </summary>
    Private Sub RepbtnTotalAmt_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepbtnTotalAmt.ButtonClick
        Try
            FlyoutPanel1.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)

        Catch ex As Exception

        End Try
    End Sub


End Class
