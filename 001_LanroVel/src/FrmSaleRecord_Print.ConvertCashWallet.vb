' Switches the payment type of the invoice selected in GridView1 between cash and wallet, in the
' direction chosen in CmbLayout. The handler first checks that the invoice has exactly one payment
' option row and that its PayType matches the side being converted from. It then writes a ledger
' row to Tbl_StaffMasters that moves the running balance by the invoice's grand total. After that,
' in a separate data context, it rewrites the payment option's PayType and the PaymentMethod of
' the invoice's last receipt. Errors are appended to Setting\log.txt under the startup folder, and
' only the second step also passes them to ErrorMessage.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.IO.Ports
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports System.Drawing.Text
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class FrmSaleRecord_Print
    Inherits XtraForm

#Region "Convert To Wallet Cash"
    ''' <summary>
    ''' Each conversion runs as two independent try blocks in order: the ledger insert, then the
    ''' PayType and receipt update. A failure in the first is only logged, so the second still runs,
    ''' and the invoice can change type without a matching ledger row.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            Dim dbc As New DataClasses1DataContext
            ' The invoice key is read from the focused grid row and compared as text. Every
            ' payment option row for it is loaded so the count below can be checked.
            Dim payments As List(Of tblPaymentOption) = (From i In dbc.tblPaymentOptions Where i.Invoice_ID = GetRowValue(GridView1, colInvoiceID).ToString Select i).ToList
            Dim payTypes As New ArrayList
            For Each i As tblPaymentOption In payments
                payTypes.Add(i.PayType)
            Next
            ' Exactly one payment option row is required, because the update further down edits
            ' only the first row its query returns.
            If payTypes.Count = 1 Then
                Dim payType As String
                ' With one entry, this leaves payType holding its PayType.
                For Each i In payTypes
                    payType = i.ToString
                Next
                ' Any other CmbLayout text matches neither branch, so nothing is written and no
                ' message is shown.
                If CmbLayout.Text = "Cash -> Wallet" Then
                    ' The comparison ignores case, so "cash" or "Cash" also qualify. Any other
                    ' value falls through to the warning.
                    If payType.ToUpper = "CASH" Then
                        Try
                            Dim db As New DataClasses1DataContext
                            ' Latest ledger row for this user, company and counter. Its
                            ' Closing_Amount, when present, becomes the new Opening_Amount.
                            Dim lastUserEntry As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters
                                                                    Where i.UserName = _UserName _
                                                            And i.Company_Code = _CompanyCode _
                                                   And i.Billing_Counter = GblCounterName
                                                                    Order By i.ID Descending
                                                                    Select i).FirstOrDefault

                            ' Removing the Release build path makes the counter file resolve to
                            ' the project folder when run from there. From any other folder the
                            ' startup path is used unchanged.
                            Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
                            Dim counterFilePath As String = appFolder & "\BillingCounter.txt"
                            Dim billingCounter As String = ""
                            ' When the file is missing, billingCounter stays empty. When the file
                            ' is empty, ReadLine gives Nothing. Either value is stored as is.
                            If System.IO.File.Exists(appFolder & "\BillingCounter.txt") Then
                                Using reader As TextReader = New StreamReader(counterFilePath)
                                    billingCounter = reader.ReadLine
                                End Using
                            End If

                            ' Unlike lastUserEntry, this lookup ignores the user, so Sr_No runs in
                            ' one sequence per company and counter across all staff.
                            Dim lastCounterEntry As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters
                                                                  Where i.Company_Code = _CompanyCode _
                                                          And i.Billing_Counter = GblCounterName
                                                                  Order By i.ID Descending
                                                                  Select i).FirstOrDefault

                            Dim staffEntry As New Tbl_StaffMaster
                            With staffEntry
                                ' Sr_No is one past the value on the highest-ID row, e.g. a last
                                ' Sr_No of 41 gives 42. The first row for a company and counter
                                ' gets 1.
                                If lastCounterEntry IsNot Nothing Then
                                    .Sr_No = lastCounterEntry.Sr_No + 1
                                Else
                                    .Sr_No = 1
                                End If

                                .P_Date = Date.Now
                                ' The stored counter name comes from the file, while both lookups
                                ' match on GblCounterName. Later lookups find this row only when
                                ' the two values are equal.
                                .Billing_Counter = billingCounter
                                .UserName = _UserName
                                .Type = "Adjust"
                                .Amount = Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                                .Cr_Dr = "DR"
                                ' With no earlier row for this user, Opening_Amount and Sift_No
                                ' are left unset, and the closing calculation below treats the
                                ' opening as 0.
                                If lastUserEntry IsNot Nothing Then
                                    .Opening_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount)
                                    .Sift_No = lastUserEntry.Sift_No
                                End If
                                ' A DR entry lowers the balance: an opening of 500 with a grand
                                ' total of 120 gives a closing amount of 380.
                                .Closing_Amount = Convert.ToDouble(.Opening_Amount) - Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                                .Remark = "Cash To Wallet"
                                .Doc_No = GetRowValue(GridView1, colInvoiceID)
                                .Company_Code = _CompanyCode
                            End With
                            db.Tbl_StaffMasters.InsertOnSubmit(staffEntry)
                            ' The insert is committed on its own context before the payment option
                            ' is touched, so it stays saved even if the later update fails.
                            db.SubmitChanges()


                        Catch ex As Exception

                            ' This failure is only logged. No message is shown, and execution goes
                            ' on to the PayType update.
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "---FrmSaleRecord_Print Cash to Wallet---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                        End Try

                        Try
                            ' This is a fresh context, so changes submitted here are tracked apart
                            ' from the ledger insert above.
                            Dim dbd As New DataClasses1DataContext
                            ' ToList()(0) throws if the row is gone by now. The catch below then
                            ' skips the success message, logs the error and shows it.
                            Dim payOption As tblPaymentOption = (From cust In dbd.tblPaymentOptions Where cust.Invoice_ID = GetRowValue(GridView1, colInvoiceID).ToString()).ToList()(0)
                            payOption.PayType = "WALLET"
                            ' Save errors go on to the catch below, so no success message appears
                            ' when PayType was not saved.
                            Try
                                dbd.SubmitChanges()
                            Catch ex As Exception
                                Throw
                            End Try

                            ' Receipts are matched on Invoice_No against the same grid value.
                            ' Count runs as a query before any rows are loaded.
                            Dim receipts = From i In dbd.tblReceipts
                            Dim invoiceReceipts = From j In receipts Where j.Invoice_No = GetRowValue(GridView1, colInvoiceID).ToString

                            Dim receiptCount = invoiceReceipts.Count
                            Dim lastReceipt As Object
                            If receiptCount = 0 Then
                                lastReceipt = Nothing
                            Else

                                receipts = invoiceReceipts.ToList.AsQueryable
                                ' The list is loaded in memory first. With no Order By, Last takes
                                ' the final row in whatever order the database returned them.
                                lastReceipt = receipts.Last
                            End If

                            If lastReceipt IsNot Nothing Then
                                ' lastReceipt is typed Object, so PaymentMethod is bound at run time and
                                ' needs Option Strict Off.
                                lastReceipt.PaymentMethod = "WALLET"
                                Try
                                    dbd.SubmitChanges()
                                Catch ex As Exception
                                    Throw
                                End Try
                            End If

                            ' This is reached only when the PayType save, and the receipt save if
                            ' a receipt exists, both succeed. The outcome of the ledger step does
                            ' not affect it.
                            XtraMessageBox.Show("Convert to Cash to Wallet", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Catch ex1 As Exception
                            ' Besides going to ErrorMessage, the same failure is appended to the
                            ' log under the Cash to Wallet heading.
                            ErrorMessage(ex1)
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "---FrmSaleRecord_Print Cash to Wallet---" & Environment.NewLine & ex1.ToString & ex1.StackTrace.Substring(ex1.StackTrace.LastIndexOf("c")))
                        End Try
                    Else
                        ' This is shown when the invoice's single PayType is not CASH, and no rows
                        ' are changed.
                        XtraMessageBox.Show("Please Check The Type.Not Cash Type.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                ElseIf CmbLayout.Text = "Wallet -> Cash" Then

                    ' This branch mirrors the cash branch with the direction of every change
                    ' reversed.
                    If payType.ToUpper = "WALLET" Then
                        Try
                            Dim db As New DataClasses1DataContext
                            Dim lastUserEntry As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters
                                                                    Where i.UserName = _UserName _
                                                            And i.Company_Code = _CompanyCode _
                                                   And i.Billing_Counter = GblCounterName
                                                                    Order By i.ID Descending
                                                                    Select i).FirstOrDefault

                            Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
                            Dim counterFilePath As String = appFolder & "\BillingCounter.txt"
                            Dim billingCounter As String = ""
                            If System.IO.File.Exists(appFolder & "\BillingCounter.txt") Then
                                Using reader As TextReader = New StreamReader(counterFilePath)
                                    billingCounter = reader.ReadLine
                                End Using
                            End If

                            ' Sr_No follows the same shared per-company, per-counter sequence as
                            ' in the cash branch.
                            Dim lastCounterEntry As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters
                                                               Where i.Company_Code = _CompanyCode _
                                                       And i.Billing_Counter = GblCounterName
                                                               Order By i.ID Descending
                                                               Select i).FirstOrDefault

                            Dim staffEntry As New Tbl_StaffMaster
                            With staffEntry
                                If lastCounterEntry IsNot Nothing Then
                                    .Sr_No = lastCounterEntry.Sr_No + 1
                                Else
                                    .Sr_No = 1
                                End If

                                .P_Date = Date.Now
                                .Billing_Counter = billingCounter
                                .UserName = _UserName
                                ' Here the entry is recorded as BUY and CR, instead of Adjust and
                                ' DR.
                                .Type = "BUY"
                                .Amount = Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                                .Cr_Dr = "CR"
                                If lastUserEntry IsNot Nothing Then
                                    .Opening_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount)
                                    .Sift_No = lastUserEntry.Sift_No
                                End If
                                ' A CR entry raises the balance: an opening of 380 with a grand
                                ' total of 120 gives 500, which reverses a cash-to-wallet entry of
                                ' the same amount.
                                .Closing_Amount = Convert.ToDouble(.Opening_Amount) + Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                                .Remark = "Wallet To Cash"
                                .Doc_No = GetRowValue(GridView1, colInvoiceID)
                                .Company_Code = _CompanyCode
                            End With
                            db.Tbl_StaffMasters.InsertOnSubmit(staffEntry)
                            db.SubmitChanges()


                        Catch ex As Exception

                            ' As in the other branch, a failed ledger insert is only logged, and
                            ' the PayType change below still runs.
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "---FrmSaleRecord_Print Wallet to Cash---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                        End Try

                        Try
                            Dim ddd As New DataClasses1DataContext
                            ' This throws when no payment option row remains for the invoice. The
                            ' catch below then reports it and skips the success message.
                            Dim payOption As tblPaymentOption = (From cust In ddd.tblPaymentOptions Where cust.Invoice_ID = GetRowValue(GridView1, colInvoiceID).ToString()).ToList()(0)
                            payOption.PayType = "CASH"
                            Try
                                ddd.SubmitChanges()
                            Catch ex As Exception
                                Throw
                            End Try

                            Dim receipts = From i In ddd.tblReceipts
                            Dim invoiceReceipts = From j In receipts Where j.Invoice_No = GetRowValue(GridView1, colInvoiceID).ToString
                            Dim receiptCount = invoiceReceipts.Count
                            Dim lastReceipt As Object
                            If receiptCount = 0 Then
                                lastReceipt = Nothing
                            Else

                                receipts = invoiceReceipts.ToList.AsQueryable
                                ' Only the last receipt for the invoice is switched to CASH.
                                ' Earlier receipts keep their PaymentMethod.
                                lastReceipt = receipts.Last
                            End If

                            If lastReceipt IsNot Nothing Then
                                lastReceipt.PaymentMethod = "CASH"
                                Try
                                    ddd.SubmitChanges()
                                Catch ex As Exception
                                    Throw
                                End Try
                            End If

                            ' This message confirms the PayType and receipt update only, not the
                            ' ledger insert.
                            XtraMessageBox.Show("Convert to Wallet To Cash", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Catch ex1 As Exception
                            ErrorMessage(ex1)
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "---FrmSaleRecord_Print Wallet to Cash---" & Environment.NewLine & ex1.ToString & ex1.StackTrace.Substring(ex1.StackTrace.LastIndexOf("c")))
                        End Try
                    Else
                        ' This is shown when the single PayType is not WALLET in any letter case,
                        ' and nothing is changed.
                        XtraMessageBox.Show("Please Check The Type.Not Wallet Type.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End If
            Else
                ' This warning also appears when the invoice has no payment option rows, since
                ' only a count of exactly 1 passes.
                XtraMessageBox.Show("This Invoice Is Multiple Entry in payment Option!!!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch ex As Exception
            ' This catches failures outside the inner blocks, such as the first payment option
            ' lookup or reading the grid row. It only logs them, under the Submit heading.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmSaleRecord_Print Submit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
#End Region

End Class
