' Recomputes the focused row of GridView1 from values typed into text boxes, and keeps the rate,
' discount and bill-amount boxes consistent with each other. Both button handlers follow the same
' path: they write the total and quantity, then find the taxable value by dividing the gross
' amount by one plus the summed CESS, IGST, SGST and CGST percentages. They then derive a
' discount, fill each nonzero tax amount and add everything back into the total. Later steps read
' back cells written by earlier ones through GetRowCellValue, so the order of the SetRowValue
' calls matters.
Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Takes a gross amount from TextEdit8 and a quantity from TextEdit9, and spreads them over the
    ''' focused row's amount, discount and tax cells.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' Blank text, the exact text "0", or a quantity whose value is zero is refused here.
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then
                Dim listValue As Double
                ' List value is quantity times the per-unit "1/Rate" cell, rounded to two places;
                ' e.g. 3 × 400 gives 1200.00.
                listValue = Math.Round((Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate"))), 2)
                ' The total is first set to the typed gross amount. The re-summed value written
                ' near the end overwrites it.
                SetRowValue(Me.GridView1, Me.colTotalAmt_, Math.Round((Convert.ToDouble(TextEdit8.Text.ToString())), 2))
                SetRowValue(Me.GridView1, Me.colQuantity, TextEdit9.Text.ToString())
                'Taxable Values
                Dim TaxableValues, Disc As Double
                TaxableValues = 0
                Disc = 0
                ' Removes tax from the gross amount. E.g. 1180 with CGST 9, SGST 9, IGST 0 and
                ' CESS 0 gives 1180 / (1 + 18/100) = 1000.00.
                TaxableValues = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)
                SetRowValue(Me.GridView1, Me.colTaxableValues, Convert.ToDouble(TaxableValues).ToString("F"))
                'Discount
                SetRowValue(Me.GridView1, Me.col1discount, Math.Round((listValue - TaxableValues) / Convert.ToDouble(TextEdit9.Text.ToString), 2))
                ' The per-unit discount written just above is (listValue − taxable) / quantity,
                ' e.g. (1200 − 1000) / 3 = 66.67. Multiplying the rounded cells back gives 3 ×
                ' 66.67 = 200.01, so the total discount can differ from listValue − taxable by
                ' rounding.
                Dim TotlDis As Double
                TotlDis = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(Me.GridView1, Me.colTotalDiscount, TotlDis)
                ' Each tax amount is written only when its rate is nonzero. A failure inside one
                ' of these blocks clears the input boxes, but the remaining blocks still run
                ' because the typed text was already used.
                Try
                    Dim TaxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    If TaxRate <> 0 Then
                        ' E.g. taxable 1000 at IGST 18 gives 1000 × 18 / 100 = 180.00.
                        SetRowValue(Me.GridView1, Me.colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim TaxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                    If TaxRate <> 0 Then
                        ' E.g. taxable 1000 at CGST 9 gives 90.00; SGST below works the same way.
                        SetRowValue(Me.GridView1, Me.colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim TaxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If TaxRate <> 0 Then
                        SetRowValue(Me.GridView1, Me.colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim TaxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                    If TaxRate <> 0 Then
                        ' A zero CESS rate skips this write, so the CESS amount cell keeps
                        ' whatever it held before.
                        SetRowValue(Me.GridView1, Me.colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim TotlAmt As Double
                    ' The new total is the taxable value plus the four tax amount cells; e.g. 1000
                    ' + 90 + 90 + 0 + 0 = 1180.00. A tax with a zero rate adds whatever its amount
                    ' cell already held.
                    TotlAmt = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(Me.GridView1, Me.colTotalAmt_, TotlAmt)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                ' Commits the edits to the focused row before the boxes are cleared.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                Exit Sub
            End If
            MessageBox.Show("Please Enter some value or Zero not allow.")
        Catch ex As Exception
            ' An error outside the inner blocks is shown, clears the boxes and may leave the row
            ' partly updated.
            MessageBox.Show(ex.Message)
            TextEdit8.Text = ""
            TextEdit9.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Treats txtBillAmt as the gross amount for a single unit. The quantity is forced to 1 and the
    ''' per-unit rate comes from txtRate.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                Dim Qty As Double
                Qty = GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Quantity")
                ' The recalculation runs only when the row's existing quantity is nonzero.
                ' Otherwise the boxes are just cleared below.
                If Qty <> "0" Then
                    SetRowValue(Me.GridView1, Me.colTotalAmt_, Math.Round((Convert.ToDouble(txtBillAmt.Text.ToString())), 2))
                    SetRowValue(Me.GridView1, Me.colQuantity, "1")
                    'Taxable Values
                    Dim TaxableValues, Disc As Double
                    TaxableValues = 0
                    Disc = 0
                    ' Unlike the first handler, the taxable value is not rounded here. Only the
                    ' "F" formatting cuts it to two decimals: bill 1100 with 18% total tax gives
                    ' 1100 / 1.18 = 932.2033…, stored as "932.20".
                    TaxableValues = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    SetRowValue(Me.GridView1, Me.colTaxableValues, Convert.ToDouble(TaxableValues).ToString("F"))
                    'Discount
                    SetRowValue(Me.GridView1, Me.col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))
                    Dim Dis As Double
                    ' The discount is the "1/Rate" cell, just set from txtRate, minus the stored
                    ' taxable value; e.g. 1200 − 932.20 = 267.80. Because the quantity is 1, the
                    ' same value fills both the per-unit and the total discount.
                    Dis = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(Me.GridView1, Me.col1discount, Dis)
                    SetRowValue(Me.GridView1, Me.colTotalDiscount, Dis)
                    Try
                        ' Only this IGST block rounds the rate before the zero test. The CGST,
                        ' SGST and CESS blocks below compare the raw cell value.
                        Dim TaxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        If TaxRate <> 0 Then
                            SetRowValue(Me.GridView1, Me.colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        Dim TaxRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")
                        If TaxRate <> 0 Then
                            SetRowValue(Me.GridView1, Me.colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        Dim TaxRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                        If TaxRate <> 0 Then
                            SetRowValue(Me.GridView1, Me.colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        Dim TaxRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")
                        If TaxRate <> 0 Then
                            SetRowValue(Me.GridView1, Me.colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        Dim TotlAmt As Double
                        ' Re-sums the taxable value and the four tax amount cells, as in the first
                        ' handler; e.g. 932.20 + 83.90 + 83.90 = 1100.00.
                        TotlAmt = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(Me.GridView1, Me.colTotalAmt_, TotlAmt)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Commits the focused row's edits so the recalculated cells are kept.
                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                End If
                ' Reached on both outcomes of the quantity check, so the boxes are cleared even
                ' when no recalculation ran.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                Exit Sub
            End If
            ' Reached only when the bill amount or the rate is blank. Errors elsewhere in this
            ' method are shown by the Catch below, which also clears the boxes.
            MessageBox.Show("Please Enter some value.")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            txtBillAmt.Text = ""
            txtRate.Text = ""
            txtDis.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Keeps rate = bill amount + discount. A filled bill amount takes precedence and the discount
    ''' is derived from it, e.g. rate 1200 and bill 1100 give 100.00. Otherwise the bill amount is
    ''' derived from rate and discount. Text that is not numeric is reported in a message.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        ' Runs each time focus leaves the rate box, so the other two boxes are refreshed as soon
        ' as a rate is typed.
        Try
        If txtBillAmt.Text.ToString.Trim <> "" Then
            If txtRate.Text.ToString.Trim <> "" Then
                txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
            End If
        Else
            If txtDis.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    ' E.g. rate 1200 and discount 100 with an empty bill amount give "1100.00".
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If
        End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the same relation when focus leaves the discount box. With a bill amount present, the
    ''' rate is rewritten as bill + discount, e.g. 1100 + 100 gives "1200.00". Otherwise the bill
    ''' amount is derived as rate − discount, as in txtRate_Leave.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
        If txtBillAmt.Text.ToString.Trim <> "" Then
            If txtDis.Text.ToString.Trim <> "" Then
                txtRate.Text = (Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)).ToString("F")
            End If
        Else
            If txtDis.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If
        End If
        Catch ex As Exception
            ' Each conversion runs before its assignment, so non-numeric text leaves every box
            ' unchanged and only this message appears.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
