' Back-calculates the values of the focused purchase-invoice line in GridView1 from figures typed
' into two flyout panels. One handler reads a percentage from TextEdit14. It treats the row's
' taxable value as already discounted and derives a per-unit discount, a total discount and a
' pre-discount rate. The other handler takes a gross amount from TextEdit7 and splits it back into
' a taxable value using the row's combined CESS, IGST, SGST and CGST rates. Both handlers then
' recompute each tax amount from the taxable value and sum them into the total amount column.
Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies the percentage in TextEdit14 to the focused row, using the focused column to choose
    ''' whether the per-unit or the total discount is derived first. The taxable value itself is
    ''' never changed here. Tax amounts and the total are recomputed even when the quantity is zero
    ''' or another column is focused. Empty input only shows a message, and any other exception is
    ''' swallowed.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        Try
            If TextEdit14.Text.ToString.Trim <> "" Then
                Dim i, Qty As Integer
                Dim discount, roundedValue, TaxableAmt, InclusivePrice As Double
                ' Example: taxable 1180, 18 percent, quantity 2. TaxableAmt becomes 1000. The
                ' per-unit discount is (1180 - 1000) / 2 = 90, the total discount is 180, and the
                ' rate is (180 + 1180) / 2 = 680. So rate times quantity, less the discount, gives
                ' back 1180.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    Qty = GetRowValue(GridView1, colQuantity)
                    ' A zero quantity skips the discount and rate update, which avoids division by
                    ' zero.
                    If Qty <> "0" Then
                        discount = 0
                        roundedValue = 0
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100)), 2)
                        SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - (TaxableAmt)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))
                        roundedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, roundedValue)

                        InclusivePrice = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1rate, (InclusivePrice))
                    End If

                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    ' Gives the same figures as the per-unit branch, but rounds the per-unit
                    ' discount instead of the total. With quantity 3 and a total discount of 100,
                    ' the per-unit discount is stored as 33.33 while the total keeps 100.
                    Qty = GetRowValue(GridView1, colQuantity)
                    If Qty <> "0" Then
                        TaxableAmt = 0
                        discount = 0
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100)), 2)
                        ' The total discount is written unrounded, and the next two steps read it
                        ' back from the row.
                        SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - TaxableAmt).ToString)

                        discount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount)

                        InclusivePrice = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, InclusivePrice)
                    End If

                End If

                ' Each tax amount is computed in its own Try, so a failing conversion clears
                ' TextEdit14 but does not stop the later amounts or the total. For CGST, SGST and
                ' CESS a zero rate leaves the earlier amount in place, unlike IGST, which is set
                ' to 0.
                Try
                    roundedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                    ' Nothing compares as 0 for a Double, so a zero rate writes a zero amount
                    ' instead of keeping the previous value.
                    If roundedValue <> Nothing Then SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)) Else SetRowValue(GridView1, colIGSTAmt_, 0.0)
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    roundedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                    If roundedValue <> Nothing Then SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))

                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    roundedValue = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If roundedValue <> Nothing Then SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))

                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    roundedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                    If roundedValue <> Nothing Then SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))

                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try

                ' The total is the taxable value plus the four tax amounts as they now stand in
                ' the row, including any amount kept from before.
                Try
                    roundedValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, roundedValue)
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try

                ' Clearing the input and closing the flyout happen only on the non-empty path, so
                ' an empty entry leaves the flyout open after the message.
                TextEdit14.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens FlyoutPanel1 at the mouse position. WindowsUIButtonPanel3_Click closes that panel
    ''' after applying the amount typed into TextEdit7. Failures while showing it are ignored.
    ''' </summary>
    Private Sub RepbtnTotalAmt_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepbtnTotalAmt.ButtonClick
        Try
            FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Takes a gross line amount from TextEdit7 and works backwards to the taxable value, the rate
    ''' and the tax amounts of the focused row, then commits the row. With a zero quantity nothing
    ''' is changed and the flyout stays open.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        ' Holds the total amount from before the edit, so the outer Catch can put it back when a
        ' later step throws.
        Dim OldTotal As Object = Nothing
        Try
            If TextEdit7.Text.ToString.Trim <> "" Then
                Dim Qty, rowHandle As Integer
                Dim rowView As DataRowView
                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = GridControl1.FocusedView
                Dim Amt, roundedValue, InclusivePrice As Double
                rowView = view.GetRow(view.FocusedRowHandle)
                Qty = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")

                If Qty <> "0" Then
                    rowHandle = GridView1.GetRowHandle(GridView1.DataRowCount)

                    ' The old total is captured just before the overwrite, so the restore in the
                    ' Catch only runs once a value exists.
                    OldTotal = GetRowValue(GridView1, colTotalAmt_)
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))

                    Dim TaxableAmt As Double = 0
                    Dim unitRate As Double = 0
                    ' Removes all four tax rates at once. Example: 1180 with CGST 9, SGST 9 and
                    ' the other rates 0 gives 1180 / 1.18 = 1000. A non-numeric rate cell throws
                    ' here and triggers the restore of the old total.
                    TaxableAmt = Convert.ToDouble(TextEdit7.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))

                    ' The rate is the discounted taxable value plus the existing per-unit discount
                    ' times quantity, spread back over the quantity. Example: a discount of 10 per
                    ' unit with quantity 5 and TaxableAmt 1000 gives (50 + 1000) / 5 = 210.
                    unitRate = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + TaxableAmt) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)

                    ' The "F" format stores the taxable value with two decimals, so the tax
                    ' amounts below are based on the rounded figure.
                    SetRowValue(GridView1, colTaxableValues, TaxableAmt.ToString("F"))
                    SetRowValue(GridView1, col1rate, unitRate.ToString)
                    Dim totalDiscount As Double
                    ' Recomputes the total discount from the unchanged per-unit discount, keeping
                    ' it consistent with the rate just set.
                    totalDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)

                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    ' Each tax amount is computed in its own Try, so one bad cell clears TextEdit7
                    ' without aborting the rest. Only IGST is forced to 0 for a zero rate; the
                    ' others keep their earlier amount.
                    Try
                        roundedValue = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                        If roundedValue <> Nothing Then SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2)) Else SetRowValue(GridView1, colIGSTAmt_, 0.0)
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        roundedValue = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                        If roundedValue <> Nothing Then SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        roundedValue = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                        If roundedValue <> Nothing Then SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        roundedValue = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                        If roundedValue <> Nothing Then SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try

                    ' Replaces the typed total with the sum of the rounded parts, which can differ
                    ' from the entry by a few paise. In the 1180 example it comes back to exactly
                    ' 1180.
                    Try
                        roundedValue = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, roundedValue)
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try

                    ' Commits the edited focused row to its data source before the flyout closes.
                    GridView1.UpdateCurrentRow()

                    TextEdit7.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Only restores the total; any taxable value, rate or discount already written before
            ' the failure stays changed.
            If OldTotal IsNot Nothing Then SetRowValue(GridView1, colTotalAmt_, OldTotal)
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
