' Two button handlers settle the sale invoice selected in GridView1. Each one marks the linked
' table as "Paid Table" when the row has a nonzero table ID and sets the invoice's Ispaid to
' "Paid". It then runs the form's saving routines, prints with Reporting and refreshes.
' SimpleButton4 runs only when the payments in GridView6 add up to the grand total, and it writes
' the dtDetail payment rows itself, adding ledger credits and receipts for a business customer.
' WaitStart and WaitStop wrap the work, and any exception stops the wait and is shown in a message
' box.
Imports DevExpress.XtraReports.UI
Imports Bunifu

Partial Public Class FrmSaleRecord_Print
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Settles with no check of the payment total, and saves payments through Save_PaymentOption
    ''' and Save_StaffMaster instead of the dtDetail loop used by SimpleButton4.
    ''' </summary>
    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        Try
            WaitStart()
            Dim dbNews As New NewsDBMLDataContext
            ' A table ID of 0 means the sale has no table, so the table update is skipped.
            If Convert.ToInt32(GetRowValue(GridView1, ColTable_ID)) <> 0 Then

                Dim tableRow As tblTable_Master = (From i As tblTable_Master In dbNews.tblTable_Masters Where i.Table_ID = Convert.ToInt32(GetRowValue(GridView1, ColTable_ID))).ToList()(0)
                With tableRow
                    .Type = "Paid Table"
                End With
                ' A failed table save is swallowed, so the invoice is still marked paid.
                Try
                    dbNews.SubmitChanges()
                Catch
                End Try
            End If

            Dim db As New DataClasses1DataContext
            ' If no invoice matches, indexing the empty list throws to the outer Catch after the
            ' table may already be saved.
            Dim invoice As Sale_Invoice = (From i As Sale_Invoice In db.Sale_Invoices Where i.id = Val(GetRowValue(GridView1, colid))).ToList()(0)
            With invoice
                .Ispaid = "Paid"

            End With
            Try
                db.SubmitChanges()
            Catch
                ' Rethrowing sends the error to the outer handler, so inventory, payments and
                ' printing are all skipped.
                Throw
            End Try
            saveinventory()
            Linq_Management_ForNew()
            Save_StaffMaster()
            Save_PaymentOption()
            Reporting(GetRowValue(GridView1, colid))
            Panel2.Visible = False

            refresh()
            WaitStop()

        Catch ex As Exception
            WaitStop()
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            ' The footer sum of GridView6's Amount column is the total of the entered payments.
            Dim totalPaid As Double = Convert.ToDouble(GridView6.Columns("Amount").SummaryItem.SummaryValue)
            ' Both sides are compared as Decimal, so 250 paid against a grand total of 250.00 goes
            ' ahead. A total of 249.99 does nothing and shows no message.
            If Convert.ToDecimal(totalPaid) = Convert.ToDecimal(Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))) Then
                WaitStart()
                Dim dbNews As New NewsDBMLDataContext
                If Convert.ToInt32(GetRowValue(GridView1, ColTable_ID)) <> 0 Then

                    Dim tableRow As tblTable_Master = (From i As tblTable_Master In dbNews.tblTable_Masters Where i.Table_ID = Convert.ToInt32(GetRowValue(GridView1, ColTable_ID))).ToList()(0)
                    With tableRow
                        .Type = "Paid Table"
                    End With
                    Try
                        dbNews.SubmitChanges()
                    Catch
                    End Try
                End If
                Dim db As New DataClasses1DataContext
                Dim invoice As Sale_Invoice = (From i As Sale_Invoice In db.Sale_Invoices Where i.id = Val(GetRowValue(GridView1, colid))).ToList()(0)
                With invoice
                    .Ispaid = "Paid"

                End With
                Try
                    db.SubmitChanges()
                Catch
                    Throw
                End Try
                saveinventory()
                Save_StaffMaster1()
                Linq_Management_ForNew()
                ' Each payment row is committed on its own, so a failure partway keeps the rows
                ' already saved.
                For Each row As DataRow In dtDetail.Rows
                    Dim payment As New tblPaymentOption
                    With payment
                        .Company_Code = _CompanyCode
                        .User_ID = _UserName
                        .Amount = Convert.ToDouble(row("Amount"))
                        .PayType = row("PayType").ToString()
                        .Detail = row("Detail").ToString()
                        .Tra_ID = row("Tra_ID").ToString()
                        .Invoice_ID = GetRowValue(GridView1, colInvoiceID)
                        .Counter_Name = GblCounterName
                    End With
                    db.tblPaymentOptions.InsertOnSubmit(payment)
                    db.SubmitChanges()
                Next

                ' An empty business name marks a walk-in sale, so no ledger entries or receipts
                ' are written.
                If GetRowValue(GridView1, colSaleInvoice_BusinessName).ToString <> "" Then

                    ' The newest ledger row for this business and company, ordered by id, gives
                    ' the starting closing balance.
                    Dim ledger As Business_Balance_Ledger = (From i As Business_Balance_Ledger In db.Business_Balance_Ledgers Where i.Identy = Val(GetRowValue(GridView1, colSaleInvoice_BusinessName)) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault()
                    ' When the business has no earlier ledger row, no credits are written, but the
                    ' receipts below are still created.
                    If ledger IsNot Nothing Then
                        For Each rowreceipt As DataRow In dtDetail.Rows
                            Dim ledgerEntry As New Business_Balance_Ledger
                            ' ONAC and LAY OFF payments add no credit to the business balance.
                            If rowreceipt("PayType") <> "ONAC" AndAlso rowreceipt("PayType") <> "LAY OFF" Then
                                With ledgerEntry
                                    .Date = DateTime.Now
                                    .Type = "Sale Item"
                                    .Note = rowreceipt("Amount").ToString & "Ruppes Credit added"
                                    .Doc_No = GetRowValue(GridView1, colInvoiceID)
                                    .Company_Code = _CompanyCode
                                    .Identy = Val(GetRowValue(GridView1, colSaleInvoice_BusinessName))
                                    .Credit = Convert.ToDouble(rowreceipt("Amount"))
                                    ' Each credit is added to the balance of the previous row,
                                    ' so a closing balance of 100 with rows of
                                    ' 30 and 20 gives entries of 130 and 150.
                                    .Closing_Balance = Convert.ToDouble(ledger.Closing_Balance) + Convert.ToDouble(rowreceipt("Amount"))

                                End With
                                db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                                db.SubmitChanges()
                                ' The entry just saved becomes the base for the next row's
                                ' balance.
                                ledger = ledgerEntry
                            End If
                        Next
                    End If
                    For Each rowreceipt As DataRow In dtDetail.Rows
                        Dim objreceipt As New tblReceipt
                        ' The same PayType filter as the ledger loop, so receipts match the
                        ' credited rows.
                        If rowreceipt("PayType") <> "ONAC" AndAlso rowreceipt("PayType") <> "LAY OFF" Then
                            With objreceipt
                                .BusinessName = Val(GetRowValue(GridView1, colSaleInvoice_BusinessName))
                                .Date = DateTime.Now
                                .Amount = Convert.ToDouble(rowreceipt("Amount"))
                                .PaymentMethod = rowreceipt("PayType").ToString()

                                .CompanyCode = _CompanyCode
                                ' GETCODE_Receipt runs once for each receipt, after the previous
                                ' receipt has been submitted.
                                .ReceiptNumber = GETCODE_Receipt()
                                .Counter_Name = GblCounterName
                                .User_ID = _UserName
                                .Invoice_No = GetRowValue(GridView1, colInvoiceID)
                            End With
                            db.tblReceipts.InsertOnSubmit(objreceipt)
                            db.SubmitChanges()
                        End If
                    Next
                End If

                Reporting(GetRowValue(GridView1, colid))
                refresh()
                WaitStop()
                ' The payment panel is hidden only on success, so after an error it stays open for
                ' another try.
                PnlPaymentOption.Visible = False
            End If

        Catch ex As Exception
            WaitStop()
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
