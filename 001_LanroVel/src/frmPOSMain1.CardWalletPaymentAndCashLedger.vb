' Handles the payment-type buttons of a point-of-sale form and writes cash payments to the staff
' cash ledger. The wallet, credit card, debit card and on-account handlers each open the detail
' panel with the unpaid remainder in txtAmount and set lbltype to the chosen type. The lay-off
' handler instead adds a row for the remainder straight to dtDetail. GETCODE_Receipt issues the
' next receipt number by advancing a counter in the company binding. Save_StaffMaster1 walks
' dtDetail and inserts one ledger row per CASH payment, chaining numbers and balances from row to
' row. Each handler and the save routine append any exception to Setting\log.txt under the startup
' path.
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraSplashScreen
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views
Imports System.IO
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Wallet payment shows the wallet combo and hides the bank combo and the detail text box.
    ''' </summary>
    Private Sub Btn_Wallet_Click(sender As Object, e As EventArgs) Handles Btn_Wallet.Click
        Try

            PnlDetail.Visible = True
            ' The first summary item of the grid's Amount column holds the total of the payments
            ' entered so far.
            Dim Paid As Double = CType(GridView6.Columns("Amount").Summary(0).SummaryValue, Double)
            ' Both values are floored before subtracting, so fractions are dropped, not rounded.
            ' For example, Gbl_Amount 500.75 with 120.40 paid shows 500 - 120 = 380.
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(Paid))
            Panel4.Visible = True
            Panel5.Visible = True

            lbltype.Text = "WALLET"
            FillWallet()
            txtDetail.Visible = False
            cmbBank.Visible = False
            CmbWallet.Visible = True
            PnlDetail.Visible = True
            CmbWallet.Focus()
        Catch ex As Exception
            Dim StrError1 As String = Application.StartupPath + "\\Setting\\log.txt"
            ' The text after the newline names the payment type, so log entries from different
            ' handlers can be told apart.
            System.IO.File.AppendAllText(StrError1, Environment.NewLine & "POS WallET" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Credit card calls FillCheque first, then shows the bank combo in place of the wallet combo.
    ''' </summary>
    Private Sub btn_CreditCard_Click(sender As Object, e As EventArgs) Handles btn_CreditCard.Click
        Try

            FillCheque()
            PnlDetail.Visible = True
            Dim Paid As Double = CType(GridView6.Columns("Amount").Summary(0).SummaryValue, Double)
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(Paid))
            Panel4.Visible = True
            Panel5.Visible = True

            CmbWallet.Visible = False
            cmbBank.Visible = True

            lbltype.Text = "CREDIT CARD"
            PnlDetail.Visible = True
            cmbBank.Focus()
        Catch ex As Exception
            Dim StrError1 As String = Application.StartupPath + "\\Setting\\log.txt"
            System.IO.File.AppendAllText(StrError1, Environment.NewLine & "POS Credit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    ''' <summary>
    ''' Works the same as the credit card handler, apart from the "DEBIT CARD" label and the log
    ''' tag.
    ''' </summary>
    Private Sub btn_DebitCard_Click(sender As Object, e As EventArgs) Handles btn_DebitCard.Click
        Try

            FillCheque()
            PnlDetail.Visible = True
            Dim Paid As Double = CType(GridView6.Columns("Amount").Summary(0).SummaryValue, Double)
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(Paid))
            Panel4.Visible = True
            Panel5.Visible = True

            CmbWallet.Visible = False
            cmbBank.Visible = True

            lbltype.Text = "DEBIT CARD"
            PnlDetail.Visible = True
            cmbBank.Focus()
        Catch ex As Exception
            Dim StrError1 As String = Application.StartupPath + "\\Setting\\log.txt"
            System.IO.File.AppendAllText(StrError1, Environment.NewLine & "POS Debit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Hides Panel4 and Panel5, since an on-account payment needs neither a bank nor a wallet.
    ''' </summary>
    Private Sub btn_OnAC_Click(sender As Object, e As EventArgs) Handles btn_OnAC.Click
        Try

            Dim db As New DataClasses1DataContext
            Dim account = (From i In db.Business_Balance_Ledgers _
                           Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode
                           Order By i.id Descending
                           Select i).FirstOrDefault
            ' Without a balance ledger row for the selected party in this company, the handler
            ' returns silently and the panel stays as it was. The row is used only as this
            ' existence check.
            If account Is Nothing Then Exit Sub
            Dim Paid As Double = CType(GridView6.Columns("Amount").Summary(0).SummaryValue, Double)
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(Paid))
            PnlDetail.Visible = True
            Panel4.Visible = False
            Panel5.Visible = False
            lbltype.Text = "ONAC"
            PnlDetail.Visible = True
            txtAmount.Focus()


        Catch ex As Exception
            Dim StrError As String = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(StrError, Environment.NewLine & "POS OnA/C" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub btn_LAYOFF_Click(sender As Object, e As EventArgs) Handles btn_LAYOFF.Click
        Try
            Dim paymentobj As Object = GridView6.Columns("Amount").SummaryItem.SummaryValue
            ' Lay-off takes the remainder after the discount as one row. For example, a total of
            ' 500 with 320 already in the grid adds a LAY OFF row of 180.
            Dim paid As Double = Convert.ToDouble(LabelControl10.Text) - Convert.ToDouble(paymentobj) - Convert.ToDouble(lblDiscount.Text)

            ' The columns are amount, pay type, two blank detail fields, user and company.
            ' _UserName and _CompanyCode must be numeric text, or Convert.ToInt32 throws and no
            ' row is added.
            dtDetail.Rows.Add(Convert.ToDouble(paid), Convert.ToString("LAY OFF"), Convert.ToString(""), Convert.ToString(""), Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            GridControl4.DataSource = dtDetail
            ' The sum includes the new row. For example, with a total of 500, a discount of 20 and
            ' 300 already paid, the lay-off row is 180, the sum is 480, and x is 500, which
            ' enables Save.
            Dim gblPaidAmount = Convert.ToDouble(Me.dtDetail.Compute("SUM(Amount)", ""))
            Dim x = Convert.ToDouble(gblPaidAmount) + Convert.ToDouble(lblDiscount.Text)

            ' Save is enabled only when payments plus discount equal the total to the cent. Nothing
            ' here disables it again.
            If Math.Round(x, 2) = Math.Round(CDbl(LabelControl10.Text), 2) Then
                SimpleButton15.Enabled = True
            End If

        Catch ex As Exception
            Dim StrError1 As String = Application.StartupPath + "\\Setting\\log.txt"
            System.IO.File.AppendAllText(StrError1, Environment.NewLine & "POS LayOff" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub


    ''' <summary>
    ''' Every call consumes a number, because the counter is written back before the number is
    ''' returned. For example, with _InvoiceLength 5, a stored value of 41 and the prefix "RC", it
    ''' returns "RC00042".
    ''' </summary>
    Function GETCODE_Receipt()

        Dim FinalNo As String
        Dim Sr As Integer
        Dim s As New System.Text.StringBuilder
        For a = 1 To _InvoiceLength
            s.Append("0")
        Next

        ' Val gives 0 for blank or non-numeric text, so the first receipt is number 1.
        Sr = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", Sr + 1)
        FinalNo = _NewReceiptPrefix + String.Format("{0:" & s.ToString & "}", Sr + 1)
        Return FinalNo
    End Function
    ''' <summary>
    ''' Only rows whose PayType is exactly "CASH" are written. Rows of any other type are skipped.
    ''' </summary>
    Sub Save_StaffMaster1()
        Try

            Dim db As New DataClasses1DataContext


            ' This is this user's latest row for GblCounterName. It supplies the opening balance
            ' and the shift.
            Dim account = (From i In db.Tbl_StaffMasters
                           Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName
                           Order By i.ID Descending
                           Select i).FirstOrDefault

            Dim startupPath As String = Application.StartupPath()
            ' Strips the release build folder, so BillingCounter.txt is read from the project
            ' folder.
            Dim strpath As String = startupPath.Replace("\bin\x86\Release", "")
            Dim StrFileName As String = strpath + "\BillingCounter.txt"
            Dim StrFile As String = ""

            ' If the file is missing, StrFile stays empty and the rows are saved with an empty
            ' Billing_Counter. The lookups above match on GblCounterName, not on this value.
            If IO.File.Exists(StrFileName) = True Then
                Using reader As TextReader = New StreamReader(StrFileName)
                    StrFile = reader.ReadLine()
                End Using
            End If

            ' account1 is the latest row on this counter for any user and supplies the running
            ' Sr_No. account is this user's latest row and supplies the balance and shift. Both
            ' are read once, before the loop, and each saved row then takes their place.
            Dim account1 = (From i In db.Tbl_StaffMasters _
                     Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName
                     Order By i.ID Descending
                     Select i).FirstOrDefault

            For Each PayRow As DataRow In dtDetail.Rows


                If PayRow("PayType") = "CASH" Then
                    Dim i As New Tbl_StaffMaster
                    With i
                        If account1 IsNot Nothing Then
                            ' For example, if the latest Sr_No on the counter is 17, the first
                            ' cash row gets 18 and the next cash row gets 19.
                            .Sr_No = account1.Sr_No + 1
                        Else
                            .Sr_No = 1
                        End If

                        .P_Date = Date.Now
                        .Billing_Counter = StrFile
                        .UserName = _UserName
                        .Type = "BUY"
                        .Amount = Convert.ToDouble(PayRow("Amount"))
                        .Cr_Dr = "CR"
                        ' If the user has no row on this counter, account is Nothing and the
                        ' row opens at 0.
                        .Opening_Amount = If(account IsNot Nothing, Convert.ToDouble(account.Closing_Amount), 0)
                        ' The closing balance is the opening balance plus the amount. For example,
                        ' 1000 + 250 = 1250, and the next cash row in the same save opens at 1250.
                        .Closing_Amount = If(account IsNot Nothing, Convert.ToDouble(account.Closing_Amount), 0) + Convert.ToDouble(PayRow("Amount"))
                        ' The shift is Nothing when the user has no earlier row on this counter.
                        .Sift_No = If(account IsNot Nothing, account.Sift_No, Nothing)
                        .Remark = ""
                        ' An empty Invoice_ID takes the document number from the current invoice
                        ' row. Otherwise the next invoice number is used, so an Invoice_ID of 41
                        ' gives _NewSalePrefix followed by 42 in the mask s.
                        If Invoice_ID.ToString = "" Then
                            .Doc_No = CType(GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]"), String)
                        Else
                            .Doc_No = _NewSalePrefix + String.Format("{0:" & s.ToString & "}", CDbl(Invoice_ID.ToString) + 1)

                        End If

                        .Company_Code = _CompanyCode
                    End With

                    db.Tbl_StaffMasters.InsertOnSubmit(i)
                    ' Each insert is submitted on its own. If a later row fails, the earlier rows
                    ' stay saved and control jumps to the Catch block.
                    db.SubmitChanges()
                    ' Both lookups are replaced by the row just saved, so the next cash row chains
                    ' its Sr_No and its balance from it.
                    account1 = i
                    account = i
                End If
            Next


            Exit Sub
        Catch ex As Exception
            Dim StrError As String = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(StrError, Environment.NewLine & "---Pos Seve Staff Master---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' The exception is not rethrown, so the caller carries on after the message is shown.
            MessageBox.Show("Staff cash ledger entry was not saved." & Environment.NewLine & ex.Message)

        End Try
    End Sub
End Class
