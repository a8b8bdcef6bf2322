' Saves a point-of-sale sale and records its payment across several tables. SimpleButton2_Click
' sets the next invoice number and then runs the save routines in a fixed order. Save_StaffMaster
' and Save_PaymentOption build the same document number from the shared Invoice_ID and the zero
' pattern in s, so both must run after the click handler sets those values. Each routine catches
' its own exceptions and appends them to Setting\log.txt, so one failing insert does not stop the
' later steps.
Imports System.IO
Imports DevExpress.XtraGrid
Imports System.Text

Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPivotGrid
Imports System.Linq
Imports SuperSocket.ClientEngine
Imports WebSocket4Net
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns


Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Save_StaffMaster()
        Try
            Dim db As New DataClasses1DataContext
            ' rr is this user's latest row on the counter and supplies the opening amount and
            ' shift; lastEntry is the latest row on the counter for any user and supplies only the
            ' serial number.
            Dim rr As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault

            Dim lastEntry As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
            ' Removing the build output folder makes a release build read the same
            ' BillingCounter.txt as the project folder; elsewhere the startup path is used
            ' unchanged.
            Dim path = Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim filename = path & "\BillingCounter.txt"
            ' If the file is missing, the row's Billing_Counter stays empty, while the lookups
            ' above still filter by GblCounterName.
            Dim countername As String = ""
            If System.IO.File.Exists(path & "\BillingCounter.txt") Then
                Using sr As TextReader = New StreamReader(filename)
                    countername = sr.ReadLine
                End Using
            End If

            Dim C As New Tbl_StaffMaster

            ' Only cash sales add a staff ledger row; other payment types skip the insert
            ' entirely.
            If CmdPayment.Text = "Cash" Then

                With C
                    If Not lastEntry Is Nothing Then
                        ' Serial numbers continue across all users of the counter. A last Sr_No of
                        ' 17 gives 18, and the first row on a counter gets 1.
                        .Sr_No = lastEntry.Sr_No + 1
                    Else
                        .Sr_No = 1
                    End If
                    .P_Date = Date.Now
                    .Billing_Counter = countername
                    .UserName = _UserName
                    .Type = "BUY"
                    .Amount = Convert.ToDouble(LabelControl10.Text)
                    .Cr_Dr = "CR"
                    ' The new row opens at this user's last closing amount. With a closing amount
                    ' of 500 and a sale of 120, it opens at 500 and closes at 620; with no row of
                    ' this user on the counter, it opens at 0.
                    .Opening_Amount = If(rr IsNot Nothing, Convert.ToDouble(rr.Closing_Amount), 0)
                    .Closing_Amount = If(rr IsNot Nothing, Convert.ToDouble(rr.Closing_Amount), 0) + Convert.ToDouble(LabelControl10.Text)
                    ' The shift number carries over from this user's previous row and is left
                    ' empty when none exists.
                    .Sift_No = If(rr IsNot Nothing, rr.Sift_No, Nothing)
                    .Remark = ""
                    ' Invoice_ID holds the numeric part of the latest saved invoice. With prefix
                    ' INV, latest INV0041 and a four-zero pattern, it holds 0041 and this gives
                    ' INV0042. When no number was taken, the number is read from the invoice
                    ' binding.
                    If Invoice_ID.ToString = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                    Else
                        .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", Convert.ToDouble(Invoice_ID.ToString) + 1)
                    End If
                    .Company_Code = _CompanyCode
                End With
                db.Tbl_StaffMasters.InsertOnSubmit(C)
                db.SubmitChanges()
            End If


        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "---Pos Save Staff Master---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Sub

    ''' <summary>
    ''' Always inserts one payment row for the sale. Then, only when a business is chosen, it adds a
    ''' ledger credit and a receipt.
    ''' </summary>
    Public Sub Save_PaymentOption()
        Try
            Dim db As New DataClasses1DataContext
            Dim C As New tblPaymentOption
            With C
                .Company_Code = _CompanyCode
                .User_ID = _UserName
                .Amount = Convert.ToDouble(LabelControl10.Text)
                .PayType = CmdPayment.Text.ToString
                .Detail = ""
                .Tra_ID = ""
                If Invoice_ID.ToString = "" Then
                    .Invoice_ID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                Else
                    .Invoice_ID = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", Convert.ToDouble(Invoice_ID.ToString) + 1)
                End If
                .Counter_Name = GblCounterName
                db.tblPaymentOptions.InsertOnSubmit(C)
                ' Each SubmitChanges commits on its own, so this payment row stays saved even if
                ' the ledger or receipt insert later fails.
                db.SubmitChanges()
            End With
            If Not LookUpEdit1.EditValue.ToString = "" Then
                ' The newest ledger row for the chosen business gives the running balance to
                ' continue.
                Dim D As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                If Not D Is Nothing Then
                    Dim E As New Business_Balance_Ledger
                    ' On-account sales add neither a ledger credit nor a receipt.
                    If Not CmdPayment.Text = "ON A/C" Then
                        With E
                            .Date = Date.Now
                            .Type = "Sale Item"
                            .Note = Convert.ToDouble(LabelControl10.Text).ToString & "Ruppes Credit added"
                            If Invoice_ID.ToString = "" Then
                                .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                            Else
                                .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", Convert.ToDouble(Invoice_ID.ToString) + 1)
                            End If
                            .Company_Code = _CompanyCode
                            .Identy = Val(LookUpEdit1.EditValue)
                            .Credit = Convert.ToDouble(LabelControl10.Text)
                            ' The balance carries forward, so a previous closing balance of 1000
                            ' and a sale of 250 give 1250.
                            .Closing_Balance = Convert.ToDouble(D.Closing_Balance) + Convert.ToDouble(Convert.ToDouble(LabelControl10.Text))
                        End With
                        db.Business_Balance_Ledgers.InsertOnSubmit(E)
                        db.SubmitChanges()
                    End If
                End If
                ' The receipt sits outside the ledger check, so it is saved even when the business
                ' has no earlier ledger row.
                Dim r As New tblReceipt
                If Not CmdPayment.Text = "ON A/C" Then
                    With r
                        .BusinessName = Val(LookUpEdit1.EditValue)
                        .Date = Date.Now
                        .Amount = Convert.ToDouble(LabelControl10.Text)
                        .PaymentMethod = CmdPayment.Text.ToString
                        .CompanyCode = _CompanyCode
                        .ReceiptNumber = GETCODE_Receipt()
                    End With
                    db.tblReceipts.InsertOnSubmit(r)

                    db.SubmitChanges()
                End If

            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "---Pos Save_PaymentOption---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' With the payment option unchecked the sale is saved at once; otherwise the payment
            ' panel opens so the user can split the payment.
            If ChkPayOption.Checked = False Then

                If GridView5.DataRowCount = 0 Then Exit Sub

                ' globalchangenames is cleared for the whole save and set back afterwards,
                ' including in the catch block.
                globalchangenames = False
                Dim DB As New DataClasses1DataContext
                ' The latest invoice that is not deleted sets the next number, which the save
                ' routines below read through Invoice_ID.
                Dim HH As Sale_Invoice = (From i In DB.Sale_Invoices Where i.Company_Code = _CompanyCode And i.Is_Deleted = False Select i Order By i.id Descending).FirstOrDefault

                s.Clear()
                ' Builds one zero per digit of _InvoiceLength. A length of 4 gives 0000, so 42 is
                ' formatted as 0042.
                For n As Integer = 1 To _InvoiceLength
                    s.Append("0")
                Next
                If Not HH Is Nothing Then
                    Dim s1 As String = HH.Invoice_ID
                    Invoice_ID = s1.Substring(Convert.ToInt32(_NewSalePrefix.Length))
                    ' Writes the next number to both the company record and the invoice being
                    ' saved, so the stored last number and the new document number agree.
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Convert.ToDouble(Invoice_ID.ToString) + 1)
                    SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & s.ToString & "}", Convert.ToDouble(Invoice_ID.ToString) + 1))
                End If

                ' Inventory and the invoice lines are saved first, then staff, payment and the
                ' invoice itself, before the screen is reset.
                saveinventory()
                Linq_Management_ForNew()
                Save_StaffMaster()
                Save_PaymentOption()
                save()
                globalchangenames = True
                SimpleButton9_Click(Nothing, Nothing)
                rr()
                Fill_SaleAmt()
                Exit Sub

            Else


                Gbl_Amount = Convert.ToDouble(LabelControl10.Text)
                dtDetail = PayDetailTable()
                GridControl4.DataSource = dtDetail
                ' The discount falls back to 0 when its label is empty.
                lblDiscount.Text = IIf(LabelControl12.Text <> "", LabelControl12.Text, 0.0)
                PnlPaymentOption.BringToFront()
                PnlPaymentOption.Visible = True
            End If
        Catch ex As Exception
            globalchangenames = True
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Take Order" & Environment.NewLine & ex.Message.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)

        End Try
    End Sub


End Class
