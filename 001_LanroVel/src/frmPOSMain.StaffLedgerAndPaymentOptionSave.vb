' Records the money side of a finished POS sale through LINQ to SQL, using a new
' DataClasses1DataContext for each call. Save_StaffMaster adds a cash-drawer row for cash sales
' that carries the counter's running balance forward. Save_PaymentOption logs the payment. For a
' selected business it then posts a balance-ledger credit and a receipt, unless the pay type is ON
' A/C. Each instance overload passes the form's controls and invoice state to a Friend Shared
' overload, which reads company, user, counter and prefix from shared globals. Errors are caught
' and appended to Setting\log.txt.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Data.Common
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing


Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Instance entry point that hands the form's own controls and invoice state to the shared
    ''' overload.
    ''' </summary>
    Sub Save_StaffMaster()
        Save_StaffMaster(RadioGroup2, LabelControl10, Invoice_ID, s, SaleInvoiceBindingSource)
    End Sub
    Friend Shared Sub Save_StaffMaster(RadioGroup2 As RadioGroup, LabelControl10 As Control, Invoice_ID As Integer, s As StringBuilder, SaleInvoiceBindingSource As BindingSource)
        Try

            Dim db As New DataClasses1DataContext
            ' This is the latest row for this user at this counter. Its Closing_Amount becomes the
            ' new opening amount. If there is no such row, Lstaff is Nothing and the new row opens
            ' at 0.
            Dim Lstaff As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName _
                            Order By i.ID Descending Select i).FirstOrDefault()


            ' Removing the release build folder from the path lets a build-output run find
            ' BillingCounter.txt in the project folder.
            Dim path As String = Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim ManuPath As String = path & "\BillingCounter.txt"

            Dim CountName As String = ""
            ' The counter name stored on the new row is the file's first line, or stays empty when
            ' the file is missing.
            If (IO.File.Exists(path & "\BillingCounter.txt") = True) Then
                Using reader As System.IO.TextReader = New IO.StreamReader(ManuPath)
                    CountName = reader.ReadLine()
                End Using
            End If

            ' Unlike Lstaff, this query is not filtered by user, so Sr_No counts rows per company
            ' and counter across all users.
            Dim lastEntry As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName _
                     Order By i.ID Descending Select i).FirstOrDefault()

            Dim Staff As New Tbl_StaffMaster
            If RadioGroup2.Text = "Cash" Then
                With (Staff)
                    If (lastEntry IsNot Nothing) Then
                        .Sr_No = lastEntry.Sr_No + 1
                    Else
                        .Sr_No = 1
                    End If
                    .P_Date = System.DateTime.Now
                    .Billing_Counter = CountName
                    .UserName = _UserName
                    .Type = "BUY"
                    .Amount = Convert.ToDouble(LabelControl10.Text)
                    .Cr_Dr = "CR"
                    .Opening_Amount = If(Lstaff IsNot Nothing, Convert.ToDouble(Lstaff.Closing_Amount), 0) 'table Field Add
                    ' Opening and closing chain the running balance: a previous closing of 1000
                    ' and a sale of 250 give opening 1000 and closing 1250.
                    .Closing_Amount = If(Lstaff IsNot Nothing, Convert.ToDouble(Lstaff.Closing_Amount), 0) + Convert.ToDouble(LabelControl10.Text) 'table Field Add
                    ' The shift number is copied from the user's previous row and is Nothing for
                    ' the user's first row.
                    .Sift_No = If(Lstaff IsNot Nothing, Lstaff.Sift_No, Nothing) 'table Field Add
                    .Remark = ""
                    If Invoice_ID.ToString() = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                    Else
                        ' The + converts the text back to a number, so Invoice_ID 41 with format
                        ' "0000" in s gives the prefix followed by "0042".
                        .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString() & "}", Invoice_ID.ToString() + 1)
                    End If
                    .Company_Code = _CompanyCode
                End With
                db.Tbl_StaffMasters.InsertOnSubmit(Staff)
                db.SubmitChanges()
            End If


        Catch ex As Exception
            ' The exception text and part of the stack trace go to Setting\log.txt, and the caller
            ' continues as if the save succeeded.
            Dim path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            'write the value to the file.
            System.IO.File.AppendAllText(path, Environment.NewLine & "---Pos Save Staff Master---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Passes GETCODE_Receipt as a delegate so that the shared overload can produce receipt numbers
    ''' without a form instance.
    ''' </summary>
    Sub Save_PaymentOption()
        Save_PaymentOption(RadioGroup2, LabelControl10, LookUpEdit1, Invoice_ID, s, SaleInvoiceBindingSource, AddressOf GETCODE_Receipt)
    End Sub
    Friend Shared Sub Save_PaymentOption(RadioGroup2 As RadioGroup, LabelControl10 As Control, LookUpEdit1 As LookUpEdit, Invoice_ID As Integer, s As StringBuilder, SaleInvoiceBindingSource As BindingSource, GETCODE_Receipt As Func(Of Object))
        Try
            Dim db As New DataClasses1DataContext

            ' The payment row is saved before any other step, for every pay type, whether or not a
            ' business is selected.
            Dim ObjPaymentOption As New tblPaymentOption
            With ObjPaymentOption
                .Company_Code = _CompanyCode
                .User_ID = _UserName
                .Amount = Convert.ToDouble(LabelControl10.Text)
                .PayType = RadioGroup2.Text.ToString()
                .Detail = ""
                .Tra_ID = ""


                If Invoice_ID.ToString() = "" Then
                    .Invoice_ID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                Else
                    .Invoice_ID = _NewSalePrefix & String.Format("{0:" & s.ToString() & "}", Invoice_ID.ToString() + 1)
                End If

                .Counter_Name = GblCounterName
            End With
            db.tblPaymentOptions.InsertOnSubmit(ObjPaymentOption)
            ' Each SubmitChanges commits on its own, so a later failure leaves this payment row
            ' saved without its ledger or receipt.
            db.SubmitChanges()

            ' An empty selection skips both the ledger and the receipt. EditValue must not be
            ' Nothing here.
            If LookUpEdit1.EditValue.ToString() <> "" Then
                ' Takes the newest ledger row for the selected business. Its Closing_Balance is
                ' the base for the new credit.
                Dim lastBalance As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode _
                       Order By i.id Descending Select i).FirstOrDefault()

                ' A business with no earlier ledger row gets no ledger entry, although it may
                ' still get a receipt.
                If lastBalance IsNot Nothing Then
                    Dim TntLedger As New Business_Balance_Ledger
                    If RadioGroup2.Text <> "ON A/C" Then
                        With (TntLedger)
                            .Date = System.DateTime.Now
                            .Type = "Sale Item"
                            .Note = (Convert.ToDouble(LabelControl10.Text)).ToString() & "Ruppes Credit added"
                            If Invoice_ID.ToString() = "" Then
                                .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                            Else
                                .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString() & "}", Invoice_ID.ToString() + 1)
                            End If

                            .Company_Code = _CompanyCode
                            .Identy = Val(LookUpEdit1.EditValue)
                            .Credit = Convert.ToDouble(LabelControl10.Text)
                            ' The closing balance grows by the sale amount, so 500 before and a
                            ' 120 sale gives 620.
                            .Closing_Balance = Convert.ToDouble(lastBalance.Closing_Balance) + Convert.ToDouble(Convert.ToDouble(LabelControl10.Text))
                        End With
                        db.Business_Balance_Ledgers.InsertOnSubmit(TntLedger)
                        db.SubmitChanges()
                    End If
                End If

                Dim ObjRece As New tblReceipt
                ' ON A/C sales produce neither a ledger credit nor a receipt. Only the payment row
                ' records them.
                If RadioGroup2.Text <> "ON A/C" Then
                    With (ObjRece)
                        .BusinessName = Val(LookUpEdit1.EditValue)
                        .Date = System.DateTime.Now
                        .Amount = Convert.ToDouble(LabelControl10.Text)
                        .PaymentMethod = RadioGroup2.Text.ToString()
                        .CompanyCode = _CompanyCode
                        ' A new receipt number is requested from the form's generator for each
                        ' receipt written.
                        .ReceiptNumber = GETCODE_Receipt()
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                        If Invoice_ID.ToString() = "" Then
                            .Invoice_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                        Else
                            .Invoice_No = _NewSalePrefix & String.Format("{0:" & s.ToString() & "}", Invoice_ID.ToString() + 1)
                        End If
                    End With
                    db.tblReceipts.InsertOnSubmit(ObjRece)
                    db.SubmitChanges()
                End If
            End If

        Catch ex As Exception
            ' Same logging as in Save_StaffMaster, with its own header so the two failures can be
            ' told apart in the log.
            Dim path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            'write the value to the file.
            System.IO.File.AppendAllText(path, Environment.NewLine & "---Pos Save_PaymentOption---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
