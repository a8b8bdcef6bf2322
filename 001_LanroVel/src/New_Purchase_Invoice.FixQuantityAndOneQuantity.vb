Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Turns the tax-inclusive bill amount in TextEdit8 and the quantity in TextEdit9 into the
    ''' focused row's quantity, taxable value, discount, tax amounts and total. The row's 1/Rate is
    ''' left unchanged, and the gap between the gross value at that rate and the taxable value
    ''' becomes the discount.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click

        Try

            ' The bill amount is turned away only when it is blank or exactly "0", so text such as
            ' "0.00" passes. The quantity must also convert to a nonzero number. Unparsable
            ' quantity text throws here and goes to the outer Catch.
            If Not TextEdit8.Text.Trim = "" And Not TextEdit9.Text.Trim = "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then

                Dim grossValue As Double
                Dim totalDiscount As Double
                ' Gross value of the entered quantity at the row's current per-unit rate. For
                ' example, 10 × 110 = 1100.00. The rate column is not changed by this handler.
                grossValue = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "1/Rate")), 2)
                Dim TaxableAmt As Double = 0
                ' Backs tax out of the tax-inclusive bill amount: bill / (1 + sum of the four tax
                ' rates / 100). For example, 1180 with CGST 9 and SGST 9 gives 1180 / 1.18 =
                ' 1000.00.
                TaxableAmt = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)
                ' Quantity is written before the discount lines below because the total discount
                ' reads it back from the row rather than from TextEdit9.
                Call SetRowValue(Me.GridView1, colQuantity, TextEdit9.Text.ToString)

                ' This stores the typed bill amount for now; the sum built further down overwrites
                ' it.
                Call SetRowValue(Me.GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString), 2))
                Call SetRowValue(Me.GridView1, colTaxableValues, TaxableAmt.ToString("F"))
                ' Per-unit discount is the gross value at the current rate minus the taxable
                ' value, spread over the quantity. For example, (1100 − 1000) / 10 = 10.00.
                Call SetRowValue(Me.GridView1, col1discount, Math.Round((grossValue - TaxableAmt) / Convert.ToDouble(TextEdit9.Text.ToString), 2))
                ' Reads the stored Quantity and 1/Discount back from the row. In the running
                ' example, 10 × 10.00 gives 100.00.
                totalDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "1/Discount")), 2)
                Call SetRowValue(Me.GridView1, colTotalDiscount, totalDiscount)

                Dim taxRate As Double
                Try
                    ' The cell value is converted late-bound, so an empty or non-numeric cell
                    ' throws. Each tax step has its own Catch, so one failing rate does not stop
                    ' the later steps.
                    taxRate = Math.Round(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IGST"), 2)
                    ' A zero rate skips the write, so the row keeps whatever amount this column
                    ' already held.
                    If Not taxRate = 0R Then
                        ' Uses the stored Taxable Values rather than the local TaxableAmt. For
                        ' example, 1000.00 at 9 gives 90.00.
                        Call SetRowValue(Me.GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    ' Clearing the inputs here does not end the handler; the remaining steps still
                    ' run and the row is still committed.
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    taxRate = Math.Round(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CGST"), 2)
                    If Not taxRate = 0R Then
                        Call SetRowValue(Me.GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    taxRate = Math.Round(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST"), 2)
                    If Not taxRate = 0R Then
                        Call SetRowValue(Me.GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    taxRate = Math.Round(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CESS"), 2)
                    If Not taxRate = 0R Then
                        Call SetRowValue(Me.GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CESS")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    Dim lineTotal As Double
                    ' Adds whatever each amount column now holds. In the example, 1000 + 90 + 90 +
                    ' 0 + 0 = 1180, which matches the bill amount. A rounding gap can make it
                    ' differ by a cent.
                    lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    Call SetRowValue(Me.GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' Commits the edited cells only after every column has been written, so the grid
                ' sees one finished row.
                Me.GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If

        Catch ex As Exception
            ' Any failure outside the per-tax Catches reports its message, clears both inputs and
            ' closes the flyout, leaving any cells already written in place.
            MessageBox.Show(ex.Message)
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            FlyoutPanel1.HideBeakForm(True)
        End Try
    End Sub

    ''' <summary>
    ''' Treats the amount in txtBillAmt as the price of one unit at the rate in txtRate. It stores
    ''' the rate, sets quantity to 1, makes the gap between rate and taxable value the discount, and
    ''' then rebuilds the taxes and the total.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try

            ' Uses a non-short-circuit And, so both trims always run. Numeric conversion of the
            ' two texts happens only further down.
            If Not txtBillAmt.Text.ToString.Trim = "" And Not txtRate.Text.ToString.Trim = "" Then

                Dim QTY As Integer
                ' A cell value that cannot convert to Integer throws. The outer Catch then reports
                ' the error and leaves the inputs filled and the panel open.
                QTY = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Quantity")
                ' The Integer is compared with the string "0" by numeric conversion, so this is a
                ' plain test against zero. A zero quantity leaves the row untouched, yet the code
                ' after End If still clears the inputs and closes the flyout.
                If Not QTY = "0" Then

                    Dim discount As Double
                    Dim TaxableAmt As Double = 0
                    ' Unlike the bill-amount handler, this value is not rounded here. It is stored
                    ' through ToString("F"), which keeps two decimals. For example, 1180 with 18%
                    ' total tax gives 1000.00.
                    TaxableAmt = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CGST"))) / 100))
                    Call SetRowValue(Me.GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))

                    ' Quantity is forced to 1, so the bill amount and rate describe one unit.
                    Call SetRowValue(Me.GridView1, colQuantity, "1")
                    ' This is temporary; the sum built from the stored parts replaces it.
                    Call SetRowValue(Me.GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))
                    Call SetRowValue(Me.GridView1, colTaxableValues, TaxableAmt.ToString("F"))

                    ' Reads the rate and taxable value back as stored. For example, rate 1100.00
                    ' and taxable 1000.00 give a discount of 100.00. A rate below the taxable
                    ' value gives a negative discount.
                    discount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    Call SetRowValue(Me.GridView1, col1discount, discount)
                    ' With quantity 1, the total discount equals the per-unit discount.
                    Call SetRowValue(Me.GridView1, colTotalDiscount, discount)

                    Dim taxRate As Double
                    Try
                        ' Only IGST is rounded before the zero test. The other three rates are
                        ' converted to Double directly on assignment.
                        taxRate = Math.Round(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IGST"), 2)
                        If Not taxRate = 0R Then
                            Call SetRowValue(Me.GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IGST")) / 100), 2))
                        End If
                    Catch ex As Exception
                        ' A failed tax step clears the inputs, including txtDis, but the following
                        ' steps still run against the row.
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        taxRate = GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CGST")
                        If Not taxRate = 0R Then
                            Call SetRowValue(Me.GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CGST")) / 100), 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        taxRate = GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST")
                        If Not taxRate = 0R Then
                            Call SetRowValue(Me.GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST")) / 100), 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        taxRate = GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CESS")
                        If Not taxRate = 0R Then
                            Call SetRowValue(Me.GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CESS")) / 100), 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        Dim lineTotal As Double
                        ' With the example values, 1000 + 90 + 90 + 0 + 0 = 1180, which brings
                        ' back the typed bill amount.
                        lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        Call SetRowValue(Me.GridView1, colTotalAmt_, lineTotal)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    ' Commits the row's cells before the inputs are cleared, so a later failure
                    ' cannot undo the edits already made.
                    Me.GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)

                End If
                ' Runs for both zero and nonzero quantity, so the flyout always closes once both
                ' fields hold text and no exception occurs.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""

                FlyoutPanel1.HideBeakForm(True)
            Else
                ' Only empty fields are rejected here. A zero bill amount or rate is accepted.
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception
            ' Any conversion failure, such as non-numeric text in txtBillAmt or txtRate, lands
            ' here. Cells written before the failure stay in the row.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
