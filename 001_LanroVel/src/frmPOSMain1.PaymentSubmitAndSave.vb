' Finishes a point-of-sale sale from the payment panel. It checks that the entered payment lines
' add up to the amount due, numbers the invoice from the company's last one, and saves the invoice
' header and items. It then writes one payment-option row per payment line and, when a business is
' picked, ledger credits and receipts. The submit handler sets the order: numbering, then save1
' for the dataset saves, then LINQ inserts through a new data context, then reporting. save1 and
' the handlers share form state such as the binding sources, the zero pattern in s and Invoice_ID.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Net.Mail
Imports System.IO.Compression
Imports System.Runtime.InteropServices
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Imports System.Drawing.Printing

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub SimpleButton15_Click_1(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        Try
            ' An empty item grid makes the click do nothing.
            If GridView5.DataRowCount = 0 Then
            Else
                ' The amount due is met by the payment grid total plus the discount label; for
                ' example, payments of 900 and a discount of 100 match a due label of 1000.
                Dim Total As Decimal = Convert.ToDecimal(GridView6.Columns("Amount").SummaryItem.SummaryValue) + Convert.ToDecimal(lblDiscount.Text)
                ' The label text is converted to Decimal, and the two values must match exactly.
                If Total = Convert.ToDecimal(LabelControl10.Text) Then
                    ' globalchangenames stays False while saving and is set True again after save1
                    ' and in the catch, so a failure does not leave it False.
                    globalchangenames = False
                    Dim db As New DataClasses1DataContext
                    ' The last invoice is the one with the highest id for this company, not the
                    ' highest invoice number.
                    Dim LastInv = (From i In db.Sale_Invoices Where i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault
                    s.Clear()
                    ' s becomes a run of _InvoiceLength zeros, used as a custom numeric format so
                    ' the number is zero-padded; with a length of 4 it is "0000".
                    For integer1 As Integer = 1 To _InvoiceLength
                        s.Append("0")
                    Next

                    ' If the company has no invoice yet, neither field is set here and Invoice_ID
                    ' keeps its earlier value.
                    If Not (LastInv Is Nothing) Then
                        Dim x = LastInv.Invoice_ID
                        ' The numeric part follows the prefix; with prefix "INV" and last number
                        ' "INV0041", Invoice_ID is 41.
                        Invoice_ID = CInt(x.Substring(Convert.ToInt32(_NewSalePrefix.Length)))
                        ' Adding 1 to the string makes VB convert it to a number, so 41 gives 42.
                        ' Formatted with "0000" and the prefix, the new invoice number is
                        ' "INV0042", and the company's "New Sale Last" stores 42.
                        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Invoice_ID.ToString + 1)
                        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & s.ToString & "}", Invoice_ID.ToString + 1))
                    End If
                    saveinventory()
                    Save_StaffMaster1()
                    ' save1 runs after numbering, so the new number is already in the invoice row
                    ' when it is written.
                    save1()
                    globalchangenames = True
                    Linq_Management_ForNew()

                    Dim db1 As New DataClasses1DataContext
                    ' Each payment line of dtDetail becomes one tblPaymentOption row, submitted
                    ' one at a time.
                    For Each rowrec As DataRow In dtDetail.Rows
                        Dim glt As New tblPaymentOption
                        With glt
                            .Company_Code = _CompanyCode
                            .User_ID = _UserName
                            .Amount = Convert.ToDouble(rowrec("Amount"))
                            .PayType = rowrec("PayType").ToString
                            .Detail = rowrec("Detail").ToString
                            .Tra_ID = rowrec("Tra_ID").ToString
                            If Invoice_ID.ToString = "" Then
                                .Invoice_ID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                            Else
                                ' Rebuilt with the same prefix, pattern and +1 as the invoice row,
                                ' so payments carry the same invoice number.
                                .Invoice_ID = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", Invoice_ID.ToString + 1)
                            End If

                            .Counter_Name = GblCounterName
                        End With
                        db1.tblPaymentOptions.InsertOnSubmit(glt)
                        db1.SubmitChanges()
                    Next

                    ' Ledger and receipt rows are written only when a business is chosen in
                    ' LookUpEdit1.
                    If LookUpEdit1.EditValue.ToString <> "" Then
                        Dim bb = (From i In db1.Business_Balance_Ledgers Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault
                        ' With no earlier ledger row for the business, no ledger credits are
                        ' written, though receipts below still are.
                        If bb Is Nothing Then

                        Else
                            For Each rowrec As DataRow In dtDetail.Rows
                                Dim glt As New Business_Balance_Ledger
                                ' ONAC and LAY OFF lines add neither a ledger credit nor a
                                ' receipt.
                                If rowrec("PayType") <> "ONAC" AndAlso rowrec("PayType") <> "LAY OFF" Then
                                    With glt
                                        .Date = Date.Now
                                        .Type = "Sale Item"
                                        .Note = rowrec("Amount").ToString + "Ruppes Credit added"
                                        If Invoice_ID.ToString = "" Then
                                            .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                        Else
                                            .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", Invoice_ID.ToString + 1)
                                        End If

                                        .Company_Code = _CompanyCode
                                        .Identy = Val(LookUpEdit1.EditValue)
                                        .Credit = Convert.ToDouble(rowrec("Amount"))
                                        ' Running balance: a prior closing of 1000 with lines of
                                        ' 200 and 300 gives closing balances of 1200, then 1500,
                                        ' because bb is replaced by each new row.
                                        .Closing_Balance = Convert.ToDouble(bb.Closing_Balance) + Convert.ToDouble(rowrec("Amount"))
                                    End With
                                    db1.Business_Balance_Ledgers.InsertOnSubmit(glt)
                                    db1.SubmitChanges()
                                    bb = glt
                                End If

                            Next

                        End If

                        For Each rowrec As DataRow In dtDetail.Rows
                            Dim glt As New tblReceipt
                            If rowrec("PayType") <> "ONAC" AndAlso rowrec("PayType") <> "LAY OFF" Then
                                With glt
                                    .BusinessName = Val(LookUpEdit1.EditValue)
                                    .Date = Date.Now
                                    .Amount = Convert.ToDouble(rowrec("Amount"))
                                    .PaymentMethod = rowrec("PayType").ToString
                                    .CompanyCode = _CompanyCode
                                    ' A fresh receipt number is fetched for each qualifying line.
                                    .ReceiptNumber = GETCODE_Receipt()
                                End With
                                db1.tblReceipts.InsertOnSubmit(glt)
                                db1.SubmitChanges()
                            End If
                        Next

                    End If
                    PnlPaymentOption.Visible = False
                    ' The invoice id is read after save1, so the report gets the saved invoice.
                    Dim Det = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")
                    Reporting(Det)
                    SimpleButton9_Click(Nothing, Nothing)
                    rr()
                    Fill_SaleAmt()
                Else
                    ' Mismatched totals save nothing, and the panel stays open.
                    MessageBox.Show("Amount Not Same")
                End If
            End If


        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the startup folder and shown to the
            ' user.
            globalchangenames = True
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Submit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub


    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        Try
            ' Unbinds the payment grid and hides the panel; errors are only logged, with no
            ' message shown.
            GridControl4.DataSource = Nothing
            PnlPaymentOption.Visible = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Close" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub RBtnDelete_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RBtnDelete.ButtonClick
        ' Removing a payment row changes the Amount summary that submit compares against the
        ' amount due.
        GridView6.DeleteSelectedRows()
    End Sub

    ''' <summary>
    ''' Writes the sale totals into the current invoice row, then saves the company, invoice and
    ''' item tables in that order. Only an invoice save failure, or an error outside the inner Try
    ''' blocks, is rethrown to the caller.
    ''' </summary>
    Sub save1()
        Try
            Dim Det As Object
            For DD = 0 To GridView5.DataRowCount - 1
                ' LastQuantity takes each row's current Quantity before saving.
                GridView5.SetRowCellValue(DD, colLastQuantity, GridView5.GetRowCellValue(DD, colQuantity))
            Next
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)

            ' Total Invoice and Grand Total are the item total less LabelControl12. Val gives 0
            ' for non-numeric text, so 1050 and "50" give 1000, and an empty label leaves 1050.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "POSfinalpayment", Convert.ToDouble(LabelControl10.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
            ' Total Tax is the sum of the IGST, SGST, CGST and CESS columns, each also stored on
            ' its own below.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)

            Dim Monthname As String() = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
            ' Month numbers 1 to 12 map to array indexes 0 to 11.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", Monthname(DateTime.Now.Month - 1))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", DateTime.Now.Year)
            ' The Company row holds "New Sale Last" and is saved first, then reloaded for this
            ' company. Each save has its own Try, so a failed Company or item save is logged and
            ' the next save still runs; a failed invoice save stops save1 and reaches the caller.
            Try
                Me.Validate()
                Me.CompanyBindingSource.EndEdit()
                CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
                CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save1" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try
            Try
                Me.Validate()
                Me.SaleInvoiceBindingSource.EndEdit()
                Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save2" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
                Throw
            End Try
            ' Items are stamped with the invoice id read after the invoice save and are saved
            ' last, so they refer to the stored invoice.
            Det = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")
            For DD = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(DD, colInvoiceCode, Det)
            Next
            Try
                Me.Validate()
                Me.SaleInvoiceItemListBindingSource.EndEdit()
                Sale_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List)
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save3" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Rethrown so SimpleButton15's catch logs the error again, restores globalchangenames
            ' and shows the error.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Fills cmbBank with the distinct detail texts recorded on cheque and card payment options, so
    ''' they can be picked again.
    ''' </summary>
    Sub FillCheque()
        Try
            Dim Dt As New DataTable
            Using conn As New SqlConnection(con)
                conn.Open()
                Dim cmd As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType in ('CHEQUE','CREDIT CARD','DEBIT CARD')", conn)
                Using adp As New SqlDataAdapter(cmd)
                    adp.Fill(Dt)
                End Using
            End Using
            ' Cleared first, so repeated calls do not duplicate entries.
            cmbBank.Properties.Items.Clear()
            For Each RowREC As DataRow In Dt.Rows
                cmbBank.Properties.Items.Add(RowREC("Detail"))
            Next
        Catch ex As Exception
            ' Failures are only logged, with no message to the user.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Fill Cheque" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
