' Collects split payments for a sale, shows them in a grid, and posts the cash portion to the
' staff ledger. A payment-type button sets lbltype, fills txtAmount with the amount still due, and
' loads the bank or wallet list. btn_ok then adds a row to dtDetail, in the column order
' PayDetailTable defines, and resets the inputs through Clear. Once the paid total equals the
' invoice grand total, SimpleButton15 is enabled. Save_StaffMaster1 reads the finished dtDetail,
' together with GridView1's invoice row, to write one ledger entry per cash payment.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports System.Drawing.Printing
Imports System.Math

Partial Public Class FrmSaleRecord_Print
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Inserts one BUY/CR ledger row for each CASH payment, chaining balances and serial numbers
    ''' from earlier rows. Example: the user's last closing is 500, the counter's last Sr_No is 41,
    ''' and the cash rows are 200 and 300. The first new row gets Sr_No 42, opening 500 and closing
    ''' 700. The second gets Sr_No 43, opening 700 and closing 1000.
    ''' </summary>
    Public Sub Save_StaffMaster1()
        Try
            Dim DC As New DataClasses1DataContext


            ' The latest ledger row for this user, company and counter, when present, supplies the
            ' opening balance and Sift_No.
            Dim lastUserEntry As Tbl_StaffMaster = (From i In DC.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
            ' Removes the release build subfolder from the startup path, so the counter file is
            ' read from the project folder in that layout; other paths are used unchanged.
            Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim Pathbill As String = String.Concat(appFolder, "\BillingCounter.txt")
            ' The Billing_Counter stored on new rows is the first line of this file, or an empty
            ' string when the file is absent.
            Dim billingCounter As String = ""
            If File.Exists(Pathbill) Then
                Using r As TextReader = New StreamReader(Pathbill)
                    billingCounter = r.ReadLine()
                End Using
            End If

            ' This query leaves out the user, so Sr_No forms one sequence per company and counter
            ' that all users share.
            Dim lastCounterEntry As Tbl_StaffMaster = (From i In DC.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault

            For Each Row As DataRow In dtDetail.Rows

                ' Other payment types are not written to the ledger.
                If Row("PayType") = "CASH" Then
                    Dim staffEntry As New Tbl_StaffMaster

                    With staffEntry
                        If lastCounterEntry Is Nothing Then
                            .Sr_No = 1
                        Else
                            .Sr_No = lastCounterEntry.Sr_No + 1
                        End If
                        .P_Date = Date.Now
                        .Billing_Counter = billingCounter
                        .UserName = _UserName
                        .Type = "BUY"


                        .Amount = Convert.ToDouble(Row("Amount"))
                        .Cr_Dr = "CR"
                        ' With no earlier row for this user, Opening_Amount and Sift_No keep the
                        ' values a new entity starts with.
                        If lastUserEntry IsNot Nothing Then
                            .Opening_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount)
                            .Sift_No = lastUserEntry.Sift_No
                        End If
                        .Closing_Amount = Convert.ToDouble(.Opening_Amount) + Convert.ToDouble(Row("Amount"))
                        .Remark = ""
                        ' Doc_No comes from GridView1's invoice ID column through GetRowValue, so
                        ' every cash row in this save gets the same document number.
                        .Doc_No = GetRowValue(GridView1, colInvoiceID)
                        .Company_Code = _CompanyCode
                    End With
                    DC.Tbl_StaffMasters.InsertOnSubmit(staffEntry)
                    ' Changes are submitted per row rather than once at the end. If a later row
                    ' fails, rows already submitted stay saved.
                    DC.SubmitChanges()
                    ' Both cursors now point at the row just saved, so the next cash row chains
                    ' from it and not from the rows queried before the loop.
                    lastCounterEntry = staffEntry
                    lastUserEntry = staffEntry
                End If
            Next
        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the startup folder and are not
            ' rethrown, so the caller cannot tell that the save failed.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                            Environment.NewLine & "---Pos Seve Staff Master---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' btn_Ok passes its values by position, so these columns must stay in this order: Amount,
    ''' PayType, Detail, Tra_ID, User_ID, Company_Code.
    ''' </summary>
    Public Function PayDetailTable() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Amount", GetType(Double))
        dt.Columns.Add("PayType", GetType(String))
        dt.Columns.Add("Detail", GetType(String))
        dt.Columns.Add("Tra_ID", GetType(String))
        dt.Columns.Add("User_ID", GetType(Integer))
        dt.Columns.Add("Company_Code", GetType(Integer))
        Return dt
    End Function
    ''' <summary>
    ''' Clears the entry fields and hides the detail panel after a payment is added. Any exception
    ''' here is swallowed.
    ''' </summary>
    Public Sub Clear()
        Try

            txtAmount.Text = ""
            txtDetail.Text = ""

            txtTraID.Text = ""

            cmbBank.Text = ""
            CmbWallet.Text = ""

            PnlDetail.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the wallet combo with the distinct Detail names of WALLET payment options. The combo
    ''' is cleared first, so clicking again does not add duplicates.
    ''' </summary>
    Public Sub FillWallet()
        Try
            Dim dt As New DataTable
            Using Con1 As New SqlConnection(Con)
                Con1.Open()
                Dim Cmd As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType='WALLET'", Con1)
                Using da As New SqlDataAdapter(Cmd)
                    da.Fill(dt)
                End Using
            End Using
            CmbWallet.Properties.Items.Clear()
            For Each dr As DataRow In dt.Rows
                CmbWallet.Properties.Items.Add(dr("Detail"))
            Next

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                                Environment.NewLine & "POS Fill Wallet" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Loads one shared bank list for cheque, credit card and debit card, taken from the distinct
    ''' Detail values of all three pay types.
    ''' </summary>
    Public Sub FillCheque()
        Try
            Dim dt As New DataTable
            Using Con1 As New SqlConnection(Con)
                Con1.Open()
                Dim Cmd As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType in ('CHEQUE','CREDIT CARD','DEBIT CARD')", Con1)
                Using da As New SqlDataAdapter(Cmd)
                    da.Fill(dt)
                End Using
            End Using
            cmbBank.Properties.Items.Clear()
            For Each dr As DataRow In dt.Rows
                cmbBank.Properties.Items.Add(dr("Detail"))
            Next
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                                Environment.NewLine & "POS Fill Cheque" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Starts a cash payment. The detail panel is shown, the bank/wallet panels are hidden, and the
    ''' free-text detail box is used instead of a combo.
    ''' </summary>
    Private Sub btn_Cash_Click(sender As Object, e As EventArgs) Handles btn_Cash.Click
        Try
            PnlDetail.Visible = True
            Panel4.Visible = False
            Panel5.Visible = False
            Dim Column As DevExpress.XtraGrid.Columns.GridColumn = GridView6.Columns("Amount")

            ' Reads the first summary of GridView6's Amount column as the amount already paid.
            Dim paidSoFar As Double = CDbl(Column.Summary(0).SummaryValue)

            ' Both values are floored before subtracting, so fractions are dropped. Example:
            ' Gbl_Amount 1250.75 and paid 400.5 give 1250 - 400 = 850 as the amount due.
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(paidSoFar))
            cmbBank.Visible = False
            CmbWallet.Visible = False
            txtDetail.Visible = True
            lbltype.Text = "CASH"

            PnlDetail.Visible = True
            txtAmount.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Cash" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#Region "Form Varibles"
    ''' <summary>
    ''' Adds the entered payment to dtDetail. lbltype picks where Detail comes from: txtDetail for
    ''' CASH or ONAC, cmbBank for cheque and card types, CmbWallet for WALLET. Any other type adds
    ''' no row. A non-numeric amount throws; the error is logged and no row is added.
    ''' </summary>
    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        Try

#Region "Saving Record"

            If lbltype.Text = "CASH" Or lbltype.Text = "ONAC" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), lbltype.Text, txtDetail.Text, txtTraID.Text, Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            End If
            If lbltype.Text = "CHEQUE" Or lbltype.Text = "CREDIT CARD" Or lbltype.Text = "DEBIT CARD" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), lbltype.Text, cmbBank.Text, txtTraID.Text, Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            End If
            If lbltype.Text = "WALLET" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), lbltype.Text, CmbWallet.Text, txtTraID.Text, Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            End If

            ' Rebinding the grid shows the new row and updates the paid summary that the payment
            ' buttons read.
            GridControl4.DataSource = dtDetail
            Dim Paidamount As Double = Convert.ToDouble(dtDetail.Compute("SUM(Amount)", ""))
            ' The check is exact equality after both values are converted to Decimal. Example:
            ' rows of 500 and 350 against a grand total of 850 enable the button, while 900 does
            ' not. Nothing here disables the button again.
            If CDec(Paidamount) = CDec(Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))) Then
                SimpleButton15.Enabled = True
            End If
            Clear()
#End Region

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                                Environment.NewLine & "POS OK" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Starts a cheque payment. The bank combo is loaded and shown, and the free-text detail box is
    ''' hidden.
    ''' </summary>
    Private Sub btn_Cheque_Click(sender As Object, e As EventArgs) Handles btn_Cheque.Click
        Try
            Panel4.Visible = True
            Panel5.Visible = True
            PnlDetail.Visible = True
            Dim Column As DevExpress.XtraGrid.Columns.GridColumn = GridView6.Columns("Amount")

            Dim paidSoFar As Double = CDbl(Column.Summary(0).SummaryValue)
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(paidSoFar))
            lbltype.Text = "CHEQUE"
            FillCheque()
            txtDetail.Visible = False
            CmbWallet.Visible = False
            cmbBank.Visible = True
            PnlDetail.Visible = True

            cmbBank.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                                Environment.NewLine & "POS Cheque" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Starts a wallet payment. The wallet combo is loaded and shown, while the bank combo and
    ''' detail box are hidden.
    ''' </summary>
    Private Sub Btn_Wallet_Click(sender As Object, e As EventArgs) Handles Btn_Wallet.Click
        Try
            PnlDetail.Visible = True
            Dim Column As DevExpress.XtraGrid.Columns.GridColumn = GridView6.Columns("Amount")

            Dim paidSoFar As Double = CDbl(Column.Summary(0).SummaryValue)
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(paidSoFar))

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
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                                Environment.NewLine & "POS WallET" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Sets up a credit card payment with the shared bank list. It differs from the debit card
    ''' handler only in the lbltype value.
    ''' </summary>
    Private Sub btn_CreditCard_Click(sender As Object, e As EventArgs) Handles btn_CreditCard.Click
        Try
            FillCheque()
            PnlDetail.Visible = True
            Dim Column As DevExpress.XtraGrid.Columns.GridColumn = GridView6.Columns("Amount")

            Dim paidSoFar As Double = CDbl(Column.Summary(0).SummaryValue)
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(paidSoFar))

            Panel4.Visible = True
            Panel5.Visible = True
            CmbWallet.Visible = False
            cmbBank.Visible = True
            lbltype.Text = "CREDIT CARD"
            PnlDetail.Visible = True

            cmbBank.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                                Environment.NewLine & "POS Credit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Sets up a debit card payment with the same bank list. btn_ok stores cmbBank's text as its
    ''' Detail.
    ''' </summary>
    Private Sub btn_DebitCard_Click(sender As Object, e As EventArgs) Handles btn_DebitCard.Click
        Try
            FillCheque()
            PnlDetail.Visible = True
            Dim Column As DevExpress.XtraGrid.Columns.GridColumn = GridView6.Columns("Amount")

            Dim paidSoFar As Double = CDbl(Column.Summary(0).SummaryValue)
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(paidSoFar))

            Panel4.Visible = True
            Panel5.Visible = True
            CmbWallet.Visible = False
            cmbBank.Visible = True
            lbltype.Text = "DEBIT CARD"
            PnlDetail.Visible = True

            cmbBank.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                                Environment.NewLine & "POS Debit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region
End Class
