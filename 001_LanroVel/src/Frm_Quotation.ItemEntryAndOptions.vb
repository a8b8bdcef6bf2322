' Handles item entry in a quotation grid, plus a few form options. Picking an item in the lookup
' editor fills the focused GridView1 row with type, HSN/SAC, quantity 1, discount, rate,
' description and tax percentages, then commits the row and opens a new one. An amount typed into
' TextEdit7 is treated as tax-inclusive: it is split back into taxable value, unit rate, discount
' and tax amounts for the focused row. Row-count changes remove "No Item" rows and reapply column
' formats. DateEdit2 is derived from DateEdit1 plus SpinEdit1 days, months or years, and bar check
' items pin or show grid columns.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports
Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The row is filled only when DxValidationProvider1 passes. Otherwise the editor is closed and
    ''' a message is shown, so nothing from the lookup reaches the row.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged

        If DxValidationProvider1.Validate Then

            Dim discount As String
            Dim EXPIRE_DATE As Date
            Dim itemText As String
            itemText = GridView1.GetFocusedRowCellDisplayText(colItem)


            ' Every row value below is pulled from the selected lookup entry through
            ' GetFromSearchLookup, keyed by a field name such as "Type".
            GlobalModule.SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

            ' The expiry check only warns. A missing or non-date ExpireDate makes Convert throw,
            ' and the warning is skipped without a message, but the item is still filled in.
            Try
                EXPIRE_DATE = Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate"))
                If Now >= EXPIRE_DATE Then
                    GlobalModule.Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try


            GlobalModule.SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))

            ' Quantity is reset to 1 for each newly chosen item, and the tax-inclusive rate below
            ' relies on that value.
            GlobalModule.SetRowValue(GridView1, colQuantity, 1)
            discount = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
            ' Convert.ToString gives "" for both Nothing and DBNull, so an item with no discount
            ' stores 0.0 and later arithmetic on col1discount always sees a number.
            If discount = "" Then
                GlobalModule.SetRowValue(GridView1, col1discount, 0.0)
            Else
                GlobalModule.SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If

            Try
                ' When the item's price includes tax, the discount is subtracted and IGST is
                ' stripped out. The IGST percentage is used here whichever tax columns are
                ' visible.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim rateText As String
                    Dim calculatedRate As Double = 0.0

                    Dim priceWithoutTax As Double = 0.0
                    ' Example: selling price 123, discount 5, IGST 18 gives (123 − 5) / 1.18 =
                    ' 100.
                    priceWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GlobalModule.GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                    ' The unit rate adds the discount back on top
                    ' of the tax-free price: 5 × 1 + 100 = 105.00. Quantity is always 1 here, set
                    ' just above.
                    calculatedRate = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1discount) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) + (priceWithoutTax)), 2)
                    GlobalModule.SetRowValue(GridView1, col1rate, calculatedRate)
                    rateText = calculatedRate.ToString
                    ' Shows the lookup price next to the rate actually stored, so the user sees
                    ' that the row no longer carries the tax-inclusive price.
                    GlobalModule.alert(Me, "Sale value included", "This item current prise is " + GetFromSearchLookup(sender, "Selling Price").ToString + ". But now it is " + rateText)
                Else
                    GlobalModule.SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))

                End If

            Catch ex As Exception
                ' Any failure in the tax-inclusive branch, such as a non-boolean flag or a
                ' non-numeric price, falls back to the plain selling price as the rate.
                GlobalModule.SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try
            GlobalModule.SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
            ' The visibility of colIGST picks the tax split. When it is visible, IGST is copied
            ' and CGST/SGST are zeroed. When it is hidden, IGST is zeroed and CGST/SGST are
            ' copied.
            If colIGST.Visible = True Then
                GlobalModule.SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                GlobalModule.SetRowValue(GridView1, colCGST, 0)
                GlobalModule.SetRowValue(GridView1, colSGST, 0)
            Else
                GlobalModule.SetRowValue(GridView1, colIGST, 0)
                Dim CGST As Double
                CGST = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))
                ' VB converts "0.00" to Double for this comparison, so the test is a numeric zero
                ' check. A zero rate is stored as a plain 0 rather than the lookup's raw value.
                If CGST = "0.00" Then
                    GlobalModule.SetRowValue(GridView1, colCGST, 0.0)
                Else
                    GlobalModule.SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                End If
                Dim SGST As Double
                SGST = Convert.ToDouble(GetFromSearchLookup(sender, "SGST"))
                If SGST = "0.00" Then
                    GlobalModule.SetRowValue(GridView1, colSGST, 0)
                Else
                    GlobalModule.SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If
            End If
            Dim CESS As Double
            CESS = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))
            ' CESS applies in both tax modes, with the same zero handling as CGST and SGST.
            If CESS = "0.00" Then
                GlobalModule.SetRowValue(GridView1, colCESS, 0)
            Else
                GlobalModule.SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If


            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            ' Opening an editor on the third and then the first visible column moves the grid out
            ' of the lookup cell before the row is committed. The grid needs at least three
            ' visible columns for this.
            GridView1.FocusedColumn = GridView1.VisibleColumns(2)
            GridView1.ShowEditor()

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()

            ' Commits the filled row before AddNewRow, so the next lookup selection lands on a
            ' fresh row.
            GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()
        Else
            GridView1.HideEditor()
            GlobalModule.Msg("Business Name not available")
        End If

    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Dim i As Integer = 0
        ' The loop runs from the last row down, so a deletion never shifts the index of a row that
        ' has not been checked yet.
        For i = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next

        ' The formats are reapplied on every row-count change. Each Double column gets two-decimal
        ' display and a Sum footer, and each DateTime column gets a long day-name format.
        For Each col As GridColumn In GridView1.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If

            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        GlobalModule.Child(New New_Business(Mode.NewRow, 1), True)
        ' After GlobalModule.Child returns, the Business table is refilled for _CompanyCode so the
        ' lookup can list a business that was just added.
        BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        GlobalModule.Child(New Add_New_Item(Mode.NewRow, -1), True)
        ' Same refill pattern as the business button, for the Item table that the item lookup
        ' reads.
        ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        ' Opens FlyoutPanel1 at the mouse position rather than anchored to the cell.
        FlyoutPanel1.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)

    End Sub

    ''' <summary>
    ''' Index 0 adds days, 1 adds months and 2 adds years, and any other index leaves DateEdit2
    ''' unchanged. Example: DateEdit1 on 10 Jan, index 1, SpinEdit1 "2" gives 10 Mar. SpinEdit1.Text
    ''' is converted implicitly to the number each Add method takes.
    ''' </summary>
    Sub change()
        Dim i As Integer = ComboBoxEdit1.SelectedIndex
        Select Case i
            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text)
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text)

            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(SpinEdit1.Text)

        End Select
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the glyph button opens the flyout. Calling change right away makes DateEdit2
        ' reflect the current spin and unit before the user edits them.
        If e.Button.Kind = ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = ButtonPredefines.Glyph Then
            ' Overwrites TextEdit3 with TextEdit4's text in full, with nothing merged.
            TextEdit3.Text = TextEdit4.Text
            GlobalModule.alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub

    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextEdit2.Focus()
        ' Validating on show makes required-field errors visible at once. OldValue records the
        ' grid's starting total from GetTotal(colTotalAmt_).
        DxValidationProvider1.Validate()
        OldValue = GetTotal(colTotalAmt_)
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            ' Pinning keeps the item column in view during horizontal scrolling.
            colItem.Fixed = FixedStyle.Left
        Else
            colItem.Fixed = FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = FixedStyle.Right
        Else
            colTotalAmt_.Fixed = FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then

            colType.Visible = True
            colhsn_sac.Visible = True
            ' Showing the columns puts Type at position 4 and HSN/SAC at position 5. Hiding them
            ' does not keep their positions, so they are placed again on the next show.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False

        End If
    End Sub

    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click

        ' A blank or non-numeric TextEdit7 shows a message and changes nothing in the row.
        If TextEdit7.Text.ToString.Trim <> "" Then
            If Not Double.TryParse(TextEdit7.Text.ToString(), Nothing) Then
                MessageBox.Show("Please Enter some value.")
                Exit Sub
            End If

            Dim quantity As Double
            Dim view As GridView = CType(GridControl1.FocusedView, GridView)
            Dim row As DataRowView = CType((view.GetRow(view.FocusedRowHandle)), DataRowView)
            quantity = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")
            ' A zero quantity skips all the work, which keeps the divisions by Quantity below from
            ' running. In that case TextEdit7 is not cleared.
            If quantity <> "0" Then
                Dim rowHandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)
                Dim rate As Double
                ' The total is set to the typed amount first and then overwritten by the
                ' recomputed total, which can differ by rounding.
                GlobalModule.SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))
                Dim taxable As Double = 0.0
                rate = 0.0
                ' The taxable value removes all four rates at once. Example: 118 with IGST 18 and
                ' the other rates 0 gives 118 / 1.18 = 100.
                taxable = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                ' The unit rate adds the per-unit discount back and divides by quantity. Example:
                ' discount 5, quantity 2, taxable 100 gives (10 + 100) / 2 = 55.00.
                rate = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + (taxable)) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
                Dim discount As Double
                Dim igstRate As Double
                Dim total As Double
                Dim cgstRate As Double
                Dim sgstRate As Double
                Dim cessRate As Double
                ' Stored with two decimals. The tax amounts below are computed from this rounded
                ' value, not from taxable.
                GlobalModule.SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxable).ToString("F"))
                GlobalModule.SetRowValue(GridView1, col1rate, rate.ToString)
                ' The total discount is quantity times the per-unit discount, so 2 × 5 = 10.00.
                discount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                GlobalModule.SetRowValue(GridView1, colTotalDiscount, discount)


                ' Each tax amount is computed only when its rate is non-zero, so a zero-rate
                ' amount cell keeps whatever value it already held. A failure in one block clears
                ' TextEdit7 and moves on to the next block. Example: taxable 100.00 at IGST 18
                ' gives 18.00.
                Try
                    igstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)
                    If igstRate <> 0.0 Then
                        GlobalModule.SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    cgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)
                    If cgstRate <> 0 Then
                        GlobalModule.SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    sgstRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                    If sgstRate <> 0 Then
                        GlobalModule.SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try

                    cessRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)
                    If cessRate <> 0 Then
                        GlobalModule.SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    ' The total is the stored taxable value plus the four stored amounts, for
                    ' example 100.00 + 18.00 = 118.00. Any stale zero-rate amounts are included in
                    ' this sum.
                    total = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    GlobalModule.SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                ' The focused row is committed before the input is cleared, ready for the next
                ' amount.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = ""
            End If
        Else
            MessageBox.Show("Please Enter some value.")
        End If


    End Sub

End Class
