' Two button handlers back-calculate the focused quotation grid row from a tax-inclusive total
' that the user types in. Both divide the entered amount by one plus the summed CESS, IGST, SGST
' and CGST percentages to get the taxable value and write it. They then derive each tax amount
' from the stored "Taxable Values" cell, and finally overwrite "Total Amt_" with the sum of the
' taxable value and the tax amounts. The first handler keeps the row's quantity and per-unit
' discount and solves for the unit rate. The second takes a new quantity, keeps the unit rate and
' solves for the per-unit discount. Later steps read back cells written by earlier ones, so the
' order of the SetRowValue calls matters.
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Works on the focused row of GridView1 and the total in TextEdit7. Example: a total of 118
    ''' with CGST 9 and SGST 9 (others 0) gives a taxable value of 118/1.18 = 100. With quantity 5
    ''' and per-unit discount 2, the rate is (2*5+100)/5 = 22 and the total discount is 10. The CGST
    ''' and SGST amounts are 9 each, and the final total is 100+9+9 = 118.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        If TextEdit7.Text.ToString.Trim <> "" Then
            Dim enteredTotal As Double
            ' TryParse rejects non-numeric text before any cell is changed; the parsed value is
            ' not used, because the text is converted again below.
            If Not Double.TryParse(TextEdit7.Text.ToString(), enteredTotal) Then
                MessageBox.Show("Please Enter some value.")
                Exit Sub
            End If
            Dim view As GridView = CType(GridControl1.FocusedView, GridView)
            Dim row As DataRowView = CType(view.GetRow(view.FocusedRowHandle), DataRowView)
            ' A zero quantity stops the handler before anything is written, since quantity is the
            ' divisor in the rate below.
            Dim Quantity As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
            If Quantity = "0" Then
                Exit Sub
            End If
            Dim rowHandle = GridView1.GetRowHandle(GridView1.DataRowCount)
            ' This first write of the entered total is replaced by the recomputed sum at the end,
            ' unless that final step throws.
            SetRowValue(Me.GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))

            Dim taxable As Double = 0
            Dim rate As Double = 0
            'total  = amount/(1+TaxPercent/100)
            taxable = Convert.ToDouble(TextEdit7.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
            ' The rate is the taxable value per unit with the per-unit discount added back. It
            ' uses the unrounded taxable, while the stored taxable value is rounded to two places.
            rate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + taxable) / (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))), 2)
            ' ToString("F") formats to two decimals, so the cell holds the rounded taxable value
            ' that every tax amount below is computed from.
            SetRowValue(Me.GridView1, colTaxableValues, taxable.ToString("F"))
            SetRowValue(Me.GridView1, col1rate, rate.ToString())
            ' The total discount is quantity times the per-unit discount, rounded to two places,
            ' e.g. 5 * 2 = 10.
            Dim discount As Double = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount"))), 2)
            SetRowValue(Me.GridView1, colTotalDiscount, discount)
            Try
                ' Comparing a Double with Nothing compares it with zero, so the IGST amount is
                ' written only for a nonzero rate and is otherwise left as it was. A conversion
                ' error clears the input, and the next tax still runs.
                Dim igstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                If igstRate <> Nothing Then
                    ' Reads "Taxable Values" from the row rather than using taxable, so this step
                    ' depends on the value written above.
                    SetRowValue(Me.GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100), 2))
                End If
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try

            Try
                ' Same pattern as IGST: each tax has its own Try, so a bad cell for one tax does
                ' not stop the others.
                Dim cgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                If cgstRate <> Nothing Then
                    SetRowValue(Me.GridView1, colCGSTAmt_, Math.Round(((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100), 2))
                End If
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try

            Try
                Dim sgstRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If sgstRate <> Nothing Then
                    SetRowValue(Me.GridView1, colSGSTAmt_, Math.Round(((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100), 2))
                End If
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try
            Try
                Dim cessRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                If cessRate <> Nothing Then
                    SetRowValue(Me.GridView1, colCESSAmt_, Math.Round(((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100), 2))
                End If
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try
            Try
                ' The total is rebuilt from rounded cells, so it can differ from the typed amount.
                ' For example, 100 at 9% CGST and 9% SGST gives a taxable value of 84.75 and two
                ' amounts of 7.63 each, which sums to 100.01. If any cell fails to convert, the
                ' catch leaves the earlier total in place.
                Dim total As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                SetRowValue(Me.GridView1, colTotalAmt_, total)
            Catch ex As Exception
                TextEdit7.Text = ""
            End Try
            ' Commits the edited values of the focused row before the input box is cleared.
            GridView1.UpdateCurrentRow()
            TextEdit7.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' TextEdit8 holds the tax-inclusive total and TextEdit9 the quantity; the row's unit rate
    ''' "1/Rate" is kept and the per-unit discount is solved for. Example: quantity 5, rate 22 and
    ''' total 118 at 18% tax give a list value of 110, a taxable value of 100, a per-unit discount
    ''' of (110-100)/5 = 2 and a total discount of 10.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        ' The final AndAlso runs the numeric conversion of the quantity only after the four text
        ' checks pass. If that conversion throws on non-numeric text, the outer catch handles it.
        Try
            ' The exact text "0" and a zero quantity are rejected. Quantity is later a divisor.
            If TextEdit8.Text.Trim() <> "" And TextEdit9.Text.Trim() <> "" And TextEdit8.Text.Trim() <> "0" And TextEdit9.Text.Trim() <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim()) <> 0 Then

                Dim enteredTotal As Double
                ' Only TextEdit8 goes through TryParse; the quantity has already been converted in
                ' the condition above.
                If Not Double.TryParse(TextEdit8.Text.ToString(), enteredTotal) Then
                    MessageBox.Show("Please Enter some value or Zero not allow.")
                    Exit Sub
                End If
                ' The list value is the typed quantity times the row's unit rate, e.g. 5 * 22 =
                ' 110, computed before the quantity cell is overwritten.
                Dim listValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                SetRowValue(Me.GridView1, colQuantity, TextEdit9.Text.ToString())
                SetRowValue(Me.GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                Dim TaxableValues As Double = 0
                Dim rate As Double = 0

                ' Unlike the other handler, the taxable value is rounded to two places before use,
                ' so the discount below is based on the two-decimal figure.
                TaxableValues = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)

                SetRowValue(Me.GridView1, colTaxableValues, TaxableValues.ToString("F"))
                ' The per-unit discount is the gap between list value and taxable value spread
                ' over the quantity; a taxable value above the list value gives a negative
                ' discount.
                SetRowValue(Me.GridView1, col1discount, Math.Round((listValue - TaxableValues) / Convert.ToDouble(TextEdit9.Text.ToString()), 2))
                ' Reads Quantity and 1/Discount back from the row, so it depends on the writes
                ' made just above.
                Dim Total_Discount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(Me.GridView1, colTotalDiscount, Total_Discount)

                Dim igstRate As Double
                Try
                    ' The four tax blocks mirror the other handler. A nonzero rate writes its
                    ' amount from the stored taxable value, and a failure clears both inputs but
                    ' lets the remaining steps run.
                    igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    If igstRate <> Nothing Then
                        SetRowValue(Me.GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim cgstRate As Double
                Try
                    cgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                    If cgstRate <> Nothing Then
                        SetRowValue(Me.GridView1, colCGSTAmt_, Math.Round(((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim sgstRate As Double
                Try
                    sgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If sgstRate <> Nothing Then
                        SetRowValue(Me.GridView1, colSGSTAmt_, Math.Round(((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Dim cessRate As Double
                Try
                    cessRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                    If cessRate <> Nothing Then
                        SetRowValue(Me.GridView1, colCESSAmt_, Math.Round(((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    ' The final total replaces the typed one with the sum of the rounded parts, so
                    ' small rounding differences from the entered amount can appear.
                    Dim total As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(Me.GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                ' Commits the row edits, then clears both inputs for the next entry.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
                Exit Sub
            End If

        Catch ex As Exception
            ' Any error not caught by the inner blocks, such as a non-numeric quantity, clears
            ' both inputs and shows the exception message.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
