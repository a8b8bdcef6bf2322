' Saves the current point-of-sale order as a held (parked) bill, either adding lines to an
' existing held bill or creating a new one. Both paths first advance the stored KOT counter
' through the Company binding source, then fill a Park header from the grid totals and form
' fields, then add one Park_List1 row for each new grid line. Afterwards a kitchen ticket can be
' printed, and a table order marks its table as running. Each step's failure is appended to
' Setting\log.txt under the startup path, and parkSaved reports the outcome to the caller.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.WebSockets
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraEditors


Imports DevExpress.Data.Linq
Imports DevExpress.Data.Filtering
Imports System.Linq
Imports DevExpress.Data.Linq.Helpers
Imports DevExpress.Printing.Core.Native.PageLayout
Imports DevExpress.Utils
Imports DevExpress.XtraReports.Native
Imports LanroVel.GlobalModule

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Reset to False on entry and set to True only after the line rows are submitted, and in the
    ''' new-bill path only after the commit. A later failure while marking the table does not clear
    ''' it.
    ''' </summary>
    Private parkSaved As Boolean

    ''' <summary>
    ''' Holds the open order as a parked bill. If Invoice_No1 is set, the new grid lines go onto
    ''' that held bill; otherwise a new Park is created. Only grid rows with invoice code "0" are
    ''' written as lines. Marking the table as running happens only if no exception has escaped
    ''' before that point. parkSaved tells the caller whether the lines were saved.
    ''' </summary>
    Public Sub save_Park()
        ' Cleared first so that a caller never sees True left over from an earlier save.
        parkSaved = False
        Try
            ' One data context holds both the header and the line rows, so in the new-bill path
            ' both share the transaction opened on its connection.
            Dim db As New DataClasses1DataContext
            Try
                ' A non-empty Invoice_No1 means a held bill is already loaded, so its header is
                ' updated in place and only the new lines are added to it.
                If Not Invoice_No1 = "" Then
                    Try


                        ' Advances the stored KOT counter past the number on the label, so a label
                        ' of "7" writes 8. A non-numeric label throws here, and the catch logs it
                        ' and continues with the save.
                        SetCurrentRowValueViaBinding(CompanyBindingSource, "Kot_No", Convert.ToInt32(lblKotNo.Text) + 1)
                        Me.Validate()
                        Me.CompanyBindingSource.EndEdit()
                        Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                    Catch ex As Exception
                        ' The "Pos Save1" tag marks a failure in the KOT counter step in the log.
                        ' The save goes on after the message is shown.
                        File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Save1" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                        ErrorMessage(ex)
                    End Try


                    Dim L_Park As Park

                    ' Indexing element 0 throws when no Park has this Invoice_ID. The outer catch
                    ' then logs it, and parkSaved stays False.
                    L_Park = (From cust In db.Parks Where cust.Invoice_ID = Invoice_No1).ToList()(0)

                    With L_Park
                        .Company_Code = _CompanyCode
                        ' The value of LabelControl12 is subtracted from the grid total; for
                        ' example, a total of 500 and a label of "50" give 450. Val returns 0 for
                        ' text that does not start with a number, so nothing is subtracted in that
                        ' case.
                        .Total_Invoice = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                        .Total_Discount = GetTotal(colTotalDiscount)
                        .Total_Taxable = GetTotal(colTaxableValues)
                        ' Total tax is the sum of the four tax columns; for example, IGST 0, SGST
                        ' 9, CGST 9 and CESS 2 give 20.
                        .Total_Tax = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)
                        .Total_IGST = GetTotal(colIGSTAmt_)
                        .Total_CGST = GetTotal(colCGSTAmt_)
                        .Total_CESS = GetTotal(colCESSAmt_)
                        .Total_SGST = GetTotal(colSGSTAmt_)
                        ' Grand_Total and POSfinalpayment get the same net value as Total_Invoice.
                        .Grand_Total = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                        .Invoice_ID = Invoice_No1
                        .Business_Name = Val(LookUpEdit1.EditValue)
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                        ' Convert.ToInt32 turns a Nothing EditValue into 0. A value that cannot be
                        ' converted throws, and the outer catch handles it.
                        .Salesman_ID = Convert.ToInt32(cmbSales.EditValue)
                        .Table_ID = Convert.ToInt32(cmdTable.EditValue)
                        .OrderType = Convert.ToString(CmbOrderType.Text)
                        .Captain_ID = Convert.ToInt32(CmbCaptain.EditValue)
                        .Waiter_Id = Convert.ToInt32(CmbWaiter.EditValue)
                        .POSfinalpayment = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)

                    End With

                    Try
                        db.SubmitChanges()
                    Catch

                    End Try

                    ' Ends the loop holding the KOT number of the last new line, and it is passed
                    ' to the kitchen report. If there are no new lines it stays 0.
                    Dim Kot_no As Integer = 0

                    For i As Integer = 0 To GridView5.DataRowCount - 1
                        Dim Item_Code As Integer = GridView5.GetRowCellValue(i, colItem)
                        ' The quantity is kept as a Double, so fractional quantities are stored as
                        ' shown.
                        Dim Item_Quantity As Double = GridView5.GetRowCellValue(i, colQuantity)
                        Dim InvoiceCode As String = Convert.ToString(GridView5.GetRowCellValue(i, colInvoiceCode))
                        ' Only rows whose invoice code is "0" are written. Every other code,
                        ' including an empty cell (Convert.ToString gives "" for Nothing), is
                        ' skipped, so rows already on the bill are not stored again.
                        If InvoiceCode = "0" Then
                            Kot_no = Convert.ToInt32(GridView5.GetRowCellValue(i, ColKot_No))
                            Dim L_Park_List As New Park_List1

                            With L_Park_List
                                .Item = Convert.ToString(GridView5.GetRowCellValue(i, colItem))
                                .Type = Convert.ToString(GridView5.GetRowCellValue(i, colType))
                                .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(i, GridColumn1))
                                .Saving = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                                .Quantity = Item_Quantity
                                ._1_Rate = Convert.ToDouble(GridView5.GetRowCellValue(i, GridColumn2))
                                ._1_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, GridColumn3))
                                .Total_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, colTotalDiscount))
                                .Taxable_Values = Convert.ToDouble(GridView5.GetRowCellValue(i, colTaxableValues))
                                .CGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colCGST))
                                .CGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colCGSTAmt_))
                                .SGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colSGST))
                                .SGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colSGSTAmt_))
                                .IGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colIGST))
                                .IGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colIGSTAmt_))
                                .CESS = Convert.ToDouble(GridView5.GetRowCellValue(i, colCESS))
                                .CESS_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colCESSAmt_))
                                .Total_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colTotalAmt_))
                                .Company_Code = _CompanyCode
                                ' Links each new line to the existing held bill through its
                                ' invoice number.
                                .Invoice_Code = Invoice_No1
                                .mesure = Convert.ToString(GridView5.GetRowCellValue(i, colmesure))
                                .Kot_No = Convert.ToInt32(GridView5.GetRowCellValue(i, ColKot_No))
                                .Remark = Convert.ToString(GridView5.GetRowCellValue(i, ColRemark))

                                ' A DBNull cell gives an empty string from ToString, so a line
                                ' without a salesman is stored with salesman 0.
                                If GridView5.GetRowCellValue(i, ColSalesman_ID).ToString() = "" Then
                                    .Salesman_ID = 0
                                Else
                                    .Salesman_ID = Convert.ToInt32(GridView5.GetRowCellValue(i, ColSalesman_ID))
                                End If

                                ' An empty weight-flag cell is stored as False, so
                                ' Convert.ToBoolean is only called on a filled cell.
                                If GridView5.GetRowCellValue(i, colweightfrommachine).ToString() <> "" Then
                                    .weightfrommachine = Convert.ToBoolean(GridView5.GetRowCellValue(i, colweightfrommachine))
                                Else
                                    .weightfrommachine = False
                                End If
                                .posweight = Convert.ToString(GridView5.GetRowCellValue(i, colposweight))
                                .WithoutGSTRate_New = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                                .withoutGSTTotal = Convert.ToDouble(GridView5.GetRowCellValue(i, colwithoutGSTTotal))
                                .B2cTaxable = Convert.ToDouble(GridView5.GetRowCellValue(i, colB2cTaxable))
                                .stablerate = Convert.ToDouble(GridView5.GetRowCellValue(i, stablerate))
                                .GSTDiscount = Convert.ToDouble(GridView5.GetRowCellValue(i, colGSTDiscount))
                            End With

                            db.Park_List1s.InsertOnSubmit(L_Park_List)
                            ' Lines are queued here and submitted together after the loop, so
                            ' either all new lines are saved or none are.


                        End If
                    Next
                    ' Sends the queued line rows; parkSaved becomes True only if this call
                    ' returns.
                    db.SubmitChanges()
                    parkSaved = True
                    ' The kitchen ticket is printed only when the box is ticked. It uses the held
                    ' bill's number and the KOT number from the last new line.
                    If ChkKotPrint.Checked Then
                        Report_kitchen(Invoice_No1, Convert.ToInt32(Kot_no))
                    End If
                    Kot_no = 0
                Else
                    ' Read before the KOT counter is advanced. It becomes the new header's
                    ' Invoice_ID and each new line's Invoice_Code.
                    Dim l_invoice_no As Integer = SetParkNo
                    Try

                        ' Same counter step as in the existing-bill path. A failure is logged and
                        ' shown here, and the park is still created.
                        SetCurrentRowValueViaBinding(CompanyBindingSource, "Kot_No", Convert.ToInt32(lblKotNo.Text) + 1)

                        Me.Validate()
                        Me.CompanyBindingSource.EndEdit()
                        Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                    Catch ex As Exception
                        File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Save1" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                        ErrorMessage(ex)
                    End Try

                    Dim L_Park As New Park

                    With L_Park
                        .Company_Code = _CompanyCode
                        .Total_Invoice = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                        .Total_Discount = GetTotal(colTotalDiscount)
                        .Total_Taxable = GetTotal(colTaxableValues)
                        .Total_Tax = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)
                        .Total_IGST = GetTotal(colIGSTAmt_)
                        .Total_CGST = GetTotal(colCGSTAmt_)
                        .Total_CESS = GetTotal(colCESSAmt_)
                        .Total_SGST = GetTotal(colSGSTAmt_)
                        .Grand_Total = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                        .Invoice_ID = l_invoice_no
                        .Business_Name = Val(LookUpEdit1.EditValue)
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                        .Salesman_ID = Convert.ToInt32(cmbSales.EditValue)
                        .Table_ID = Convert.ToInt32(cmdTable.EditValue)
                        .OrderType = Convert.ToString(CmbOrderType.Text)
                        .Captain_ID = Convert.ToInt32(CmbCaptain.EditValue)
                        .Waiter_Id = Convert.ToInt32(CmbWaiter.EditValue)
                        .POSfinalpayment = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)

                    End With


                    ' The header is saved before any line, in one transaction with the lines that
                    ' is committed only after the last line. If this submit throws, no lines are
                    ' written and the catch at the end of the method handles it.
                    db.Connection.Open()
                    db.Transaction = db.Connection.BeginTransaction()
                    db.Parks.InsertOnSubmit(L_Park)
                    ' Inserting the header here means its row exists in the database before any
                    ' line row is sent in this transaction.
                    db.SubmitChanges()



                    Dim Kot_no As Integer = 0
                    For i As Integer = 0 To GridView5.DataRowCount - 1
                        Dim Item_Code As Integer = GridView5.GetRowCellValue(i, colItem)
                        Dim Item_Quantity As Double = GridView5.GetRowCellValue(i, colQuantity)
                        Dim InvoiceCode As String = Convert.ToString(GridView5.GetRowCellValue(i, colInvoiceCode))
                        If InvoiceCode = "0" Then
                            ' Same rule as the other path: only "0" rows are written, and the last
                            ' one's KOT number goes to the ticket.
                            Kot_no = CInt(GridView5.GetRowCellValue(i, ColKot_No))
                            Dim L_Park_List As New Park_List1

                            With L_Park_List
                                .Item = Convert.ToString(GridView5.GetRowCellValue(i, colItem))
                                .Type = Convert.ToString(GridView5.GetRowCellValue(i, colType))
                                .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(i, GridColumn1))
                                .Saving = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                                .Quantity = Item_Quantity
                                ._1_Rate = Convert.ToDouble(GridView5.GetRowCellValue(i, GridColumn2))
                                ._1_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, GridColumn3))
                                .Total_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, colTotalDiscount))
                                .Taxable_Values = Convert.ToDouble(GridView5.GetRowCellValue(i, colTaxableValues))
                                .CGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colCGST))
                                .CGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colCGSTAmt_))
                                .SGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colSGST))
                                .SGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colSGSTAmt_))
                                .IGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colIGST))
                                .IGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colIGSTAmt_))
                                .CESS = Convert.ToDouble(GridView5.GetRowCellValue(i, colCESS))
                                .CESS_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colCESSAmt_))
                                .Total_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colTotalAmt_))
                                .Company_Code = _CompanyCode
                                ' Ties each line to the newly numbered park rather than to
                                ' Invoice_No1.
                                .Invoice_Code = l_invoice_no
                                .mesure = Convert.ToString(GridView5.GetRowCellValue(i, colmesure))
                                .Kot_No = Convert.ToInt32(GridView5.GetRowCellValue(i, ColKot_No))
                                .Remark = Convert.ToString(GridView5.GetRowCellValue(i, ColRemark))

                                If GridView5.GetRowCellValue(i, ColSalesman_ID).ToString() = "" Then
                                    .Salesman_ID = 0
                                Else
                                    .Salesman_ID = Convert.ToInt32(GridView5.GetRowCellValue(i, ColSalesman_ID))
                                End If
                                If GridView5.GetRowCellValue(i, colweightfrommachine).ToString() <> "" Then
                                    .weightfrommachine = Convert.ToBoolean(GridView5.GetRowCellValue(i, colweightfrommachine))
                                Else
                                    .weightfrommachine = False
                                End If

                                .posweight = Convert.ToString(GridView5.GetRowCellValue(i, colposweight))

                                .WithoutGSTRate_New = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                                .withoutGSTTotal = Convert.ToDouble(GridView5.GetRowCellValue(i, colwithoutGSTTotal))
                                .B2cTaxable = Convert.ToDouble(GridView5.GetRowCellValue(i, colB2cTaxable))
                                .stablerate = Convert.ToDouble(GridView5.GetRowCellValue(i, stablerate))
                                .GSTDiscount = Convert.ToDouble(GridView5.GetRowCellValue(i, colGSTDiscount))

                            End With

                            db.Park_List1s.InsertOnSubmit(L_Park_List)


                        End If
                    Next
                    ' The lines are sent inside the open transaction. If this throws, the commit
                    ' below is skipped, and closing the connection in Finally rolls back the
                    ' uncommitted header.
                    db.SubmitChanges()
                    ' After the commit, the header and all new lines become visible together. Only
                    ' then is parkSaved set.
                    db.Transaction.Commit()
                    parkSaved = True
                    If ChkKotPrint.Checked Then
                        Report_kitchen(l_invoice_no, Convert.ToInt32(Kot_no))

                    End If
                    Kot_no = 0
                End If

                ' Only orders whose type text is exactly "Table" change a table's status. Other
                ' order types stop after the park is saved.
                If CmbOrderType.Text = "Table" Then
                    ' A separate context, so this update is outside the park transaction, which
                    ' the new-bill path has already committed by this point.
                    Dim table_2 = New NewsDBMLDataContext()
                    ' The row must match both the displayed table name and the selected table ID.
                    ' If no row matches, indexing element 0 throws, and the outer catch logs it.
                    Dim path As tblTable_Master = ((From i In table_2.tblTable_Masters Where i.Table_Name = cmdTable.Text And i.Table_ID = Convert.ToInt32(cmdTable.EditValue))).ToList()(0)
                    If path IsNot Nothing Then
                        With path

                            .Type = "Running Table"
                        End With
                        ' A failure while saving the table status is passed to the catch below,
                        ' and the table list is not refilled.
                        Try
                            table_2.SubmitChanges()
                        Catch
                            Throw
                        End Try

                        ' Reloads the Table_Master data for the company so that the running status
                        ' shows in the form's table data.
                        Table_MasterTableAdapter.Fill(DrateNex_OfficeDataSet.Table_Master, _CompanyCode)
                    End If
                End If
            Catch ex As Exception
                ' Tagged "Pos Save Park 2", this catches failures in either path and in the table
                ' step. An error in the table step leaves parkSaved True, because the park was
                ' already saved.
                File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Save Park 2" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            Finally
                ' Runs on both paths. In the existing-bill path the connection was not opened
                ' here, and closing an already closed SqlConnection does nothing.
                db.Connection.Close()
            End Try
        Catch ex1 As Exception
            ' Catches what the inner handler does not, such as a failure while creating the data
            ' context or in the Finally close. It logs the full exception text and shows no
            ' message, so the caller only sees parkSaved False.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Save Park " + Environment.NewLine + ex1.ToString() + ex1.StackTrace.Substring(ex1.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
