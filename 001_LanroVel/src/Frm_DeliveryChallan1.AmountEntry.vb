' Two button handlers on the delivery challan form rebuild the focused grid row's tax breakdown
' from a tax-inclusive total typed by the user. Both get the taxable value by dividing that total
' by one plus the summed CESS, IGST, SGST and CGST percentages. Each then derives every tax amount
' from the stored "Taxable Values" cell and rebuilds the row total from those parts. The first
' handler keeps the row's quantity and per-unit discount and derives the unit rate; the second
' takes a new quantity, keeps the unit rate and derives the per-unit discount. Later steps read
' back cells written by earlier ones, so the order of the SetRowValue calls matters, and
' UpdateCurrentRow commits the row before the input boxes are cleared.
Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' TextEdit7 holds the new tax-inclusive total for the focused row; an empty or blank box only
    ''' shows a message and leaves the row untouched.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        'pass Amount & Calculation
        If TextEdit7.Text.ToString.Trim <> "" Then
            Dim dr As System.Data.DataRowView
            With CType(GridControl1.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
                dr = .GetRow(.FocusedRowHandle)
            End With
            Dim Qty As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
            ' A zero quantity skips all work and keeps the typed value, since the rate below
            ' divides by quantity.
            If Qty <> "0" Then
                Dim rowHandle = GridView1.GetRowHandle(GridView1.DataRowCount)
                ' The typed total is written first but is replaced at the end by the sum rebuilt
                ' from the rounded parts.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))
                'Amount Calculation 
                Dim taxable As Double = 0
                Dim rate As Double = 0

                ' Example: a total of 118 with CGST 9 and SGST 9 and no IGST or CESS gives 118 /
                ' (1 + 18 / 100) = 100; the value is not rounded here, only formatted to two
                ' decimals when stored.
                taxable = (Convert.ToDouble(TextEdit7.Text.ToString)) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                ' Unit rate is (per-unit discount × quantity + taxable) / quantity, the price
                ' before discount; with discount 10, quantity 2 and taxable 100 this is (20 + 100)
                ' / 2 = 60.
                rate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + taxable) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxable).ToString("F"))
                SetRowValue(GridView1, col1rate, rate.ToString())
                Dim discount As Double
                ' Total discount is quantity times per-unit discount, so the example gives 2 × 10
                ' = 20.
                discount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, discount)
                ' Each tax amount is taken from the "Taxable Values" cell written above, not the
                ' local variable. A tax whose rate rounds to zero is not written, so its existing
                ' amount still flows into the total. Each tax has its own Try, so one failure
                ' clears TextEdit7 while the other taxes are still computed.
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    Dim total As Double
                    ' The total is the sum of the stored parts, 100 + 9 + 9 = 118 in the example;
                    ' rounding each part can make it differ slightly from the typed amount.
                    total = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                ' Commits the focused row's cell edits before the input box is cleared.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = ""
            End If
        Else
            System.Windows.Forms.MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' TextEdit8 is the new tax-inclusive total and TextEdit9 the new quantity; any conversion
    ''' failure reaches the outer Catch, which clears both boxes and asks for a valid value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' The string checks come before AndAlso, so Convert only sees nonblank text; a
            ' quantity such as "0.00" passes the string checks but fails the numeric one, which
            ' guards the divisions by quantity below.
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then
                'set Qty
                Dim listValue = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                ' listValue above is the undiscounted price of the new quantity at the row's
                ' unchanged unit rate.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString), 2))
                ' Quantity must be stored before Total_Discount is computed, because that step
                ' reads it back from the cell.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())

                'Amount Calculation 
                Dim TaxableValues As Double = 0
                Dim rate As Double = 0

                ' This is the same back-calculation as the first handler, but here it is rounded
                ' to two decimals before the discount is derived from it.
                TaxableValues = Math.Round((Convert.ToDouble(TextEdit8.Text.ToString)) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(TaxableValues).ToString("F"))
                ' Example: quantity 2, 1/Rate 60 and a total of 118 at 18% give TaxableValues 100 and listValue
                ' 120. The discount is then (120 - 100) / 2 = 10 per unit.
                SetRowValue(GridView1, col1discount, Math.Round((listValue - TaxableValues) / Convert.ToDouble(TextEdit9.Text.ToString), 2))

                Dim Total_Discount As Double
                ' Both factors come from cells written just above, the new quantity and the
                ' derived per-unit discount.
                Total_Discount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, Total_Discount)
                ' The tax blocks follow the same rules as in the first handler: zero rates leave
                ' their amount cells unchanged, and a failure clears both input boxes without
                ' stopping the remaining taxes.
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim total As Double
                    ' The total is again rebuilt from the stored parts, so it replaces the typed
                    ' total written earlier.
                    total = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                ' Commits the row edits; both boxes are then cleared only on the success path.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
            Else
                System.Windows.Forms.MessageBox.Show("Please Enter some value or Zero not allow.")
            End If

        Catch EX As Exception
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            System.Windows.Forms.MessageBox.Show("Please Enter a valid value.")
        End Try
    End Sub
End Class
