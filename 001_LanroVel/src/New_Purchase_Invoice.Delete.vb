' Reverses a purchase invoice when the form opens in delete mode. After the user confirms, each
' grid item gets an inventory ledger row that lowers its running stock, and the supplier's
' business balance gets a debit for the invoice total. A second, optional debit can record money
' returned. Both balance postings build on the newest ledger row for the supplier in TextEdit2 and
' the current company. The invoice and item-list tables are then saved through their adapters and
' the form closes, while the remaining handlers only pin, show or hide grid columns and open a
' discount flyout.
Imports DevExpress.XtraBars

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Collects every grid item into iDeletedDictionary, then posts each one against that item's
    ''' newest inventory ledger row (highest id).
    ''' </summary>
    Public Sub deletinginventoryoperation()
        Dim i As Integer
        For i = 0 To GridView1.DataRowCount - 1
            Dim DeletedItem As New DeletedList
            DeletedItem.ItemID = CInt(GridView1.GetRowCellValue(i, colItem))
            DeletedItem.ItemQuantity = CInt(GridView1.GetRowCellValue(i, colQuantity))
            iDeletedDictionary.Add(DeletedItem)
        Next i

        Dim db As New NewsDBMLDataContext

        For Each deleted In iDeletedDictionary

            Dim item As Integer = deleted.ItemID
            Dim itemquantity As Integer = deleted.ItemQuantity

            ' The newest row per item carries its current stock; an item with no ledger history
            ' gets no return row.
            Dim lastInventory As tblinventoryledger = (From k In db.tblinventoryledgers Where k.Item = Val(item) Order By k.id Descending Select k).FirstOrDefault
            If lastInventory Is Nothing = False Then

                Dim lastquantity As Nullable(Of Integer) = lastInventory.Available
                ' New Available is last Available minus the returned quantity, e.g. 50 on hand and
                ' 8 on the invoice gives 42; a null last Available converts to 0, giving -8.
                Dim invLedger As New tblinventoryledger With {.Date = Now, .Doc_No = TextEdit1.Text, .Item = CInt(Val(item)), .Available = Convert.ToInt32(lastquantity) - itemquantity, .Type = "Purchase Item Return", .Note = "<color=red>" & itemquantity.ToString & " " & "Return (Delete Purchase Invoice)", .Counter_Name = GlobalModule.GblCounterName, .User_ID = _UserName}
                db.tblinventoryledgers.InsertOnSubmit(invLedger)
                ' Submitting inside the loop commits each item's row before the next item is read.
                db.SubmitChanges()

            Else

            End If
        Next
    End Sub

    ''' <summary>
    ''' Posts a debit equal to the grid total; if the supplier has no earlier ledger row, nothing is
    ''' written.
    ''' </summary>
    Private Sub deletingbusinessbalance()
        Dim db As New DataClasses1DataContext
        Dim lastLedger As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where Val(i.Identy) = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If lastLedger Is Nothing = True Then Exit Sub
        ' Closing balance falls by the total, e.g. last closing 1000 and total 250 gives 750.
        Dim ledgerRow As New Business_Balance_Ledger With {.Date = DateEdit1.DateTime, .Type = "Purchase Invoice Deleted", .Note = GetTotal(colTotalAmt_).ToString & " Debit added via deleted invoice", .Debit = GetTotal(colTotalAmt_), .Doc_No = TextEdit1.Text, .Company_Code = _CompanyCode, .Identy = CInt(Val(TextEdit2.EditValue)), .Closing_Balance = Convert.ToDouble(lastLedger.Closing_Balance) + (-GetTotal(colTotalAmt_))}
        db.Business_Balance_Ledgers.InsertOnSubmit(ledgerRow)
        db.SubmitChanges()
    End Sub

    ''' <summary>
    ''' Runs the reversal in a fixed order: stock, balance, optional refund, table saves, then
    ''' close; totalamount is the total captured in the Shown handler.
    ''' </summary>
    Public Sub deletingoperatin(ByVal totalamount As Double)
        GlobalModule.WaitStart()
        deletinginventoryoperation()
        deletingbusinessbalance()
        If Question("Dear sir, If you're sure this person had given you money, then may i add debit to him?") = True Then
            Dim db As New DataClasses1DataContext
            ' A fresh query is made here, so the refund builds on the row deletingbusinessbalance
            ' just saved, e.g. 750 - 250 = 500.
            Dim lastLedger As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where Val(i.Identy) = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            If lastLedger Is Nothing = False Then
                Dim ledgerRow As New Business_Balance_Ledger With {.Date = DateEdit1.DateTime, .Type = "Payment Get Back", .Note = totalamount.ToString & " " & "Rupees get back", .Debit = totalamount, .Doc_No = TextEdit1.Text, .Company_Code = _CompanyCode, .Identy = CInt(Val(TextEdit2.EditValue)), .Closing_Balance = Convert.ToDouble(lastLedger.Closing_Balance) + (-totalamount)}
                db.Business_Balance_Ledgers.InsertOnSubmit(ledgerRow)
                db.SubmitChanges()
            End If
        End If

        ' Each table save has its own Try, so a failure on the invoice header still lets the item
        ' list save; errors are only reported and the form closes anyway.
        Try
            Me.Validate()
            PurchaseInvoiceBindingSource.EndEdit()
            Purchase_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice)
        Catch ex As Exception
            GlobalModule.ErrorMessage(ex)
        End Try
        Try
            Me.Validate()
            PurchaseInvoiceItemListBindingSource.EndEdit()
            Purchase_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Item_List)
        Catch ex As Exception
            GlobalModule.ErrorMessage(ex)
        End Try
        GlobalModule.WaitStop()
        Me.Close()
    End Sub

    Private Sub New_Purchase_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Try

            TextEdit2.Focus()
            DxValidationProvider1.Validate()
            ' The total is taken before any ledger work and reused for both debits.
            OldValue = CDbl(GetTotal(colTotalAmt_))
            If formMode = Mode.DeleteRow Then
                ' Declining closes the form without touching any ledger.
                If Question("Are you sure want to delete invoice?") = True Then
                    Msg("W:Keep in mind that associated ledger in business balance and inventory will be post back directly.")
                    deletingoperatin(OldValue)
                Else
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            GlobalModule.ErrorMessage(ex)
        End Try

    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
            colType.Visible = True
            colhsn_sac.Visible = True
            ' Fixed indexes 4 and 5 put the two columns side by side each time they are shown
            ' again.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

    Private Sub RepBtnDiscount_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepBtnDiscount.ButtonClick
        Try
            ' The flyout opens at the mouse position, and any exception from showing it is
            ' ignored.
            FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
        Catch ex As Exception

        End Try

    End Sub

End Class
