' Recalculates the pricing and tax cells of the focused row in GridView1 from amounts typed into
' text boxes, working the taxable value back out of a tax-inclusive amount. One button takes a
' total amount and a quantity (TextEdit8, TextEdit9) and derives a per-unit discount from the
' row's existing 1/Rate. The other takes a bill amount and a rate for a single unit. Both then
' fill the IGST, CGST, SGST and CESS amounts from the taxable value and rebuild Total AMT as their
' sum, reading back cells they have just written, so the order of the writes matters. Two Leave
' handlers keep txtRate, txtBillAmt and txtDis tied together as rate = bill amount + discount.
Imports DevExpress.XtraGrid.Columns
Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try

            ' An empty entry, the literal text "0" or a zero quantity shows the message and leaves
            ' the row unchanged.
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then
                ' The list value is the quantity times the row's existing 1/Rate, e.g. 2 × 600 =
                ' 1200. The per-unit discount below is measured against it.
                Dim listValue As Double = System.Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)


                ' Total AMT gets the entered amount first, but the last step overwrites it with
                ' the sum of the taxable value and the tax amounts.
                SetRowValue(GridView1, colTotalAmt_, System.Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2)) '' AS  [Total AMT]
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())


                Dim TaxableValues As Double = 0
                Dim Percentage As Double = 0

                ' Removes the tax from the inclusive amount, using the sum of the four rates as a
                ' percentage. For example, 1180 with IGST 18 and the other rates 0 gives 1180 /
                ' 1.18 = 1000.
                TaxableValues = System.Math.Round((Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2) '' AS Taxable_Values]

                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(TaxableValues).ToString("F"))
                ' The per-unit discount is the amount by which the list value exceeds the taxable
                ' value, spread over the quantity: (1200 − 1000) / 2 = 100.
                SetRowValue(GridView1, col1discount, System.Math.Round(((listValue - TaxableValues) / Convert.ToDouble(TextEdit9.Text.ToString())), 2))
                ' Reads Quantity and 1/Discount back from the grid, so it depends on the two
                ' writes above. For example, 2 × 100 gives 200.
                Dim Total_Discount As Double = System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2) ''AS [Total Dis_]
                SetRowValue(GridView1, colTotalDiscount, Total_Discount)
                'IGST Amt = [IGST] * [Taxable Values]

                Try
                    ' A zero rate skips the write, so any earlier IGST Amt_ value in the row stays
                    ' and still enters the total below. A failure here only clears the boxes; the
                    ' later steps still run because they read the grid, not the text boxes.
                    Dim TaxRate As Double = System.Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    If TaxRate <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2)) 'AS [IGST Amt_]
                    End If

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                'CGST Amt_ = [CGST] * [Taxable Values]
                Try
                    Dim TaxRate As Double = System.Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                    If TaxRate <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2)) '' AS [CGST Amt_]
                    End If

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try


                'SGST Amt_ = [SGST] * [Taxable Values]
                Try
                    Dim TaxRate As Double = System.Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If TaxRate <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2)) '' AS [SGST Amt_]
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try


                'CESS Amt_ = [CESS] * [Taxable Values]
                Try
                    Dim TaxRate As Double = System.Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                    If TaxRate <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2)) ''  AS [CESS Amt_]
                    End If

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try


                'Total AMT
                Try

                    ' Rebuilds Total AMT from the taxable value and the four tax amounts, e.g.
                    ' 1000 + 180 = 1180. It must come after every tax step because it reads their
                    ' cells.
                    Dim total As Double = System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, total) ''AS [Total AMT]
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' Commits the focused row's edits, then clears the inputs for the next entry.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If


        Catch ex As Exception
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            MessageBox.Show(ex.Message)


        End Try
    End Sub

    ''' <summary>
    ''' Prices the focused row as a single unit from a tax-inclusive bill amount and a rate. The row
    ''' changes only when its current Quantity is non-zero. A zero quantity leaves the row as it was
    ''' but still clears the three boxes, with no message.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click

        Try
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                ' The Quantity cell is converted to Double implicitly. A value that cannot convert
                ' sends control to the outer handler, which shows the error but leaves the text
                ' boxes filled.
                Dim Qty As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")

                ' Compares the Double with the string "0", which is converted to numeric zero, so
                ' this is a test for Qty <> 0.
                If Qty <> "0" Then
                    SetRowValue(GridView1, colTotalAmt_, System.Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString()), 2)) '' AS  [Total AMT]
                    ' Quantity is forced to 1, which is why the per-unit discount below is also
                    ' written as the total discount.
                    SetRowValue(GridView1, colQuantity, "1")

                    Dim Taxable_Values As Double = 0
                    Dim Percentage As Double = 0

                    ' Uses the same calculation as the quantity button but does not round it here.
                    ' The "F" format on the next line rounds the stored value to two decimals.
                    Taxable_Values = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100) '' AS Taxable_Values]
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(Taxable_Values).ToString("F"))

                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString()), 2)) ''AS [1/Rate]

                    ' The discount is the amount by which the rate exceeds the taxable value read
                    ' back from the grid. For example, a rate of 1300 and a bill of 1180 at 18%
                    ' tax give 1300 − 1000 = 300.
                    Dim Discount As Double = System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, Discount) '' AS [1/Discount]


                    SetRowValue(GridView1, colTotalDiscount, Discount) '' "[Total Dis_]
                    'IGST Amt = [IGST] * [Taxable Values]

                    Try
                        Dim TaxRate As Double = System.Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        If TaxRate <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2)) 'AS [IGST Amt_]
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    'CGST Amt_ = [CGST] * [Taxable Values]
                    Try
                        ' The rate is only tested against zero here. A zero rate leaves the
                        ' existing CGST Amt_ cell as it was, and that value still enters the
                        ' total.
                        Dim TaxRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")
                        If TaxRate <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2)) '' AS [CGST Amt_]
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try


                    'SGST Amt_ = [SGST] * [Taxable Values]
                    Try
                        Dim TaxRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                        If TaxRate <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2)) '' AS [SGST Amt_]
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try


                    'CESS Amt_ = [CESS] * [Taxable Values]
                    Try
                        Dim TaxRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")
                        If TaxRate <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2)) ''  AS [CESS Amt_]
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try


                    'Total AMT

                    Try
                        ' Total AMT is overwritten with the taxable value plus the four tax
                        ' amounts, replacing the bill amount written at the start.
                        Dim TotalAmt As Double = System.Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, TotalAmt) ''AS [Total AMT]
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""


                End If

                ' Runs on both the zero and the non-zero quantity paths, so a rejected
                ' zero-quantity row still loses the typed values.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""


            Else
                MessageBox.Show("Please Enter some value.")

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the three boxes tied by rate = bill amount + discount. If a bill amount is entered,
    ''' leaving the rate box derives the discount, e.g. 1300 − 1180 = 120.00. If not, it derives the
    ''' bill amount from the rate and the discount. Non-numeric text shows the conversion error.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try

        If txtBillAmt.Text.ToString.Trim <> "" Then
            If txtRate.Text.ToString.Trim <> "" Then
                txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
            End If

        Else
            If txtDis.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If

            End If

        End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the rate handler. If a bill amount is entered, the rate becomes bill + discount,
    ''' e.g. 1180 + 120 = 1300.00, and any typed rate is overwritten. If not, the bill amount is
    ''' rate − discount.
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
            MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
