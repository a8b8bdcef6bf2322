' Fills and maintains the line-item grid of a purchase invoice form, and writes reversal entries
' to the ledgers when an invoice is deleted. Picking an item in the search lookup copies its type,
' HSN/SAC, discount, rate, description and tax rates into the focused row, commits the row and
' opens a new one. Rows removed through the button panel are queued in iDeletedDictionary.
' deletinginventoryoperation then adds every remaining grid row to the same list and posts one
' inventory return per entry. deletingbusinessbalance offsets the invoice total against the
' business's latest balance, and change derives the due date in DateEdit2.
Imports System.Data.Linq.SqlClient
Imports System.ServiceModel.Channels
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns

Imports DevExpress.Utils

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs only when DxValidationProvider1 passes. Otherwise the editor is closed and the user is
    ''' asked to fill data. Any exception outside the inner Try blocks shows "Error" and skips the
    ''' remaining steps, including adding the next row.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        Try
            If DxValidationProvider1.Validate Then
                Dim itemText As String 'declare
                Dim cessRate As Double
                itemText = GridView1.GetFocusedRowCellDisplayText(colItem) 'find item code
                SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
                Try ' checking item date
                    ' A missing or unconvertible ExpireDate throws into the empty Catch, so no
                    ' warning appears and the row is still filled.
                    If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                        Msg("W:Item Date expired")

                    End If
                Catch ex As Exception

                End Try
                SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
                SetRowValue(GridView1, colQuantity, 1) 'add quantity
                Dim discountText As String = Convert.ToString(GetFromSearchLookup(sender, "Discount"))
                ' An empty Discount becomes 0.0 so later arithmetic on col1discount has a number
                ' to work with.
                If discountText = "" Then
                    SetRowValue(GridView1, col1discount, 0.0) 'this part use for add discount
                Else
                    SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))  'this part use for add discount
                End If
                Try 'find rate and add to gridview
                    ' If this flag or any conversion below throws, the Catch falls back to storing
                    ' the raw Purchase Price, exactly as the non-inclusive branch does.
                    If GetFromSearchLookup(sender, "Purchase Include Tax") = True Then
                        Dim priceWithoutTax As Double
                        priceWithoutTax = 0
                        Dim purchaseRate As Double
                        purchaseRate = 0
                        ' Strips tax using the IGST percentage. For example, price 118 with IGST
                        ' 18 gives 118 / 1.18 = 100.
                        priceWithoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Purchase Price")) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST"))) / 100)
                        ' The rate becomes discount × quantity + tax-free price, rounded to 2
                        ' places. Quantity was just set to 1, so discount 5 with the 100 above
                        ' gives 105.
                        purchaseRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + priceWithoutTax), 2)
                        SetRowValue(GridView1, col1rate, purchaseRate.ToString)
                        Dim purchaseRateText As String
                        purchaseRateText = purchaseRate.ToString
                        ' Tells the user that the stored rate differs from the item's listed
                        ' price.
                        alert(Me, "Purchase value included", "This item current prise is " & GetFromSearchLookup(sender, "Purchase Price").ToString & ". But now it is " & purchaseRateText)
                    Else
                        Dim priceText As String = Convert.ToString(GetFromSearchLookup(sender, "Purchase Price"))
                        If priceText = "" Then
                            SetRowValue(GridView1, col1rate, 0.0)
                        Else
                            SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                        End If
                    End If
                Catch ex As Exception
                    Dim priceText As String = Convert.ToString(GetFromSearchLookup(sender, "Purchase Price"))
                    If priceText = "" Then
                        SetRowValue(GridView1, col1rate, 0.0)
                    Else
                        SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                    End If
                End Try
                SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description")) 'add description
                ' The visibility of the IGST column chooses the tax mode. Visible means IGST only,
                ' with CGST and SGST zeroed. Hidden means CGST and SGST, with IGST zeroed.
                If colIGST.Visible Then
                    Dim igstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "IGST"))
                    ' The string "0.00" is converted to a number for this comparison, so any zero
                    ' rate writes a literal 0.0 instead of the lookup value.
                    If igstRate = "0.00" Then
                        SetRowValue(GridView1, colIGST, 0.0)
                    Else
                        SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST")) 'add igst
                    End If
                    SetRowValue(GridView1, colCGST, 0) 'add cgst
                    SetRowValue(GridView1, colSGST, 0) 'add sgst
                Else
                    SetRowValue(GridView1, colIGST, 0) ' add igst
                    Dim cgstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "CGST"))
                    If cgstRate = "0.00" Then
                        SetRowValue(GridView1, colCGST, 0.0)  'add cgst
                    Else
                        SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST")) 'add cgst
                    End If
                    Dim sgstRate As Double = Convert.ToDouble(GetFromSearchLookup(sender, "SGST"))
                    If sgstRate = "0.00" Then
                        SetRowValue(GridView1, colSGST, 0) 'add sgst
                    Else
                        SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST")) 'add sgst
                    End If
                End If
                ' CESS is filled in both tax modes. A value that cannot be converted to Double
                ' ends the whole handler in the outer Catch.
                cessRate = Convert.ToDouble(GetFromSearchLookup(sender, "CESS"))
                If cessRate = "0.00" Then
                    SetRowValue(GridView1, colCESS, 0) 'add cess
                Else
                    SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS")) 'add cess
                End If

                ' Moves focus to the third visible column and then back to the first, opening the
                ' editor each time, before UpdateCurrentRow commits the row and AddNewRow starts
                ' the next one.
                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                GridView1.ShowEditor()

                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                GridView1.ShowEditor()
                GridView1.UpdateCurrentRow()
                GridView1.AddNewRow()
            Else
                GridView1.HideEditor()
                Msg("Fill Data")
            End If
        Catch ex As Exception
            Msg("Error")
        End Try
    End Sub
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        ' Walks backwards so that deleting a row does not shift the indexes still to be visited.
        ' Any row whose item displays as "No Item" is removed.
        For i = GridView1.RowCount - 1 To 0 Step -1 'check row value set but not showing in rowcount delete it.
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next
        ' Reapplied on every row count change. DateTime columns get a long date format, and Double
        ' columns get two decimals plus a Sum footer.
        For Each gCol As GridColumn In GridView1.Columns
            If gCol.ColumnType.ToString() = "System.DateTime" Then
                gCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                gCol.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If gCol.ColumnType.ToString() = "System.Double" Then
                gCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

                gCol.DisplayFormat.FormatString = " {0:n2}"

                gCol.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum

                gCol.SummaryItem.DisplayFormat = " {0:n2}"

            End If
        Next

    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As System.Object, ByVal e As ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' A button captioned "new" opens a fresh row with the item column in edit mode. Any other
        ' button deletes the selected rows.
        If e.Button.Properties.Caption = "new" Then  'add new row because we use itemselection column
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim InvoiceCode As Integer
            ' An empty invoice code is treated as 0.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode) = Nothing Then
                InvoiceCode = 0
            Else
                InvoiceCode = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If
            Dim DeletedItem As New DeletedList With {
            .ItemID = GridView1.GetFocusedRowCellValue(colItem),
            .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity),
            .InvoicrID = InvoiceCode}
            ' Only rows with a nonzero invoice code are queued for inventory reversal. Rows
            ' without one are dropped from the grid without being recorded.
            If DeletedItem.InvoicrID <> 0 Then iDeletedDictionary.Add(DeletedItem)
            GridView1.DeleteSelectedRows()
        End If

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' After Child is called with the new-business form, the Business table is refilled for the
        ' current company so the lookup can show the new entry.
        Child(New New_Business(Mode.NewRow, -1), False)
        BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub
    ''' <summary>
    ''' Sets DateEdit2 from DateEdit1 plus the SpinEdit1 amount, with the unit chosen by
    ''' ComboBoxEdit1: index 0 is days, 1 months, 2 years. For example, 30 with index 1 adds 30
    ''' months. Any other index leaves DateEdit2 unchanged, and non-numeric spin text throws from
    ''' CDbl or CInt.
    ''' </summary>
    Public Sub change()
        Select Case ComboBoxEdit1.SelectedIndex
            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(CDbl(SpinEdit1.Text))
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(CInt(SpinEdit1.Text))
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(CInt(SpinEdit1.Text))
        End Select

    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()


    End Sub

    Private Sub DateEdit2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the glyph button opens the flyout at the cursor. It then focuses the spin editor
        ' and recomputes the date immediately.
        If e.Button.Kind = ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub



    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Same pattern as the business button: after the new-item form, the Item table is refilled
        ' so the lookup includes the new item.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    ''' <summary>
    ''' Appends every grid data row to iDeletedDictionary, without an invoice code. The list then
    ''' holds both these rows and any rows queued earlier by the delete button, and each entry
    ''' produces its own return.
    ''' </summary>
    Public Sub deletinginventoryoperation()
        For i = 0 To GridView1.DataRowCount - 1 'declare all deleted items into class for backup purpose
            Dim DeletedItem As New DeletedList With {
                    .ItemID = GridView1.GetRowCellValue(i, colItem),
                    .ItemQuantity = GridView1.GetRowCellValue(i, colQuantity)}
            iDeletedDictionary.Add(DeletedItem)
        Next
        Dim db As New NewsDBMLDataContext
        For Each deleted As DeletedList In iDeletedDictionary
            Dim ItemCode, ItemQty As Integer
            ItemCode = deleted.ItemID
            ItemQty = deleted.ItemQuantity
            ' The latest ledger row for the item, by highest id, supplies the current Available
            ' quantity. Items with no ledger history are skipped.
            Dim lastInventory = (From i In db.tblinventoryledgers
              Where i.Item = Val(ItemCode)
              Order By i.id Descending
              Select i).FirstOrDefault

            If lastInventory IsNot Nothing Then
                Dim tmpAvalQnty As Integer? = lastInventory.Available
                ' Available is the last Available minus the quantity returned. For example, 10
                ' available and a quantity of 3 gives 7. The Note carries a red color tag for
                ' display.
                Dim invLedger As New tblinventoryledger With {
                                    .Date = Now,
                                    .Doc_No = TextEdit1.Text,
                                    .Item = Val(deleted.ItemID),
                                    .Available = tmpAvalQnty - ItemQty,
                                    .Type = "Purchase Item Return",
                                    .Note = "<color=red>" & ItemQty.ToString & " Return (Delete Purchase Invoice)",
                                    .Counter_Name = GblCounterName,
                                    .User_ID = _UserName}
                db.tblinventoryledgers.InsertOnSubmit(invLedger)
                ' Changes are submitted once per entry, so the next entry for the same item reads
                ' the row just inserted.
                db.SubmitChanges()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Uses the business in TextEdit2 within the current company. If that business has no earlier
    ''' balance entry, nothing is written.
    ''' </summary>
    Private Sub deletingbusinessbalance()
        Dim db As New DataClasses1DataContext
        Dim lastLedger = (From i In db.Business_Balance_Ledgers
                  Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode
                  Order By i.id Descending
                  Select i).FirstOrDefault

        If lastLedger Is Nothing Then
            Return
        Else

            ' The grid's total is recorded as Debit and subtracted from the last closing balance.
            ' For example, a closing balance of 5000 with a total of 1200 gives 3800.
            Dim ledgerRow As New Business_Balance_Ledger With {
               .Date = DateEdit1.DateTime,
               .Type = "Purchase Invoice Deleted",
               .Note = GetTotal(colTotalAmt_).ToString & " Debit" & " added via deleted invoice",
               .Debit = GetTotal(colTotalAmt_),
               .Doc_No = TextEdit1.Text,
               .Company_Code = _CompanyCode,
               .Identy = Val(TextEdit2.EditValue),
               .Closing_Balance = lastLedger.Closing_Balance + (-GetTotal(colTotalAmt_))}


            db.Business_Balance_Ledgers.InsertOnSubmit(ledgerRow)
            db.SubmitChanges()
        End If
    End Sub


End Class
