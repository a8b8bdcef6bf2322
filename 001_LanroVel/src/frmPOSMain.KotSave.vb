' Saves the current order as a kitchen order ticket: one Kot_Entry header plus one Kot_EntryList
' row for each grid line whose invoice code is 0, all through a single LINQ to SQL data context.
' When Invoice_No1 holds a value, the records are filed under that invoice. Otherwise a new park
' number is taken from GETCODE_Park, kept in SetParkNo, and used as the key for the header and
' every line. Header totals come from the grid rows, less the amount shown in LabelControl12, and
' the order details come from the form's editors. Failures are appended to Setting\log.txt beside
' the executable.
Imports LanroVel.CLS
Imports System.IO
Imports System.IO.Ports
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Repository
Imports System.Linq

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl


    Public Sub Save_KOTEntry()
        Try
            ' The data context's connection is opened by hand so that the transaction assigned to
            ' db.Transaction covers every SubmitChanges call made below.
            Dim db As New DataClasses1DataContext
            Try
                ' The header and its lines are written in one transaction, committed after the
                ' last line, so a failure partway stores none of them.
                db.Connection.Open()
                db.Transaction = db.Connection.BeginTransaction()
                ' An empty Invoice_No1 selects the park branch further down; any other value
                ' writes the ticket under that existing invoice.
                If Invoice_No1 <> "" Then
                    Dim dt As DataTable = New DataTable
                    Dim bs As BindingSource = CType(GridControl2.DataSource, BindingSource)
                    dt = CType(bs.DataSource, DataSet).Tables(bs.DataMember)
                    ' Only rows whose Invoice Code is 0 are kept. ToTable copies the filtered view
                    ' into a new table, so the Compute sums and the KotNo read below cover those
                    ' rows alone.
                    dt.DefaultView.RowFilter = "[Invoice Code]=0"
                    dt = dt.DefaultView.ToTable
                    Dim KOTNo As Integer = 0
                    ' In this branch the header is inserted only when at least one row passed the
                    ' filter; with none, no Kot_Entry is written.
                    If dt.Rows.Count > 0 Then
                        Dim obj As New Kot_Entry
                        With obj
                            ' Total_Invoice and Grand_Total are both the Total Amt_ sum less Val
                            ' of LabelControl12's text. For example, lines of 100 and 50 with the
                            ' label showing "10" give 140. Val reads only a leading number and
                            ' yields 0 for an empty or non-numeric label, so nothing is subtracted
                            ' then.
                            .Total_Invoice = Convert.ToDouble(dt.Compute("SUM([Total Amt_])", "")) - Val(LabelControl12.Text)
                            .Total_Discount = Convert.ToDouble(dt.Compute("SUM([Total Discount])", ""))
                            .Total_Taxable = Convert.ToDouble(dt.Compute("SUM([Taxable Values])", ""))
                            ' Total_Tax adds the four tax sums, so it equals Total_IGST +
                            ' Total_CGST + Total_CESS + Total_SGST set just below.
                            .Total_Tax = Convert.ToDouble(dt.Compute("SUM([SGST Amt_])", "")) + Convert.ToDouble(dt.Compute("SUM([CGST Amt_])", "")) + Convert.ToDouble(dt.Compute("SUM([CESS Amt_])", "")) + Convert.ToDouble(dt.Compute("SUM([IGST Amt_])", ""))
                            .Total_IGST = Convert.ToDouble(dt.Compute("SUM([IGST Amt_])", ""))
                            .Total_CGST = Convert.ToDouble(dt.Compute("SUM([CGST Amt_])", ""))
                            .Total_CESS = Convert.ToDouble(dt.Compute("SUM([CESS Amt_])", ""))
                            .Total_SGST = Convert.ToDouble(dt.Compute("SUM([SGST Amt_])", ""))
                            .Grand_Total = Convert.ToDouble(dt.Compute("SUM([Total Amt_])", "")) - Val(LabelControl12.Text)
                            .Company_Code = _CompanyCode
                            .Invoice_ID = Invoice_No1
                            .Business_Name = Val(LookUpEdit1.EditValue)
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                            ' Convert.ToInt32 turns an editor value of Nothing into 0, but a text
                            ' value must parse as a whole number or the save fails.
                            .Salesman_ID = Convert.ToInt32(cmbSales.EditValue)
                            .Table_ID = Convert.ToInt32(cmdTable.EditValue)
                            .OrderType = Convert.ToString(CmbOrderType.Text)
                            .Captain_ID = Convert.ToInt32(CmbCaptain.EditValue)
                            .Waiter_Id = Convert.ToInt32(CmbWaiter.EditValue)
                            .Status = "Pending"
                            .Kot_StartDate = Date.Now
                            .Kot_EndDate = "1991-01-01"
                            ' KotNo comes from the first filtered row only, so the header carries
                            ' one KOT number even if the lines hold different Kot_No values.
                            .KotNo = dt.Rows(0).Item("Kot_No")
                        End With
                        ' The header is sent to the database now but stays uncommitted until the
                        ' Commit after both branches.
                        db.Kot_Entries.InsertOnSubmit(obj)
                        db.SubmitChanges()
                    End If
                    Dim bol As Integer = 0
                    Dim Item As Integer = 0
                    Dim Quantity As Double = 0

                    ' DataRowCount walks the grid view's data rows by index rather than the
                    ' filtered copy, so each row is tested again for an invoice code of "0". A
                    ' DBNull code converts to "" and is skipped.
                    For i As Integer = 0 To GridView5.DataRowCount - 1
                        Item = GridView5.GetRowCellValue(i, colItem)
                        ' The quantity is kept as a Double, so a fractional quantity is stored as
                        ' shown in Quantity and Quantity_Pending.
                        Quantity = GridView5.GetRowCellValue(i, colQuantity)
                        Dim checkTemp As String = Convert.ToString(GridView5.GetRowCellValue(i, colInvoiceCode))
                        If checkTemp = "0" Then
                            KOTNo = Convert.ToInt32(GridView5.GetRowCellValue(i, ColKot_No))
                            Dim obj As New Kot_EntryList
                            With obj
                                .Item = Convert.ToString(GridView5.GetRowCellValue(i, colItem))
                                .Type = Convert.ToString(GridView5.GetRowCellValue(i, colType))
                                .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(i, GridColumn1))
                                .Saving = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                                .Quantity = Quantity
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
                                ' Each line is filed under Invoice_No1, the same value stored as
                                ' the header's Invoice_ID, which links the lines to their header.
                                .Invoice_Code = Invoice_No1
                                .mesure = Convert.ToString(GridView5.GetRowCellValue(i, colmesure))
                                .Kot_No = Convert.ToInt32(GridView5.GetRowCellValue(i, ColKot_No))
                                .Remark = Convert.ToString(GridView5.GetRowCellValue(i, ColRemark))
                                ' A DBNull salesman cell gives "" from ToString and is stored as
                                ' 0. Any other value must convert to Int32.
                                If GridView5.GetRowCellValue(i, ColSalesman_ID).ToString = "" Then
                                    .Salesman_ID = 0
                                Else
                                    .Salesman_ID = Convert.ToInt32(GridView5.GetRowCellValue(i, ColSalesman_ID))
                                End If

                                ' New lines start with Status and Status_KotNo set to "Process",
                                ' the whole quantity pending and Quantity_New at 0, while the
                                ' header starts as "Pending".
                                .Status = "Process"
                                .Status_KotNo = "Process"
                                .Quantity_Pending = Quantity
                                .Quantity_New = 0
                                .StartDate = Date.Now
                                .End_date = "1991-01-01"
                            End With
                            db.Kot_EntryLists.InsertOnSubmit(obj)
                            ' Each line is submitted on its own, but every insert stays inside the
                            ' single transaction, so all of them are committed or discarded
                            ' together.
                            db.SubmitChanges()
                        End If

                    Next
                Else
                    Dim dt As New DataTable
                    Dim bs As BindingSource = CType(GridControl2.DataSource, BindingSource)
                    dt = CType(bs.DataSource, DataSet).Tables(bs.DataMember)
                    ' The park branch filters the same way, but here the filtered copy is used
                    ' only to pick the header's KotNo.
                    dt.DefaultView.RowFilter = "[Invoice Code]=0"
                    dt = dt.DefaultView.ToTable
                    ' GETCODE_Park's result is kept in SetParkNo, which outlives this method, and
                    ' copied into Temp2, which keys both the header and each line written below.
                    SetParkNo = GETCODE_Park()
                    Dim Temp2 As Integer = SetParkNo
                    Dim obj As New Kot_Entry
                    With obj
                        .Company_Code = _CompanyCode
                        ' Totals in this branch come from GetTotal for each grid column rather
                        ' than from Compute over the filtered copy; the same LabelControl12
                        ' deduction applies to Total_Invoice and Grand_Total.
                        .Total_Invoice = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                        .Total_Discount = GetTotal(colTotalDiscount)
                        .Total_Taxable = GetTotal(colTaxableValues)
                        .Total_Tax = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)
                        .Total_IGST = GetTotal(colIGSTAmt_)
                        .Total_CGST = GetTotal(colCGSTAmt_)
                        .Total_CESS = GetTotal(colCESSAmt_)
                        .Total_SGST = GetTotal(colSGSTAmt_)
                        .Grand_Total = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                        .Invoice_ID = Temp2
                        .Business_Name = Val(LookUpEdit1.EditValue)
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                        .Salesman_ID = Convert.ToInt32(cmbSales.EditValue)
                        .Table_ID = Convert.ToInt32(cmdTable.EditValue)
                        .OrderType = Convert.ToString(CmbOrderType.Text)
                        .Captain_ID = Convert.ToInt32(CmbCaptain.EditValue)
                        .Waiter_Id = Convert.ToInt32(CmbWaiter.EditValue)
                        .Status = "Pending"
                        .Kot_StartDate = Date.Now
                        .Kot_EndDate = "1991-01-01"
                        ' Unlike the invoice branch, the header here is always inserted. With no
                        ' rows of invoice code 0, its KotNo is 0 and no lines follow it.
                        If dt.Rows.Count > 0 Then
                            .KotNo = dt.Rows(0).Item("Kot_No")
                        Else
                            .KotNo = 0
                        End If
                    End With
                    db.Kot_Entries.InsertOnSubmit(obj)
                    db.SubmitChanges()
                    Dim bol As Integer = 0
                    Dim Item As Integer = 0
                    Dim Quantity As Double = 0

                    Dim Kot_No As Integer = 0
                    ' This loop repeats the invoice branch's line logic row by row; the only
                    ' difference is that each line's Invoice_Code is the new park number.
                    For i As Integer = 0 To GridView5.DataRowCount - 1
                        Item = GridView5.GetRowCellValue(i, colItem)
                        Quantity = GridView5.GetRowCellValue(i, colQuantity)
                        Dim checkTemp As String = Convert.ToString(GridView5.GetRowCellValue(i, colInvoiceCode))
                        If checkTemp = "0" Then
                            Kot_No = CInt(GridView5.GetRowCellValue(i, ColKot_No))
                            Dim obj1 As New Kot_EntryList
                            With obj1
                                .Item = Convert.ToString(GridView5.GetRowCellValue(i, colItem))
                                .Type = Convert.ToString(GridView5.GetRowCellValue(i, colType))
                                .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(i, GridColumn1))
                                .Saving = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                                .Quantity = Quantity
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
                                ' Temp2 is used here so every line matches the header's Invoice_ID
                                ' for this park number.
                                .Invoice_Code = Temp2
                                .mesure = Convert.ToString(GridView5.GetRowCellValue(i, colmesure))
                                .Kot_No = Convert.ToInt32(GridView5.GetRowCellValue(i, ColKot_No))
                                .Remark = Convert.ToString(GridView5.GetRowCellValue(i, ColRemark))
                                If GridView5.GetRowCellValue(i, ColSalesman_ID).ToString = "" Then
                                    .Salesman_ID = 0
                                Else
                                    .Salesman_ID = Convert.ToInt32(GridView5.GetRowCellValue(i, ColSalesman_ID))
                                End If
                                .Status = "Process"
                                .Status_KotNo = "Process"
                                .Quantity_Pending = Quantity
                                .Quantity_New = 0
                                .StartDate = Date.Now
                                .End_date = "1991-01-01"
                            End With
                            db.Kot_EntryLists.InsertOnSubmit(obj1)
                            db.SubmitChanges()
                        End If
                    Next
                    bol = 0
                    Item = 0
                    Quantity = 0
                End If
                ' Commit is reached only when the chosen branch finishes without an exception. On
                ' any failure it is skipped, and the Finally closes the connection with the
                ' transaction still open, so none of its inserts are kept.
                db.Transaction.Commit()
            Catch ex As Exception
                ' The log sits in a Setting folder under the application's startup path.
                Dim ts1 As String = Application.StartupPath & "\\Setting\\log.txt"
                ' The Setting folder is created if it is missing, so the log write does not fail.
                Directory.CreateDirectory(Application.StartupPath & "\\Setting")
                ' The entry is labelled "Pos Save Park 2" and holds the message followed by the
                ' stack trace from its last "c" onward.
                File.AppendAllText(ts1, Environment.NewLine & "Pos Save Park 2" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ' The exception is passed to ErrorMessage only after it has been logged, so a
                ' failure inside that call cannot prevent the log line from being written.
                ErrorMessage(ex)
            Finally
                ' The connection is closed on success and on failure alike, so the next call to
                ' this method opens a fresh one.
                db.Connection.Close()
            End Try
        Catch ex2 As Exception
            ' This runs when the inner handler itself fails, for example when the stack trace has
            ' no "c". No message is shown to the user on this path.
            Dim ts2 As String = Application.StartupPath & "\\Setting\\log.txt"
            ' This path does not create the Setting folder first. It writes ex2.ToString, which
            ' already includes the type, message and full trace, and then appends the trace's tail
            ' again.
            File.AppendAllText(ts2, Environment.NewLine & "Pos Save Park " & Environment.NewLine & ex2.ToString & ex2.StackTrace.Substring(ex2.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
