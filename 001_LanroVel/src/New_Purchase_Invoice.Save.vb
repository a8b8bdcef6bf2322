' Saving copies each grid row's quantity into its last-quantity cell, writes column totals, tax
' sums, user and period values into the current purchase invoice record, then writes the company,
' invoice and item-list tables to the database in that order. Between the invoice and item writes,
' every item row is stamped with the invoice id. Changing the party lookup turns toolbar buttons
' on or off from the party's role and GST number, and switches between IGST and SGST/CGST columns
' by comparing the party's state with the company state. A separate routine adds one balance
' ledger row through a LINQ data context, built on the party's latest ledger row and the gap
' between the new total and OldValue.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports System.Windows.Forms

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Only the exact text "noclose" keeps the form open. Any other value closes it, but only after
    ''' the item list has been written without an exception.
    ''' </summary>
    Sub save(ByVal noclose As String)
        '========update last quantity feild
        For i As Integer = 0 To GridView1.DataRowCount - 1
            ' After this loop, each item row's last quantity equals its quantity at save time.
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        '=========update last quantity feild end   here
        GridView1.EndUpdate()


        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))

        ' Total Tax is the sum of the four tax column totals. For example, IGST 0, SGST 9, CGST 9
        ' and CESS 0 gives 18.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Tax", _
                                     GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))

        ' Grand Total comes from the text box text, not from a grid column total.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Grand Total", txtGrandtot.Text)
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "User_ID", _UserName)

        Dim MonthNames() As String = New String() {"January", "February", "March", "April", _
                                                   "May", "June", "july", "August", _
                                                   "September", "October", "November", "December"}
        ' Month runs from 1 to 12, so subtracting 1 gives an array index from 0 to 11. A March
        ' date gives index 2, which is "March".
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Month", MonthNames(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Year", DateEdit1.DateTime.Year)

        ' Each table write has its own Try. A failure is reported through ErrorMessage and the
        ' next write still runs.
        Try
            Me.Validate()
            CompanyBindingSource.EndEdit()
            CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        Try
            Me.Validate()
            PurchaseInvoiceBindingSource.EndEdit()
            Purchase_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        ' The id is read after the invoice write and copied into every item row's invoice code.
        ' This links the items to the invoice before the item list is written.
        Dim id = GetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "id")
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, id)
        Next

        Try
            Me.Validate()
            PurchaseInvoiceItemListBindingSource.EndEdit()
            Purchase_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Item_List)
            If noclose <> "noclose" Then Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub TextEdit2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' An empty role leaves the button disabled. The same rule applies to the GST Tin button
        ' below.
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If
        BarButtonItem4.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem4.Tag <> "" Then
            BarButtonItem4.Enabled = True
        Else
            BarButtonItem4.Enabled = False
        End If

        ' When the party's state matches the company state, SGST and CGST columns are shown and
        ' IGST is hidden. Otherwise the reverse applies. The alert only appears once a party is
        ' chosen.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hiden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True
            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visibled", "You're going to sale item to different country")
            End If
        End If

        ' The chosen party's GST Tin and Role are also stored on the current invoice record.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            Me.RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            Me.RibbonControl1.ApplicationDocumentCaption = ""
        End If
        ' With no party chosen, the action panel stays disabled.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            Me.WindowsUIButtonPanel1.Enabled = True
            TextEdit1.Focus()
        Else
            GridView1.SelectAll()
            Me.WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub


    Sub Linq_Management_ForNew()
        Dim db As New DataClasses1DataContext

        ' If the total has not changed, no ledger row is added. For example, OldValue 500 and a
        ' total of 500 returns here.
        If GetTotal(colTotalAmt_) = OldValue Then Return 'if difference not has any amount then return
        ' This finds the latest ledger row by id for this party (Val of the lookup value) and
        ' company. If no such row exists, nothing is inserted.
        Dim lastLedger = (From i In db.Business_Balance_Ledgers Order By i.id Descending Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode).FirstOrDefault
        If lastLedger Is Nothing Then
            Exit Sub
        End If

        Dim ledgerRow = New Business_Balance_Ledger
        With ledgerRow
            .Date = DateEdit1.DateTime
            .Type = "Purchase Item"
            .Note = GetTotal(colTotalAmt_).ToString & " Ruppes credit added"
            If formMode = Mode.EditRow Then
                .Type = "Purchase Item Adjust"
                ' In edit mode, a lower total records the drop as a debit: OldValue 500 and new
                ' total 300 gives a debit of 200. A higher total records the rise as a credit: 300
                ' to 500 gives a credit of 200.
                If OldValue > GetTotal(colTotalAmt_) Then
                    ' remove old* credit (- of new with old total amount) and add debit new - old

                    Dim difference = OldValue - GetTotal(colTotalAmt_)
                    .Note = difference.ToString & " Ruppes cleared from purchase"
                    .Debit = difference
                ElseIf OldValue < GetTotal(colTotalAmt_) Then
                    'Cnvert To Minus * credit (- of new with old total amount) And add credit new - old

                    Dim difference = GetTotal(colTotalAmt_) - OldValue
                    .Note = difference.ToString & " Ruppes added from sale"
                    .Credit = difference
                End If
            End If
            .Doc_No = TextEdit1.Text
            .Company_Code = _CompanyCode
            .Identy = Val(TextEdit2.EditValue)
            ' A new invoice credits its full total.
            If formMode = Mode.NewRow Then .Credit = GetTotal(colTotalAmt_)
            ' This is the closing balance for a new invoice. In edit mode it is replaced below by
            ' the last closing balance plus or minus the difference. With a last closing of 1000
            ' and OldValue 500, a new total of 300 gives 800 and a new total of 700 gives 1200.
            .Closing_Balance = Convert.ToDouble(lastLedger.Closing_Balance) + GetTotal(colTotalAmt_)
            If formMode = Mode.EditRow Then
                If OldValue > GetTotal(colTotalAmt_) Then
                    ' remove old* credit (- of new with old total amount) and add debit new - old

                    Dim difference = OldValue - GetTotal(colTotalAmt_)
                    .Closing_Balance = lastLedger.Closing_Balance + -difference
                ElseIf OldValue < GetTotal(colTotalAmt_) Then
                    'Cnvert To Minus * credit (- of new with old total amount) And add credit new - old

                    Dim difference = GetTotal(colTotalAmt_) - OldValue
                    .Closing_Balance = lastLedger.Closing_Balance + difference
                End If
            End If
        End With
        ' The row is submitted at once through this data context, separately from the table
        ' adapter writes in save.
        db.Business_Balance_Ledgers.InsertOnSubmit(ledgerRow)
        db.SubmitChanges()
    End Sub
End Class
