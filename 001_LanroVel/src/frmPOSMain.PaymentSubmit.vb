' Saves a POS bill once it is paid, closes the payment panel, and removes payment lines. The
' submit handler runs only when the order grid has rows and the payment total matches the bill. It
' then works out the next invoice number from the company's latest invoice and writes it into the
' bound company and invoice rows. Next it runs the inventory, staff and invoice saves, and stores
' each payment line from dtDetail. When a customer is chosen, it also adds ledger credits and
' receipts. The field s, the zero mask, and Invoice_ID are set here and reused for every later
' invoice-number field.
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports System.Data
Imports DevExpress.XtraGrid
Imports DevExpress.LookAndFeel
Imports System.IO.Ports
Imports System.Net.Mail
Imports DevExpress.XtraRichEdit
Imports System.IO
Imports System.Drawing.Imaging
Imports System.ServiceModel
Imports WebSocket4Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Security
Imports System.Linq
Imports Newtonsoft.Json
Imports Bunifu
Imports BunifuAnimatorNS


Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Confirms the bill only when the order grid has rows and the payment lines add up to the bill
    ''' total to the cent. Otherwise nothing is stored.
    ''' </summary>
    Private Sub SimpleButton15_Click_1(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        Try
            ' An empty order grid ends the handler at once, with no message and nothing stored.
            If GridView5.DataRowCount <> 0 Then
                Dim cd As Double
                ' Compares the payment grid's Amount summary with the total shown on the label.
                ' Both are rounded to two decimals, so the totals must match to the cent.
                cd = Convert.ToDouble(GridView6.Columns("Amount").SummaryItem.SummaryValue)
                If Math.Round(cd, 2) = Math.Round(Convert.ToDouble(LabelControl10.Text), 2) Then
                    ' The flag stays False while the save routines run. It is set back to True
                    ' after save1 and in the Catch block.
                    globalchangenames = False
                    Dim db As New DataClasses1DataContext()
                    ' The company's latest invoice is the one with the highest id, not the newest
                    ' date.
                    Dim i = (From aa In db.Sale_Invoices Where aa.Company_Code = _CompanyCode Select aa Order By aa.id Descending).FirstOrDefault
                    s.Clear()
                    ' The loop builds a format mask of _InvoiceLength zeros. For example, a length
                    ' of 5 gives "00000", so the number 42 is written as "00042".
                    For a As Integer = 1 To _InvoiceLength
                        s.Append("0")
                    Next a
                    ' When the company has no invoice yet, Invoice_ID and the bound rows keep
                    ' their current values.
                    If i Is Nothing Then
                    Else
                        ' Removes the prefix by its length. With prefix "INV", "INV00041" becomes
                        ' "00041", CDbl turns that into 41, and the next number is 42.
                        Invoice_ID = (i.Invoice_ID).Substring(Convert.ToInt32(_NewSalePrefix.Length))
                        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", CDbl(Invoice_ID.ToString()) + 1)
                        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & s.ToString() & "}", CDbl(Invoice_ID.ToString()) + 1))
                    End If
                    ' All three saves run before any payment row is written. If one of them
                    ' throws, no payment, ledger or receipt rows are added.
                    saveinventory()

                    Save_StaffMaster1()

                    save1()

                    globalchangenames = True

                    Linq_Management_ForNew()

                    Dim db1 As New DataClasses1DataContext()

                    ' Adds one tblPaymentOption per payment line and submits each on its own. A
                    ' failure partway leaves the earlier lines stored.
                    For Each row As DataRow In dtDetail.Rows
                        Dim insert_logical_operator As New tblPaymentOption
                        With insert_logical_operator
                            .Company_Code = _CompanyCode
                            .User_ID = _UserName
                            .Amount = Convert.ToDouble(row("Amount"))
                            .PayType = row("PayType").ToString()
                            .Detail = row("Detail").ToString()
                            .Tra_ID = row("Tra_ID").ToString()
                            ' An empty Invoice_ID falls back to the invoice ID held in the bound
                            ' sale row.
                            If Invoice_ID.ToString() = "" Then
                                .Invoice_ID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]").ToString()
                            Else
                                .Invoice_ID = _NewSalePrefix & String.Format("{0:" & s.ToString() & "}", CDbl(Invoice_ID.ToString()) + 1)
                            End If
                            .Counter_Name = GblCounterName
                        End With
                        db1.tblPaymentOptions.InsertOnSubmit(insert_logical_operator)
                        db1.SubmitChanges()
                    Next
                    ' Ledger entries and receipts are written only when a customer is chosen. Val
                    ' turns the lookup value into the numeric Identy.
                    If LookUpEdit1.EditValue.ToString() <> "" Then

                        ' The customer's latest ledger row supplies the opening balance. When
                        ' there is none, no ledger rows are added, but receipts below are still
                        ' written.
                        Dim query = (From led In db1.Business_Balance_Ledgers Where led.Identy = Val(LookUpEdit1.EditValue) And led.Company_Code = _CompanyCode Order By led.id Descending Select led).FirstOrDefault

                        If query Is Nothing Then
                        Else
                            ' Each credit raises the balance in turn. An opening balance of 500
                            ' with payments of 200 and 100 gives closing balances of 700 and then
                            ' 800.
                            Dim runningBalance As Double = Convert.ToDouble(query.Closing_Balance)
                            For Each PayRow As DataRow In dtDetail.Rows
                                Dim insert As New Business_Balance_Ledger
                                ' Lines of type ONAC or LAY OFF are left out of the ledger. The
                                ' receipt loop below uses the same filter.
                                If PayRow("PayType") <> "ONAC" AndAlso PayRow("PayType") <> "LAY OFF" Then

                                    With insert
                                        .Date = Date.Now
                                        .Type = "Sale Item"
                                        .Note = PayRow("Amount").ToString() & "Ruppes Credit added"
                                        If Invoice_ID.ToString() = "" Then
                                            .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]").ToString()
                                        Else
                                            .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString() & "}", CDbl(Invoice_ID.ToString()) + 1)
                                        End If

                                        .Company_Code = _CompanyCode

                                        .Identy = Val(LookUpEdit1.EditValue)
                                        .Credit = Convert.ToDouble(PayRow("Amount"))
                                        runningBalance = runningBalance + Convert.ToDouble(PayRow("Amount"))
                                        .Closing_Balance = runningBalance

                                    End With
                                    db1.Business_Balance_Ledgers.InsertOnSubmit(insert)
                                    db1.SubmitChanges()


                                End If
                            Next
                        End If

                        ' Writes one receipt per qualifying payment line, again submitting each
                        ' one on its own.
                        For Each PayRow As DataRow In dtDetail.Rows
                            Dim insertcustomer As New tblReceipt
                            If PayRow("PayType") <> "ONAC" AndAlso PayRow("PayType") <> "LAY OFF" Then
                                With insertcustomer
                                    .BusinessName = Val(LookUpEdit1.EditValue)
                                    .Date = Date.Now
                                    .Amount = Convert.ToDouble(PayRow("Amount"))
                                    .PaymentMethod = PayRow("PayType").ToString()
                                    .CompanyCode = _CompanyCode
                                    ' A receipt number is fetched for each row, after the previous
                                    ' receipt has been submitted.
                                    .ReceiptNumber = GETCODE_Receipt()
                                    .Counter_Name = GblCounterName
                                    .User_ID = _UserName

                                    If Invoice_ID.ToString() = "" Then
                                        .Invoice_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]").ToString()
                                    Else
                                        .Invoice_No = _NewSalePrefix & String.Format("{0:" & s.ToString() & "}", CDbl(Invoice_ID.ToString()) + 1)
                                    End If
                                End With
                                db1.tblReceipts.InsertOnSubmit(insertcustomer)
                                db1.SubmitChanges()
                            End If
                        Next
                    End If
                    PnlPaymentOption.Visible = False
                    ' The id of the current sale invoice row is the key passed to Reporting.
                    Dim InvoiceID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")
                    If ChkNoPrint.Checked = False Then  'this option purposely to disable printing in user desire that is on or off
                        Reporting(InvoiceID)
                    Else
                        Msg("Successfully Saved....")
                    End If

                    ' After the sale is stored, these calls reset the screen: the selectors are
                    ' cleared, the order type returns to its first entry, and the sale amount and
                    ' KOT number are refreshed.
                    SimpleButton9_Click(Nothing, Nothing)
                    rr()
                    cmbSales.EditValue = 0
                    cmdTable.EditValue = 0
                    CmbType.SelectedIndex = -1
                    CmbCaptain.EditValue = 0
                    CmbWaiter.EditValue = 0
                    CmbOrderType.SelectedIndex = 0
                    Invoice_No1 = ""
                    Fill_SaleAmt()
                    Get_KotNo()
                Else
                    ' A mismatch of even one cent stops here, and nothing is written.
                    MessageBox.Show("Amount Not Same")
                End If


            End If

        Catch ex As Exception
            ' Any failure, a failed invoice save in save1 too, stops the remaining steps and is
            ' logged to the Setting folder and shown. Records already submitted are not rolled back.
            globalchangenames = True
            Dim sMessage As String = Application.StartupPath & "\\Setting\\log.txt"
            ' Adds a "POS Submit" entry to log.txt with the exception text and the part of the
            ' stack trace from its last "c" onward.
            File.AppendAllText(sMessage, Environment.NewLine & "POS Submit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click

        Try
            ' Unbinds the grid and hides the panel. Any error here is only logged, with no message
            ' shown.
            GridControl4.DataSource = Nothing
            PnlPaymentOption.Visible = False
        Catch ex As Exception
            Dim sMessage As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(sMessage, Environment.NewLine & "POS Close" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub RBtnDelete_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RBtnDelete.ButtonClick
        ' Removing payment lines changes the Amount summary that the submit handler compares with
        ' the bill total.
        GridView6.DeleteSelectedRows()
    End Sub

End Class
