' Drives the recall and payment steps of a point-of-sale screen. A parked order selected in
' GridView4 is reloaded into GridView5 one line at a time from Park_List1s, and its header choices
' are then restored. Each payment button prefills txtAmount with the whole-unit balance still
' owed, sets lbltype to the payment mode and shows the matching entry controls. btn_ok and
' btn_LAYOFF then append rows to dtDetail and enable SimpleButton15 once the paid sum equals
' LabelControl10. Handled failures are appended to Setting\log.txt under the startup folder.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports System.Math
Imports System.Web
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub btnUnparkandDel_Click(sender As System.Object, e As System.EventArgs) Handles btnUnparkandDel.Click
        Try


            ' The same selected ID is used twice: converted to Integer for the query, and stored
            ' unconverted in the shared Invoice_No1.
            Dim invid As Integer = CInt(GetRowValue(GridView4, colInvoiceID))
            Invoice_No1 = GetRowValue(GridView4, colInvoiceID)
            Dim dc As New DataClasses1DataContext
            ' The query is deferred, so the database is read when the loop enumerates it. Only
            ' lines matching both the invoice and the current company come back.
            Dim list = From P In dc.Park_List1s Where P.Invoice_Code = invid And P.Company_Code = _CompanyCode

            If list Is Nothing Then Return
            ' The item list is emptied first so the recalled lines replace the current bill
            ' instead of being added to it.
            DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            For Each x In list
                ' Each parked line becomes a new grid row, and the SetRowValue calls below fill
                ' that row. Some sources feed two columns: Saving also sets stablerate, Quantity
                ' also sets colposweight, and Taxable_Values also sets colwithoutGSTTotal.
                GridView5.AddNewRow()
                SetRowValue(GridView5, colItem, x.Item)
                SetRowValue(GridView5, colType, x.Type)
                SetRowValue(GridView5, colWithoutGSTRate_New, x.Saving)
                SetRowValue(GridView5, GridColumn1, x.HSN_SAC)
                SetRowValue(GridView5, colQuantity, x.Quantity)
                SetRowValue(GridView5, colposweight, x.Quantity)
                SetRowValue(GridView5, GridColumn2, x._1_Rate)
                SetRowValue(GridView5, GridColumn3, x._1_Discount)
                SetRowValue(GridView5, colTotalDiscount, x.Total_Discount)
                SetRowValue(GridView5, colTaxableValues, x.Taxable_Values)
                SetRowValue(GridView5, colwithoutGSTTotal, x.Taxable_Values)
                SetRowValue(GridView5, colTotalAmt_, x.Total_Amt_)

                SetRowValue(GridView5, colCGST, x.CGST)
                SetRowValue(GridView5, colCGSTAmt_, x.CGST_Amt_)
                SetRowValue(GridView5, colSGST, x.SGST)
                SetRowValue(GridView5, colSGSTAmt_, x.SGST_Amt_)
                SetRowValue(GridView5, colIGST, x.IGST)
                SetRowValue(GridView5, colIGSTAmt_, x.IGST_Amt_)
                SetRowValue(GridView5, colCESS, x.CESS)
                SetRowValue(GridView5, colCESSAmt_, x.CESS_Amt_)
                ' Every restored line is flagged as a machine weight, whatever its type.
                SetRowValue(GridView5, colweightfrommachine, True)
                SetRowValue(GridView5, stablerate, x.Saving)
                SetRowValue(GridView5, colmesure, x.mesure)
                SetRowValue(GridView5, ColKot_No, x.Kot_No)
                SetRowValue(GridView5, colInvoiceCode, x.Invoice_Code)

                ' LeaveOrEditvalueEvent runs on the new row before UpdateCurrentRow commits it. rr
                ' and gettingoverallvalues then run once for each restored line, not once after
                ' the loop.
                LeaveOrEditvalueEvent()
                GridView5.UpdateCurrentRow()
                rr()
                gettingoverallvalues()
            Next
            ' Salesman, table, captain, waiter and order type come from the selected GridView4
            ' row. Order type is assigned through Text rather than EditValue.
            cmbSales.EditValue = GetRowValue(GridView4, ColSalesman_ID1)
            cmdTable.EditValue = GetRowValue(GridView4, ColTable_ID)
            CmbCaptain.EditValue = GetRowValue(GridView4, ColCaptain_ID)
            CmbWaiter.EditValue = GetRowValue(GridView4, ColWaiter_Id)
            CmbOrderType.Text = GetRowValue(GridView4, ColOrderType_Id)
            list = Nothing

            ' Once the order is loaded, the entry panels are enabled again and the parked-order
            ' views are hidden.
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
            PnlViewOrder.Visible = False
            Panel2.Visible = False

        Catch ex As Exception
            ' The log entry holds the message plus the stack trace from its last "c" onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnUnparkandDel" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring((ex.StackTrace.LastIndexOf("c"))))
        End Try
    End Sub
    Private Sub SimpleButton13_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton13.Click
        Try
            ' No path is given, so Windows resolves calc.exe through its normal search.
            Process.Start("calc.exe")
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Calculator" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub SimpleButton14_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton14.Click
        Try
            ' The on-screen keyboard is taken from SysWOW64 first and then from system32. If
            ' neither file exists, nothing opens and nothing is logged.
            If File.Exists("c:\windows\SysWOW64\osk.exe") = True Then
                Dim startInfo As New ProcessStartInfo
                startInfo.FileName = "c:\windows\SysWOW64\osk.exe"
                Process.Start(startInfo)
            ElseIf File.Exists("c:\windows\system32\osk.exe") = True Then
                Dim startInfo As New ProcessStartInfo
                startInfo.FileName = "c:\windows\system32\osk.exe"
                Process.Start(startInfo)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS KeyBoard" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Returns an empty schema. Rows.Add calls in this class pass values by position, so they must
    ''' follow this order: amount, pay type, detail, transaction ID, user, company.
    ''' </summary>
    Function PayDetailTable() As DataTable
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
    ''' Resets the payment entry fields and hides PnlDetail after a payment is accepted. Any
    ''' exception here is swallowed.
    ''' </summary>
    Sub Clear()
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
    Private Sub btn_Cash_Click(sender As System.Object, e As System.EventArgs) Handles btn_Cash.Click
        Try
            PnlDetail.Visible = True
            Panel4.Visible = False
            Panel5.Visible = False
            ' The balance is computed by flooring each side separately. For example, Gbl_Amount
            ' 1250.75 and a summary of 400.40 prefill 1250 - 400 = 850. Summary(0) is the first
            ' summary item on GridView6's Amount column.
            Dim c As Double = CDbl(GridView6.Columns("Amount").Summary(0).SummaryValue)
            Me.txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(c))
            Me.cmbBank.Visible = False
            Me.CmbWallet.Visible = False
            Me.txtDetail.Visible = True

            lbltype.Text = "CASH"
            PnlDetail.Visible = True
            txtAmount.Focus()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Cash" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' The Detail column is filled by payment type: txtDetail for CASH and ONAC, cmbBank for CHEQUE
    ''' and both card types, and CmbWallet for WALLET. Any other lbltype adds no row but still
    ''' rebinds and rechecks the total. _UserName must convert to Int32, or the whole entry goes to
    ''' the log instead.
    ''' </summary>
    Private Sub SimpleButton22_Click(sender As System.Object, e As System.EventArgs) Handles btn_ok.Click
        Try

            If lbltype.Text = "CASH" Or lbltype.Text = "ONAC" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(txtDetail.Text), Convert.ToString(txtTraID.Text), Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            End If
            If lbltype.Text = "CHEQUE" Or lbltype.Text = "CREDIT CARD" Or lbltype.Text = "DEBIT CARD" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(cmbBank.Text), Convert.ToString(txtTraID.Text), Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            End If
            If lbltype.Text = "WALLET" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(CmbWallet.Text), Convert.ToString(txtTraID.Text), Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            End If
            GridControl4.DataSource = dtDetail


            ' The sum is compared as Decimal against the label total. For example, rows of 850 and
            ' 400.40 sum to 1250.40, which equals a label of "1250.40" and enables the button.
            ' This check only ever enables the button and never disables it.
            Dim totalamt As Double = Convert.ToDouble(dtDetail.Compute("SUM(Amount)", ""))

            If CDec(totalamt) = CDec(CDbl(LabelControl10.Text)) Then
                SimpleButton15.Enabled = True
            End If
            Clear()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS OK" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Cheque shows Panel4 and Panel5, fills the bank list through FillCheque, and swaps the
    ''' free-text detail box for cmbBank.
    ''' </summary>
    Private Sub btn_Cheque_Click(sender As System.Object, e As System.EventArgs) Handles btn_Cheque.Click
        Try
            Panel4.Visible = True
            Panel5.Visible = True
            PnlDetail.Visible = True

            Dim c As Double = CDbl(GridView6.Columns("Amount").Summary(0).SummaryValue)
            Me.txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(c))

            lbltype.Text = "CHEQUE"

            FillCheque()
            Me.txtDetail.Visible = False
            Me.CmbWallet.Visible = False
            Me.cmbBank.Visible = True
            PnlDetail.Visible = True
            cmbBank.Focus()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Cheque" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Wallet uses the same panels as cheque, but FillWallet fills CmbWallet and that list becomes
    ''' the only visible detail input.
    ''' </summary>
    Private Sub Btn_Wallet_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Wallet.Click
        Try

            PnlDetail.Visible = True
            Dim c As Double = CDbl(GridView6.Columns("Amount").Summary(0).SummaryValue)
            Me.txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(c))

            Panel4.Visible = True
            Panel5.Visible = True
            lbltype.Text = "WALLET"

            FillWallet()
            Me.txtDetail.Visible = False
            Me.cmbBank.Visible = False
            Me.CmbWallet.Visible = True
            PnlDetail.Visible = True
            CmbWallet.Focus()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS WallET" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Credit card shares FillCheque and cmbBank with cheque. Only the lbltype text tells them
    ''' apart when btn_ok adds the row.
    ''' </summary>
    Private Sub btn_CreditCard_Click(sender As System.Object, e As System.EventArgs) Handles btn_CreditCard.Click
        Try
            FillCheque()
            PnlDetail.Visible = True
            Dim c As Double = CDbl(GridView6.Columns("Amount").Summary(0).SummaryValue)
            Me.txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(c))
            Me.Panel4.Visible = True
            Me.Panel5.Visible = True
            Me.CmbWallet.Visible = False
            Me.cmbBank.Visible = True
            lbltype.Text = "CREDIT CARD"
            PnlDetail.Visible = True
            cmbBank.Focus()

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Credit" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn_DebitCard_Click(sender As System.Object, e As System.EventArgs) Handles btn_DebitCard.Click
        Try
            FillCheque()
            PnlDetail.Visible = True
            Dim c As Double = CDbl(GridView6.Columns("Amount").Summary(0).SummaryValue)
            Me.txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(c))
            Me.Panel4.Visible = True
            Me.Panel5.Visible = True
            Me.CmbWallet.Visible = False
            Me.cmbBank.Visible = True
            lbltype.Text = "DEBIT CARD"
            PnlDetail.Visible = True
            cmbBank.Focus()

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Debit" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' On-account payment opens only if Business_Balance_Ledgers has at least one row for the party
    ''' in LookUpEdit1 and the current company. The newest row by id is fetched, but it is used only
    ''' as a presence check. With no row, the entry panel stays hidden.
    ''' </summary>
    Private Sub btn_OnAC_Click(sender As System.Object, e As System.EventArgs) Handles btn_OnAC.Click
        Dim b As Business_Balance_Ledger
        Dim _dc As DataClasses1DataContext
        Try


            _dc = New DataClasses1DataContext

            b = (From i In _dc.Business_Balance_Ledgers Where (i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode) Order By i.id Descending Select i).FirstOrDefault
            If b Is Nothing Then Return

            Dim c As Double = CDbl(GridView6.Columns("Amount").Summary(0).SummaryValue)
            Me.txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(c))
            Me.PnlDetail.Visible = True
            Me.Panel4.Visible = False
            Me.Panel5.Visible = False
            Me.txtDetail.Visible = True
            lbltype.Text = "ONAC"
            PnlDetail.Visible = True
            txtAmount.Focus()

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS OnA/C" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Lay-off pays the whole remaining balance in one row with no prompt. It measures that balance
    ''' against LabelControl10, not Gbl_Amount, and does no flooring. For example, a total of
    ''' 1250.40 with 850 paid adds 400.40, which makes the sum match and enables SimpleButton15.
    ''' </summary>
    Private Sub btn_LAYOFF_Click(sender As System.Object, e As System.EventArgs) Handles btn_LAYOFF.Click
        Try
            ' This reads the column's SummaryItem, while the other payment buttons read
            ' Summary(0).
            Dim paid As Object = GridView6.Columns("Amount").SummaryItem.SummaryValue
            Dim Amt As Double = Convert.ToDouble(LabelControl10.Text) - Convert.ToDouble(paid)

            dtDetail.Rows.Add(Convert.ToDouble(Amt), Convert.ToString("LAY OFF"), Convert.ToString(""), Convert.ToString(""), Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            GridControl4.DataSource = dtDetail

            Dim totalamt As Double = Convert.ToDouble(dtDetail.Compute("SUM(Amount)", ""))

            If CDec(totalamt) = CDec(CDbl(LabelControl10.Text)) Then
                SimpleButton15.Enabled = True
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS LayOff" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Each call uses up a number, because the incremented counter is written back to the company
    ''' row before the code is returned. For example, _InvoiceLength 5 with a stored last of 41
    ''' stores 42 and returns the prefix followed by 00042. Val turns a non-numeric counter into 0,
    ''' so numbering would restart at 1. A number longer than the padding is shown in full, not cut.
    ''' </summary>
    Function GETCODE_Receipt()
        Dim cod As String
        Dim strZero As New Text.StringBuilder '/* Declare The String Builder For Temporary Use */
        Dim z As Integer
        Dim num As Integer
        For z = 1 To _InvoiceLength
            strZero.Append("0") '/* According To How Long The Required Length, It Add The Number Of Zeros */
        Next
        num = Val(GetCurrentRowValueViaBinding(Me.CompanyBindingSource, "New Receipt Last"))
        SetCurrentRowValueViaBinding(Me.CompanyBindingSource, "New Receipt Last", num + 1) '/* By Increamenting The Value Set The Current Row In The Company Binding Source */
        cod = _NewReceiptPrefix + String.Format("{0:" & strZero.ToString & "}", (num + 1)) '/* Grab The Value From The Table And Store It In The String */
        Return cod '/* Return The Change Code */
    End Function
End Class
