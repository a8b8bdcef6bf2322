' Records the accounting side of a sale for the invoice in the focused GridView1 row, reading the
' grand total, invoice ID and business cell from that row and the payment type from RadioGroup2.
' Save_StaffMaster writes a running cash balance per counter and user, Save_PaymentOption writes
' the payment record and, for a linked business, a ledger credit and a receipt whose number comes
' from GETCODE_Receipt. The grid button handler opens either the detailed payment panel or Panel2
' for unpaid rows. Each routine catches its own exceptions and appends them to Setting\log.txt
' under the startup folder.
Imports System.IO
Imports DevExpress.XtraGrid
Partial Public Class FrmSaleRecord_Print
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Save_StaffMaster()
        Try
            Dim db As New DataClasses1DataContext
            ' Latest staff entry for this user, company and global counter, chosen by highest ID;
            ' Nothing when the user has no entry yet.
            Dim lastUserEntry As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
            ' Strips the release build folder from the startup path so the counter file is looked
            ' for beside the project root when run from that folder.
            Dim path As String = Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim fileName As String = (path & "\BillingCounter.txt")
            Dim billingCounter As String = ""
            If File.Exists(path & "\BillingCounter.txt") Then
                Using sr As TextReader = New StreamReader(fileName)
                    ' Only the first line of the file is used as the counter name; if the file is
                    ' missing the counter stays an empty string.
                    billingCounter = sr.ReadLine  'BillingCountet readline from txt file
                End Using
            End If
            ' Unlike lastUserEntry this ignores the user, so serial numbers run across all users
            ' of the company and counter.
            Dim lastCounterEntry As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
            Dim staffEntry As New Tbl_StaffMaster
            ' Only cash sales reach the staff cash record; any other payment type leaves the
            ' method without writing anything.
            If RadioGroup2.Text = "Cash" Then
                With staffEntry
                    If lastCounterEntry IsNot Nothing Then
                        ' Continues the counter's serial, for example a last Sr_No of 41 gives 42;
                        ' a counter with no entries starts at 1.
                        .Sr_No = lastCounterEntry.Sr_No + 1
                    Else
                        .Sr_No = 1
                    End If
                    .P_Date = Date.Now
                    .Billing_Counter = billingCounter
                    .UserName = _UserName
                    .Type = "BUY"
                    .Amount = Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                    .Cr_Dr = "CR"
                    ' lastUserEntry is the latest entry for this user, company and counter; when
                    ' present, its closing amount opens the new entry.
                    If lastUserEntry IsNot Nothing Then
                        .Opening_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount)
                        .Sift_No = lastUserEntry.Sift_No
                    End If
                    ' Running balance: with an opening amount of 500 and a grand total of 120 the
                    ' closing amount is 620.
                    .Closing_Amount = Convert.ToDouble(.Opening_Amount) + Convert.ToDouble(GetRowValue(GridView1, colGrandTotal)) 'Use For Closing Balnce
                    .Remark = ""
                    .Doc_No = GetRowValue(GridView1, colInvoiceID)
                    .Company_Code = _CompanyCode
                End With
                ' Nothing is written until SubmitChanges, so an exception before it leaves the
                ' table untouched.
                db.Tbl_StaffMasters.InsertOnSubmit(staffEntry)
                db.SubmitChanges()
            End If
        Catch ex As Exception
            Dim errorfilepath As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(errorfilepath, System.Environment.NewLine & "---Pos Save Staff Master---" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Public Sub Save_PaymentOption()
        Try
            Dim db As New DataClasses1DataContext
            ' The payment record is inserted and submitted on its own, so it stays saved even if
            ' the ledger or receipt steps below fail.
            Dim payment As New tblPaymentOption
            With payment
                .Company_Code = _CompanyCode
                .User_ID = _UserName
                .Amount = Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                .PayType = RadioGroup2.Text.ToString
                .Detail = ""
                .Tra_ID = ""
                .Invoice_ID = GetRowValue(GridView1, colInvoiceID)
                .Counter_Name = GblCounterName
            End With
            db.tblPaymentOptions.InsertOnSubmit(payment)
            db.SubmitChanges()

            ' Ledger and receipt rows are only made when the row carries a business value; a blank
            ' value skips both.
            If GetRowValue(GridView1, colSaleInvoice_BusinessName).ToString <> "" Then

                ' Val reads the leading number of the business cell, which is matched against
                ' Identy to find that business's latest ledger row by highest id.
                Dim lastLedger As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(GetRowValue(GridView1, colSaleInvoice_BusinessName)) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault

                If lastLedger IsNot Nothing Then
                    Dim ledgerEntry As New Business_Balance_Ledger
                    ' On-account sales add no credit here, and a business with no earlier ledger
                    ' row gets no new one either.
                    If RadioGroup2.Text <> "ON A/C" Then
                        With ledgerEntry
                            .Date = Date.Now
                            .Type = "Sale Item"
                            .Note = Convert.ToDouble(GetRowValue(GridView1, colGrandTotal)).ToString + "Ruppes Credit added"
                            .Doc_No = GetRowValue(GridView1, colInvoiceID)
                            .Company_Code = _CompanyCode
                            .Identy = Val(GetRowValue(GridView1, colSaleInvoice_BusinessName)) 'Identy is used for BusinessID
                            .Credit = Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                            ' Carries the previous closing balance forward, for example 1000 plus
                            ' a grand total of 250 gives 1250.
                            .Closing_Balance = Convert.ToDouble(lastLedger.Closing_Balance) + Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                        End With
                        db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                        db.SubmitChanges()
                    End If
                End If
                Dim rcpt As New tblReceipt
                ' The receipt depends only on the payment type, not on whether a ledger row was
                ' found above.
                If RadioGroup2.Text <> "ON A/C" Then
                    With rcpt
                        .BusinessName = Val(GetRowValue(GridView1, colSaleInvoice_BusinessName))
                        .Date = Date.Now
                        .Amount = Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                        .PaymentMethod = RadioGroup2.Text.ToString
                        .CompanyCode = _CompanyCode
                        ' Getting the number also advances the company's stored last receipt
                        ' value, so each call consumes one number.
                        .ReceiptNumber = GETCODE_Receipt()
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                        .Invoice_No = GetRowValue(GridView1, colInvoiceID)
                    End With
                    db.tblReceipts.InsertOnSubmit(rcpt)
                    db.SubmitChanges()
                End If
            End If

        Catch er As Exception
            Dim errorfilepath As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(errorfilepath, System.Environment.NewLine & "---Pos Save_PaymentOption---" & Environment.NewLine + er.ToString + er.StackTrace.Substring(er.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Public Function GETCODE_Receipt()
        Dim receiptCode As String
        Dim lastReceipt As Integer
        ' Builds a zero-padding format as long as _InvoiceLength, for example five zeros when the
        ' length is 5.
        Dim sbZero As New System.Text.StringBuilder
        For i = 1 To _InvoiceLength
            sbZero.Append("0")
        Next
        lastReceipt = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last"))
        ' The incremented value is written back to the company binding before formatting, so the
        ' next call continues from it.
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", lastReceipt + 1)
        ' With a last value of 41 and five zeros the code is _NewReceiptPrefix followed by 00042.
        receiptCode = _NewReceiptPrefix & String.Format("{0:" & sbZero.ToString & "}", lastReceipt + 1)
        Return receiptCode
    End Function

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        Try
            ' Rows already marked Paid ignore the button.
            If GetRowValue(GridView1, ColIspaid).ToString <> "Paid" Then
                If ChkPayOption.Checked = True Then
                    ' Stores the total and the discount for the payment panel and rebinds
                    ' GridControl4 to a fresh detail table from PayDetailTable.
                    Gbl_Amount = GetRowValue(GridView1, colGrandTotal)
                    dtDetail = PayDetailTable()
                    GridControl4.DataSource = dtDetail
                    lblDiscount.Text = GetRowValue(GridView1, colTotalDiscount)
                    PnlPaymentOption.BringToFront()
                    PnlPaymentOption.Visible = True
                Else
                    ' Without the payment option check box, the simpler Panel2 is shown instead.
                    Panel2.Visible = True
                End If
            End If

        Catch ex As Exception
            Dim errorfilepath As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(errorfilepath, System.Environment.NewLine & "RepositoryItemButtonEdit1_ButtonClick" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
