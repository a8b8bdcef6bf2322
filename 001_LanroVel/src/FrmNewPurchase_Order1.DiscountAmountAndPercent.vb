' Handles the discount flyout on the purchase-order grid. A button in the grid opens FlyoutPanel3
' at the cursor. Two apply buttons then take a discount amount (TextEdit15) or a percentage
' (TextEdit13) and write it into the row's per-unit or total discount column, whichever of the two
' has focus. The amount path keeps the taxable value fixed and works the unit rate back from it,
' while the percentage path keeps the rate fixed and lowers the taxable value. Both then recompute
' the IGST, CGST, SGST and CESS amounts from the taxable value, add them into the row total, clear
' the input box and close the flyout.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports Workstation.ServiceModel.Ua
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' When checked, colType and colhsn_sac are shown and pinned at visible positions 4 and 5, so
    ''' they come back in the same place each time the item is turned on.
    ''' </summary>
    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
            colType.Visible = True
            colhsn_sac.Visible = True
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

    Private Sub RepBtnDiscount_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepBtnDiscount.ButtonClick
        Try
            ' Opens the discount flyout at the mouse position. Any failure is swallowed, so the
            ' grid stays usable.
            FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies a discount amount. The taxable value is treated as already net of the discount, so
    ''' it is left alone and the unit rate is rebuilt from it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        Try
            If Not TextEdit15.Text.ToString.Trim = "" Then

                Dim roundedQty, igstRate As Double
                ' If the focused column is neither discount column, no discount is written and
                ' only the taxes and the row total below are recomputed.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' The quantity is rounded to a whole number first. A quantity that rounds to
                    ' 0, such as 0.4, skips the discount step, which also keeps the later
                    ' divisions by quantity from running.
                    roundedQty = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If Not roundedQty = 0 Then
                        SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString)

                        Dim unitRate As Double
                        ' Example: taxable 900, quantity 4 and a per-unit discount of 25 give a
                        ' rate of 225 + 25 = 250 and a total discount of 100.
                        unitRate = ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                        SetRowValue(GridView1, col1rate, unitRate)
                        Dim discount As Double
                        discount = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                        SetRowValue(GridView1, colTotalDiscount, discount)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                    roundedQty = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If Not roundedQty = 0 Then
                        ' The total is stored rounded to two decimals, and the rate and per-unit
                        ' discount are both derived from that stored value.
                        SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)

                        Dim unitRate As Double
                        ' Example: taxable 900 plus a total discount of 100, over quantity 4,
                        ' gives a rate of 250 and a per-unit discount of 25.
                        unitRate = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, unitRate)
                        Dim discount As Double
                        discount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount)
                    End If

                End If

                ' The taxes read the taxable value as the step above left it, so these blocks must
                ' run after it. Each tax has its own Try: if one fails, the input box is cleared
                ' and the rest still run. A zero rate skips the write and leaves the amount the
                ' column already held.
                Try

                    igstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                    If Not igstRate = "0" Then
                        Dim taxAmount As Double
                        ' Example: taxable 900 at a rate of 18 gives 162.00.
                        taxAmount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                        SetRowValue(GridView1, colIGSTAmt_, taxAmount)
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try

                    Dim cgstRate As Double
                    cgstRate = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                    If Not cgstRate = "0" Then

                        Dim taxAmount As Double
                        taxAmount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                        SetRowValue(GridView1, colCGSTAmt_, taxAmount)
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try

                    Dim sgstRate As Double
                    ' The SGST rate is read by the field name "SGST", while the amount below is
                    ' computed from colSGST.
                    sgstRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                    If Not sgstRate = "0" Then

                        Dim taxAmount As Double
                        taxAmount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                        SetRowValue(GridView1, colSGSTAmt_, taxAmount)
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try

                    Dim cessRate As Double
                    cessRate = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                    If Not cessRate = "0" Then

                        Dim taxAmount As Double
                        taxAmount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                        SetRowValue(GridView1, colCESSAmt_, taxAmount)
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try

                    Dim lineTotal As Double
                    ' Example: taxable 900 with CGST and SGST of 81 each and no IGST or CESS gives
                    ' 1062.
                    lineTotal = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                ' The box is cleared and the flyout closed only when this point is reached. A
                ' parse failure in the discount step jumps to the outer Catch and leaves the
                ' flyout open with the text still in it.
                TextEdit15.Text = ""
                FlyoutPanel3.HideBeakForm(True)

            Else
                MessageBox.Show("Please Enter some value.")

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies a discount percentage. The unit rate is kept and the taxable value is lowered, which
    ''' is the reverse of the amount handler above.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        Try
            If Not TextEdit13.Text.ToString.Trim = "" Then

                Dim roundedQty As Double
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' The same whole-number rounding guard as in the amount handler protects the
                    ' later steps from a quantity that rounds to zero.
                    roundedQty = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If Not roundedQty = "0" Then
                        Dim disc, TaxableAmt As Double
                        disc = 0 : TaxableAmt = 0
                        ' Example: rate 250 at 10% gives a per-unit discount of 25. With quantity
                        ' 4, taxable becomes 1000 - 100 = 900 and the total discount 100.
                        disc = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * (Convert.ToDouble(TextEdit13.Text.ToString)) / 100, 2)
                        SetRowValue(GridView1, col1discount, disc.ToString)
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - (disc) * (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableAmt)
                        Dim discount As Double
                        discount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, discount)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    Dim qty As Integer
                    ' Assigning to an Integer rounds the quantity to a whole number, using
                    ' banker's rounding (2.5 becomes 2), for the zero check only. The amounts
                    ' below read the column's own value.
                    qty = GetRowValue(GridView1, colQuantity)
                    If Not qty = "0" Then
                        Dim disc, TaxableAmt As Double
                        disc = 0 : TaxableAmt = 0
                        ' The percentage is taken of the line amount (rate times quantity). Example:
                        ' rate 250, qty 4 at 10% gives a total of 100, taxable 900 and a per-unit
                        ' discount of 25.
                        disc = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * (Convert.ToDouble(TextEdit13.Text.ToString)) / 100, 2)

                        SetRowValue(GridView1, colTotalDiscount, disc.ToString)
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - disc, 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableAmt)

                        Dim discount As Double

                        ' The per-unit figure is derived from the rounded total, so it times the
                        ' quantity can differ by a cent. For example, a total of 100 over quantity
                        ' 3 gives 33.33.
                        discount = Math.Round(disc / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1discount, discount)
                    End If

                End If
                ' The same tax recomputation as in the amount handler, now based on the taxable
                ' value just lowered. The blocks must run in this order so the row total sees the
                ' fresh amounts.
                Try

                    Dim igstRate As Double
                    igstRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                    If Not igstRate = 0 Then
                        Dim taxAmount As Double
                        taxAmount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                        SetRowValue(GridView1, colIGSTAmt_, taxAmount)
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try

                    Dim cgstRate As Double
                    cgstRate = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                    If Not cgstRate = 0 Then

                        Dim taxAmount As Double
                        taxAmount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                        SetRowValue(GridView1, colCGSTAmt_, taxAmount)
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try

                    Dim sgstRate As Double
                    sgstRate = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                    If Not sgstRate = 0 Then

                        Dim taxAmount As Double
                        taxAmount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                        SetRowValue(GridView1, colSGSTAmt_, taxAmount)
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try

                    Dim cessRate As Double
                    cessRate = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                    If Not cessRate = 0 Then

                        Dim taxAmount As Double
                        taxAmount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                        SetRowValue(GridView1, colCESSAmt_, taxAmount)
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try

                    Dim lineTotal As Double
                    lineTotal = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                ' The box is cleared and the flyout closed only after every step has run, so a
                ' failed parse leaves both in place for correction.
                TextEdit13.Text = ""
                FlyoutPanel3.HideBeakForm(True)

            Else
                MessageBox.Show("Please Enter some value.")

            End If
        Catch ex As Exception
            ' Any failure that reaches here, most often non-numeric text in either discount
            ' branch, shows a generic message instead of the exception text.
            MessageBox.Show("Please Enter a valid value.")
        End Try
    End Sub
End Class
