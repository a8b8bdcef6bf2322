' Handles deleting a purchase invoice, three grid display toggles and two discount-entry buttons
' in a flyout panel. The delete routine reverses inventory and balance entries and may add a
' payment-back debit to the party's ledger. It then saves the pending invoice header and item rows
' and closes the form. Each discount button writes the typed value into the focused grid row as a
' per-unit or total discount, depending on which discount column has focus. It then recomputes
' each tax amount and the row total from the taxable value. The flat-amount button keeps the
' taxable value fixed and derives the unit rate, while the percentage button keeps the rate and
' recomputes the taxable value.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs the removal steps behind a wait indicator and always ends by closing the form, because
    ''' save errors are only reported. totalamount is the amount debited if the user confirms.
    ''' </summary>
    Sub deletingoperatin(totalamount As Double)
        WaitStart()
        ' The inventory and balance reversals run before the prompt, so they happen whether or not
        ' the user agrees to the debit.
        deletinginventoryoperation()
        deletingbusinessbalance()
        If Question("Dear sir, If you're sure this person had given you money, then may i add debit to him?") = True Then

            Dim db As New DataClasses1DataContext()
            ' Ledger rows are matched on the numeric value of TextEdit2 together with the current
            ' company code.
            Dim supplierLedgers = From i In db.Business_Balance_Ledgers Where Val(TextEdit2.EditValue) = i.Identy And i.Company_Code = _CompanyCode
            ' The row with the highest id is taken as the latest, and its closing balance is
            ' carried forward.
            Dim lastLedger = supplierLedgers.OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
            ' If this party has no earlier ledger row, no debit row is written at all.
            If lastLedger Is Nothing = False Then

                ' The new closing balance is the previous one minus the amount. For example, 5000
                ' with totalamount 1200 gives 3800.
                Dim ledgerRow As New Business_Balance_Ledger With {.Date = DateEdit1.DateTime, .Type = "Payment Get Back", .Note = totalamount.ToString & " Rupees get back", .Debit = totalamount, .Doc_No = TextEdit1.Text, .Company_Code = _CompanyCode, .Identy = Val(TextEdit2.EditValue), .Closing_Balance = lastLedger.Closing_Balance + (-totalamount)}
                db.Business_Balance_Ledgers.InsertOnSubmit(ledgerRow)
                db.SubmitChanges()
            End If
        End If
        ' Header and item rows are saved in separate Try blocks, so a failure on the header still
        ' lets the item rows be written.
        Try
            ' Validate and EndEdit push any value still being edited into the data set before the
            ' adapter writes it.
            Validate()
            Me.PurchaseInvoiceBindingSource.EndEdit()
            Me.Purchase_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
        Try
            Validate()
            Me.PurchaseInvoiceItemListBindingSource.EndEdit()
            Me.Purchase_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Item_List)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
        WaitStop()
        Me.Close()
    End Sub

    ''' <summary>
    ''' When the form first appears, it moves focus to TextEdit2, runs the validation rules and
    ''' stores the current sum of the amount column in OldValue.
    ''' </summary>
    Private Sub New_Purchase_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            TextEdit2.Focus()
            DxValidationProvider1.Validate()
            OldValue = GetTotal(colTotalAmt_)
        Catch ex As Exception
            Msg("Error")
        End Try
    End Sub
    ''' <summary>
    ''' While checked, the item column is pinned to the left edge so it stays in view during
    ''' horizontal scrolling.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = FixedStyle.Left
        Else
            colItem.Fixed = FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' While checked, the total amount column is pinned to the right edge.
    ''' </summary>
    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = FixedStyle.Right
        Else
            colTotalAmt_.Fixed = FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Checking shows the type and HSN/SAC columns at positions 4 and 5. Unchecking only hides
    ''' them.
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

    ''' <summary>
    ''' Opens the discount flyout at the mouse pointer, and any error is ignored.
    ''' </summary>
    Private Sub RepBtnDiscount_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepBtnDiscount.ButtonClick
        Try
            FlyoutPanel3.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies a flat discount amount from TextEdit15 to the focused row. If neither discount
    ''' column has focus, no discount is written, but taxes and the total are still recomputed.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        Try


            If TextEdit15.Text.ToString.Trim <> "" Then

                ' Per-unit mode keeps the taxable value and raises the unit rate by the discount.
                ' For example, taxable 900, quantity 10 and discount 10 give rate 100 and total
                ' discount 100.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                    ' Quantity is rounded to a whole number only for the zero test. A quantity
                    ' that rounds to 0 skips every division by quantity.
                    Dim roundedQty As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If roundedQty <> 0 Then

                        SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString)
                        Dim unitRate As Double
                        unitRate = ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                        SetRowValue(GridView1, col1rate, unitRate)
                        Dim discount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) _
                                          * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                        SetRowValue(GridView1, colTotalDiscount, discount)

                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                    ' Total mode sets rate = (taxable + total) / quantity and per-unit discount =
                    ' total / quantity. For example, taxable 900, total 100 and quantity 10 give
                    ' rate 100 and per-unit 10.
                    Dim roundedQty As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If roundedQty <> 0 Then

                        SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)
                        Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, unitRate)

                        Dim discount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount)

                    End If
                End If
                ' Each tax amount is taxable value times its rate divided by 100, rounded to 2
                ' places. For example, 900 at 9 gives 81. A zero rate leaves the stored amount as
                ' it was instead of clearing it. A failure here only clears the input and moves on
                ' to the next tax.
                Try
                    Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)

                    If igstRate <> "0" Then

                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try
                    Dim cgstRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                    If cgstRate <> "0" Then

                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try
                    ' The SGST rate is read by field name straight from the grid, while the amount
                    ' below uses the column's getter.
                    Dim sgstRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                    If sgstRate <> "0" Then

                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try
                    Dim cessRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                    If cessRate <> "0" Then

                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                ' The row total is the taxable value plus the four tax amounts. For example, 900 +
                ' 81 + 81 + 0 + 0 = 1062.
                Try
                    Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                ' The input is cleared and the flyout closed only after a value was applied. Empty
                ' input shows a prompt and leaves the flyout open.
                TextEdit15.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies a percentage from TextEdit13 to the focused row. Unlike the flat-amount button, it
    ''' keeps the rate and recomputes the taxable value as quantity times rate minus the discount.
    ''' An exception not caught by the inner blocks, such as non-numeric input, shows a request for
    ''' a valid value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        Try

            If TextEdit13.Text.ToString.Trim <> "" Then


                ' Per-unit mode sets the per-unit discount to rate times percentage divided by
                ' 100, and the total to quantity times that. For example, rate 200, 5 and quantity
                ' 3 give per-unit 10, taxable 570 and total 30.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                    Dim roundedQty As Double = Math.Round(GetRowValue(GridView1, colQuantity), 0)
                    If roundedQty <> "0" Then

                        Dim disc As Double = 0
                        Dim TaxableAmt As Double = 0
                        disc = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                        SetRowValue(GridView1, col1discount, disc.ToString)
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - disc * Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableAmt)
                        Dim discount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, discount)

                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                    ' Quantity is converted to Integer only for the zero test. The calculations
                    ' below still read the unconverted cell value.
                    Dim qty As Integer = GetRowValue(GridView1, colQuantity)
                    If qty <> "0" Then

                        Dim disc As Double = 0
                        Dim TaxableAmt As Double = 0
                        disc = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                        SetRowValue(GridView1, colTotalDiscount, disc.ToString)
                        ' The percentage is taken from quantity times rate. For example, rate 100,
                        ' 10 % and quantity 10 give a total discount of 100, a taxable value of 900
                        ' and a per-unit discount of 10.
                        TaxableAmt = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - disc, 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableAmt)
                        Dim discount As Double = Math.Round(disc / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount)

                    End If


                End If
                ' Taxes are recomputed from the new taxable value by the same rule as the
                ' flat-amount button, and a zero rate again keeps the old amount.
                Try
                    Dim igstRate As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)

                    If igstRate <> 0 Then

                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    Dim cgstRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCGST))
                    If cgstRate <> 0 Then

                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    Dim sgstRate As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                    If sgstRate <> 0 Then

                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    Dim cessRate As Double = Convert.ToDouble(GetRowValue(GridView1, colCESS))
                    If cessRate <> 0 Then

                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    ' The total picks up both the new taxable value and the recomputed taxes. For
                    ' example, 570 plus two amounts of 51.3 gives 672.6.
                    Dim lineTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, lineTotal)
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                ' Clearing the input and closing the flyout happen only after a non-empty value
                ' was processed.
                TextEdit13.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception
            MessageBox.Show("Please Enter a valid value.")
        End Try
    End Sub
End Class
