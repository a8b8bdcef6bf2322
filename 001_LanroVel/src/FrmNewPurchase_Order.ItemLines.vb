' Item-line handling for a purchase order form built on a DevExpress grid. Picking an item in the
' search lookup fills the focused row from the item's lookup columns, such as type, HSN/SAC,
' quantity, discount, rate and tax rates, then commits the row and opens a new one. The discount
' flyout lets the user type a per-unit or total discount, back-derives the rate from the row's
' existing taxable value, and recomputes tax amounts and the line total. All handlers read and
' write the focused row of GridView1. Removed rows that carry an order ID are queued in
' iDeletedDictionary. A due date in DateEdit2 is derived from DateEdit1 plus a spin amount in
' days, months or years.
Imports Bunifu
Imports Newtonsoft.Json
Imports DevExpress.XtraReports.UI
Imports LanroVel.GlobalModule
Imports Workstation.ServiceModel.Ua
Imports System.Data.SqlClient
Imports System.Data.Linq.Mapping
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors

Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    ''' <summary>
    ''' Runs when an item is picked in the grid's lookup editor and fills the rest of the focused
    ''' row from that item's lookup columns. The form validators must pass first; otherwise the
    ''' editor is closed and the user is asked to fill data.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        Try
            If DxValidationProvider1.Validate() Then
                Dim Expire As String
                Dim discountText As String
                Dim itemText As String
                ' itemText is read here but not used again in this handler.
                itemText = GridView1.GetFocusedRowCellDisplayText(colItem)
                GlobalModule.SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
                Try
                    ' If ExpireDate is empty or cannot be converted, the exception is swallowed
                    ' and no warning is shown.
                    If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                        GlobalModule.Msg("W:Item Date expired")
                    End If
                Catch ex As Exception

                End Try
                GlobalModule.SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
                GlobalModule.SetRowValue(GridView1, Me.colQuantity, 1)
                discountText = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
                ' An empty Discount value is stored as 0 rather than left blank, so later
                ' arithmetic on col1discount has a number.
                If discountText = "" Then
                    GlobalModule.SetRowValue(GridView1, Me.col1discount, 0.0)
                Else
                    GlobalModule.SetRowValue(GridView1, Me.col1discount, GetFromSearchLookup(sender, "Discount"))
                End If

                Try
                    ' If "Purchase Include Tax" is missing or not a Boolean, the comparison throws
                    ' and the catch below stores the plain purchase price instead.
                    If GetFromSearchLookup(sender, "Purchase Include Tax") = True Then
                        Dim priceWithoutTax As Double = 0
                        Dim purchaseRate As Double = 0
                        ' Strips IGST out of a tax-inclusive price. For example, a price of 118
                        ' with IGST 18 gives 118 / 1.18 = 100.
                        priceWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Purchase Price")) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                        ' Rate = per-unit discount × quantity + tax-free price, rounded to 2
                        ' places. With discount 5, quantity 1 and the 100 above, the stored rate
                        ' is 105.
                        purchaseRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + (priceWithoutTax)), 2)
                        GlobalModule.SetRowValue(GridView1, Me.col1rate, purchaseRate.ToString())
                        Dim purchaseRateText As String = purchaseRate.ToString
                        ' Tells the user the listed purchase price and the rate actually stored in
                        ' the row, because the two differ here.
                        GlobalModule.alert(Me, "Purchase value included", "This item current prise is " + GetFromSearchLookup(sender, "Purchase Price").ToString + ". But now it is " + purchaseRateText)
                    Else
                        Dim priceText As String

                        priceText = Convert.ToString(GetFromSearchLookup(sender, "Purchase Price"))

                        ' An empty purchase price is stored as 0.
                        If priceText = "" Then
                            GlobalModule.SetRowValue(GridView1, Me.col1rate, 0.0)
                        Else
                            GlobalModule.SetRowValue(GridView1, Me.col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                        End If
                    End If
                Catch able As Exception
                    Dim priceText As String

                    priceText = Convert.ToString(GetFromSearchLookup(sender, "Purchase Price"))

                    If priceText = "" Then
                        GlobalModule.SetRowValue(GridView1, Me.col1rate, 0.0)
                    Else
                        GlobalModule.SetRowValue(GridView1, Me.col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                    End If

                End Try
                GlobalModule.SetRowValue(GridView1, Me.colDescription, GetFromSearchLookup(sender, "Description"))
                ' The visible IGST column decides which tax applies. With IGST shown, CGST and
                ' SGST are set to 0; otherwise IGST is set to 0 and CGST/SGST come from the item.
                ' A zero or missing rate is never left over from a previously picked item.
                If colIGST.Visible Then
                    Dim igstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "IGST"))
                    ' The Double is compared against the string "0.00", which VB converts to the
                    ' number 0.
                    If igstRate = "0.00" Then
                        GlobalModule.SetRowValue(GridView1, colIGST, 0.0)
                    Else
                        GlobalModule.SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                    End If

                    GlobalModule.SetRowValue(GridView1, colCGST, 0)
                    GlobalModule.SetRowValue(GridView1, colSGST, 0)
                Else
                    GlobalModule.SetRowValue(GridView1, colIGST, 0)

                    Dim cgstRate As Double
                    cgstRate = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))
                    If cgstRate = "0.00" Then
                        GlobalModule.SetRowValue(GridView1, colCGST, 0.0)
                    Else
                        GlobalModule.SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                    End If


                    Dim sgstRate As Double
                    sgstRate = Convert.ToDouble(GetFromSearchLookup(sender, "SGST"))
                    If sgstRate = "0.00" Then
                        GlobalModule.SetRowValue(GridView1, colSGST, 0)
                    Else
                        GlobalModule.SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                    End If
                End If
                ' CESS is copied in both tax branches.
                Dim cessRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))
                If cessRate = "0.00" Then
                    GlobalModule.SetRowValue(GridView1, colCESS, 0)
                Else
                    GlobalModule.SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
                End If

                ' Moves focus to the third visible column and opens its editor, then back to the
                ' first column. The row is then committed and a fresh row added, so the next item
                ' can be picked straight away.
                Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
                Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(2)
                GridView1.ShowEditor()
                Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
                Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)
                GridView1.ShowEditor()
                GridView1.UpdateCurrentRow()
                GridView1.AddNewRow()
            Else
                GridView1.HideEditor()
                GlobalModule.Msg("Fill Data")
            End If
        Catch ex As Exception
            ' Any other failure in this handler, such as a non-numeric tax rate, ends here with a
            ' generic message, and the row stays partly filled.
            GlobalModule.Msg("Error")
        End Try
    End Sub

    ''' <summary>
    ''' Whenever the row count changes, rows whose item shows "No Item" are removed and column
    ''' formats are reapplied.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Dim row As Integer = 0
        ' Walks backwards so that deleting a row does not shift the indexes of rows still to be
        ' checked.
        For row = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellDisplayText(row, colItem) = "No Item" Then
                GridView1.DeleteRow(row)
            End If
        Next
        For Each cl As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns

            If cl.ColumnType.ToString = "System.DateTime" Then
                cl.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                cl.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            ' Double columns get two-decimal formatting and a summed footer, so totals such as
            ' amounts appear at the grid foot.
            If cl.ColumnType.ToString = "System.Double" Then
                cl.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                cl.DisplayFormat.FormatString = " {0:n2}"
                cl.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                cl.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next
    End Sub
    ''' <summary>
    ''' The "New" caption adds a row and opens the editor on its first visible column; any other
    ''' button removes the selected rows.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        If e.Button.Properties.Caption = "New" Then
            GridView1.AddNewRow()
            Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
            Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim Order_ID As Integer
            ' An empty order ID counts as 0. A row with ID 0 is not queued as deleted, so only
            ' rows carrying an order ID are recorded.
            If Convert.ToString(GridView1.GetFocusedRowCellValue(ColOrder_Id)) = "" Then
                Order_ID = 0
            Else
                Order_ID = CInt(GridView1.GetFocusedRowCellValue(ColOrder_Id))
            End If
            Dim DeletedItem As DeletedList = New DeletedList()
            ' Item and quantity fall back to 0 when blank. CInt throws on non-numeric values, and
            ' no handler in this method catches that.
            DeletedItem.ItemID = If(Convert.ToString(GridView1.GetFocusedRowCellValue(colItem)) = "", 0, CInt(GridView1.GetFocusedRowCellValue(colItem)))
            DeletedItem.ItemQuantity = If(Convert.ToString(GridView1.GetFocusedRowCellValue(colQuantity)) = "", 0, CInt(GridView1.GetFocusedRowCellValue(colQuantity)))
            DeletedItem.OrderID = Order_ID
            If DeletedItem.OrderID <> 0 Then
                iDeletedDictionary.Add(DeletedItem)
            End If
            GridView1.DeleteSelectedRows()
        End If
    End Sub
    ''' <summary>
    ''' Opens the new-business form, then refills the Business table for the current company code so
    ''' lookups read the refreshed rows.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        child(New New_Business(Mode.NewRow, 1), False)
        BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus the spin amount: index 0 adds days, 1 months, 2 years. For
    ''' example, 30 with index 0 gives 30 days after DateEdit1. Any other index leaves DateEdit2
    ''' unchanged, and a non-numeric spin text throws on conversion.
    ''' </summary>
    Sub change()
        Select Case ComboBoxEdit1.SelectedIndex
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

    ''' <summary>
    ''' The ellipsis button opens the period flyout at the cursor and recomputes the date at once
    ''' from the current spin and unit.
    ''' </summary>
    Private Sub DateEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            FlyoutPanel2.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        child(New Add_New_Item(Mode.NewRow, -1), False)
        ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    ''' <summary>
    ''' On first show, validation runs so missing fields are flagged right away. OldValue keeps the
    ''' grid's total amount as it was when the form opened.
    ''' </summary>
    Private Sub New_Purchase_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            TextEdit2.Focus()
            DxValidationProvider1.Validate()
            OldValue = GetTotal(colTotalAmt_)
        Catch ex As Exception
            GlobalModule.Msg("Error")
        End Try
    End Sub

    ''' <summary>
    ''' Pins the item column to the left edge while the option is checked.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked Then
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Pins the total-amount column to the right edge while the option is checked.
    ''' </summary>
    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Shows Type and HSN/SAC together at visible positions 4 and 5, or hides both.
    ''' </summary>
    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked Then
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
    ''' Opens the discount flyout at the cursor. Its entry box is TextEdit15, which
    ''' WindowsUIButtonPanel7_Click reads and which closes the flyout.
    ''' </summary>
    Private Sub RepBtnDiscount_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepBtnDiscount.ButtonClick
        Try
            FlyoutPanel3.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the value in TextEdit15 to the focused row, then recomputes the tax amounts and the
    ''' total. The focused column decides whether the value is a per-unit discount or a total
    ''' discount. An empty box only shows a prompt.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        Try


            If TextEdit15.Text.ToString().Trim() <> "" Then
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' Quantity is rounded to a whole number only for the zero check; a quantity of
                    ' 0.4 rounds to 0 and skips the update.
                    Dim quantity As Double = Math.Round(GlobalModule.GetRowValue(GridView1, colQuantity), 0)
                    If quantity <> 0 Then
                        GlobalModule.SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString()).ToString())
                        ' Per-unit case: the taxable value is kept and the rate is back-derived as
                        ' taxable / quantity + discount. For taxable 900, quantity 10 and discount
                        ' 10, the rate is 100 and the total discount is 100.
                        Dim unitRate As Double = CDbl((Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString())).ToString())
                        GlobalModule.SetRowValue(GridView1, col1rate, unitRate)
                        Dim totaldiscount As Double = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1discount))
                        GlobalModule.SetRowValue(GridView1, colTotalDiscount, totaldiscount)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    Dim quantity As Double = Math.Round(GlobalModule.GetRowValue(GridView1, colQuantity), 0)
                    If quantity <> 0 Then
                        ' Total case: rate = (taxable + total discount) / quantity, and the
                        ' per-unit discount = total / quantity, both rounded to 2. For taxable
                        ' 900, total discount 100 and quantity 10, that gives rate 100 and 10
                        ' each.
                        GlobalModule.SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2).ToString())
                        Dim unitRate = Math.Round((Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                        GlobalModule.SetRowValue(GridView1, col1rate, unitRate)
                        Dim disceach = Math.Round(Convert.ToDouble((GlobalModule.GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                        GlobalModule.SetRowValue(GridView1, col1discount, disceach)
                    End If
                End If
                ' Each tax amount is taxable × rate / 100, rounded to 2. A zero rate leaves the
                ' earlier amount in place. Each tax sits in its own Try, so one failure clears the
                ' input box and the remaining taxes still run.
                Try
                    Dim igstRate As Double
                    igstRate = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGST)), 2)
                    If igstRate <> "0" Then
                        GlobalModule.SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGST)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    Dim cgstRate As Double
                    cgstRate = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGST))
                    If cgstRate <> "0" Then
                        GlobalModule.SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGST)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    Dim sgstRate As Double
                    sgstRate = Me.GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")
                    If sgstRate <> "0" Then
                        GlobalModule.SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colSGST)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    Dim cessRate As Double
                    cessRate = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESS))
                    If cessRate <> "0" Then
                        GlobalModule.SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESS)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try


                ' Line total = taxable value plus the CGST, SGST, IGST and CESS amounts, rounded
                ' to 2. For taxable 900 with CGST and SGST at 9% (81 each), the total is 1062.
                Try
                    GlobalModule.SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colCESSAmt_)), 2))
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                ' The input box is cleared and the flyout closed only on this success path; a
                ' failure elsewhere goes to the outer catch and leaves the flyout open.
                TextEdit15.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                System.Windows.Forms.MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            GlobalModule.Msg("Error")
        End Try
    End Sub
End Class
