' Saves the order shown on this control as a "park". It first raises the stored KOT counter on the
' company row. Then, inside one database transaction, it either merges the grid totals into the
' newest park record for the table or inserts a new park record. Each grid line not yet tied to an
' invoice is written as a Park_List1 row under that park number. After the commit it can print a
' kitchen ticket, and for table orders it marks the table as running through a second data
' context.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Runtime.InteropServices
Imports BarcodeLib
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Internal
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraRichEdit.API.Native
Imports Newtonsoft.Json
Imports WebSocket4Net

Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Reads the order from GridView5, the column totals from GetTotal, the type from lbltype, the
    ''' deduction from LabelControl12, and the table, type and company from the shared fields
    ''' GblTableId, GblType and _CompanyCode.
    ''' </summary>
    Public Sub save_Park()
        Dim db As DataClasses1DataContext = Nothing
        Try
            db = New DataClasses1DataContext
            Try
                ' Stores lblKotNo plus one in the current company row's Kot_No, so a label of "41"
                ' saves 42 for the next order. This is saved before the park transaction starts,
                ' so it is kept even if the park save later fails.
                SetCurrentRowValueViaBinding(CompanyBindingSource, "Kot_No", Convert.ToInt32(lblKotNo.Text) + 1)
                ' Validate commits pending control edits, EndEdit pushes them into the bound row,
                ' and Update writes the Company table. This order is needed, or the new counter
                ' never reaches the database.
                Me.Validate()
                CompanyBindingSource.EndEdit()
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Catch ex As Exception
                ' A failure here is logged under "Pos Save1" and shown, but the park save still
                ' goes on.
                IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt",
                                          Environment.NewLine + "Pos Save1" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(Math.Max(0, ex.StackTrace.LastIndexOf("c"))))
                ErrorMessage(ex)
            End Try
            ' The connection is opened and the transaction is assigned to the context so that
            ' every SubmitChanges below runs inside it until the Commit.
            db.Connection.Open()
            db.Transaction = db.Connection.BeginTransaction()
            Dim parkNo As Integer
            ' Newest park (highest id) for this table, order type and company, or Nothing if there
            ' is none.
            Dim lastPark = (From cust In db.Parks Where cust.Table_ID = GblTableId And cust.OrderType = GblType And cust.Company_Code = _CompanyCode).OrderByDescending(Function(cust) cust.id).Select(Function(cust) cust).FirstOrDefault
            parkNo = 0
            If lastPark IsNot Nothing Then

                ' Only a "Table" order merges into the existing park record. Pick Up and Home
                ' Delivery always insert a new one. For any other type text, when a record exists,
                ' no park row is written and parkNo stays 0, so the item lines below are stored
                ' with Invoice_Code 0.
                If lbltype.Text = "Table" Then
                    ' Reuses the existing invoice number, so the new lines join the same park.
                    parkNo = lastPark.Invoice_ID
                    With lastPark
                        ' Adds the grid total to the stored total and subtracts the LabelControl12
                        ' amount. For example, stored 500, grid 300 and label 20 give 780. Val
                        ' turns non-numeric label text into 0.
                        .Total_Invoice = (.Total_Invoice + GetTotal(colTotalAmt_)) - Val(LabelControl12.Text)
                        .Total_Discount = .Total_Discount + GetTotal(colTotalDiscount)

                        .Total_Taxable = .Total_Taxable + GetTotal(colTaxableValues)
                        ' The tax total grows by the sum of the IGST, SGST, CGST and CESS column
                        ' totals.
                        .Total_Tax = .Total_Tax + GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)
                        .Total_IGST = .Total_IGST + GetTotal(colIGSTAmt_)
                        .Total_CGST = .Total_CGST + GetTotal(colCGSTAmt_)
                        .Total_CESS = .Total_CESS + GetTotal(colCESSAmt_)
                        .Total_SGST = .Total_SGST + GetTotal(colSGSTAmt_)

                        .Grand_Total = (.Grand_Total + GetTotal(colTotalAmt_)) - Val(LabelControl12.Text)
                        .Table_ID = Convert.ToInt32(GblTableId)
                        ' POSfinalpayment grows by the four tax totals plus the amount total.
                        .POSfinalpayment = .POSfinalpayment + GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_) + GetTotal(colTotalAmt_)

                    End With
                    ' Sends the updated totals inside the open transaction.
                    db.SubmitChanges()


                ElseIf lbltype.Text = "Pick Up" Or lbltype.Text = "Home Delivery" Then
                    ' A fresh invoice number comes from SetParkNo and is used both for the park
                    ' and for its lines.
                    parkNo = SetParkNo
                    Dim newPark As New Park
                    With newPark

                        .Company_Code = _CompanyCode
                        .Total_Invoice = (GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
                        .Total_Discount = GetTotal(colTotalDiscount)
                        .Total_Taxable = GetTotal(colTaxableValues)
                        .Total_Tax = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)
                        .Total_IGST = GetTotal(colIGSTAmt_)
                        .Total_CGST = GetTotal(colCGSTAmt_)
                        .Total_CESS = GetTotal(colCESSAmt_)
                        .Total_SGST = GetTotal(colSGSTAmt_)
                        .Grand_Total = (GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
                        .Invoice_ID = parkNo
                        ' Val gives 0 when the lookup value is not numeric.
                        .Business_Name = Val(LookUpEdit1.EditValue)
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                        .Captain_ID = _UserName
                        .Table_ID = Convert.ToInt32(GblTableId)
                        .POSfinalpayment = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) _
                        + GetTotal(colCESSAmt_) + GetTotal(colTotalAmt_)
                        .OrderType = lbltype.Text

                    End With
                    db.Parks.InsertOnSubmit(newPark)
                    db.SubmitChanges()
                End If
            Else
                ' With no earlier park for this table and type, every order type inserts a new
                ' record, unlike the type check in the branch above.
                parkNo = SetParkNo
                Dim newPark As New Park
                With newPark

                    .Company_Code = _CompanyCode
                    .Total_Invoice = (GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
                    .Total_Discount = GetTotal(colTotalDiscount)
                    .Total_Taxable = GetTotal(colTaxableValues)
                    .Total_Tax = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)
                    .Total_IGST = GetTotal(colIGSTAmt_)
                    .Total_CGST = GetTotal(colCGSTAmt_)
                    .Total_CESS = GetTotal(colCESSAmt_)
                    .Total_SGST = GetTotal(colSGSTAmt_)
                    .Grand_Total = (GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
                    .Invoice_ID = parkNo
                    .Business_Name = Val(LookUpEdit1.EditValue)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                    .Captain_ID = _UserName
                    .Table_ID = Convert.ToInt32(GblTableId)
                    .POSfinalpayment = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) _
                    + GetTotal(colCESSAmt_) + GetTotal(colTotalAmt_)
                    .OrderType = lbltype.Text

                End With
                db.Parks.InsertOnSubmit(newPark)
                db.SubmitChanges()
            End If

            Dim kotnumber As Integer = 0
            ' DataRowCount covers only data rows, so group rows and the new-item row are not
            ' visited.
            For i = 0 To GridView5.DataRowCount - 1
                Dim item As Integer = CInt(GridView5.GetRowCellValue(i, colItem))
                ' The quantity is kept as a Double, so fractional quantities are stored as shown.
                Dim qty As Double = Convert.ToDouble(GridView5.GetRowCellValue(i, colQuantity))
                ' Only rows whose invoice code cell reads "0" are written; rows with any other
                ' code are skipped. This keeps a merge into an existing park from writing those
                ' lines a second time.
                If Convert.ToString(GridView5.GetRowCellValue(i, colInvoiceCode)) = "0" Then
                    ' kotnumber ends up holding the KOT number of the last written row, and that
                    ' value is what the kitchen ticket receives.
                    kotnumber = CInt(GridView5.GetRowCellValue(i, ColKot_No))
                    Dim parkLine As New Park_List1
                    With parkLine

                        .Item = Convert.ToString(GridView5.GetRowCellValue(i, colItem))
                        .Type = Convert.ToString(GridView5.GetRowCellValue(i, colType))
                        .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(i, GridColumn1))
                        .Saving = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                        .Quantity = qty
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
                        ' Links the line to its park through the shared park number.
                        .Invoice_Code = parkNo
                        .mesure = Convert.ToString(GridView5.GetRowCellValue(i, colmesure))
                        .Kot_No = Convert.ToInt32(GridView5.GetRowCellValue(i, ColKot_No))
                        .Remark = Convert.ToString(GridView5.GetRowCellValue(i, ColRemark))
                        ' An empty cell, such as a DBNull that converts to empty text, is stored
                        ' as 0. The checks below use the same pattern, storing False, 0 or empty
                        ' text.
                        If GridView5.GetRowCellValue(i, ColSalesman_ID).ToString = "" Then
                            .Salesman_ID = 0
                        Else
                            .Salesman_ID = Convert.ToInt32(GridView5.GetRowCellValue(i, ColSalesman_ID))
                        End If
                        If GridView5.GetRowCellValue(i, colweightfrommachine).ToString = "" Then
                            .weightfrommachine = False
                        Else
                            .weightfrommachine = Convert.ToBoolean(GridView5.GetRowCellValue(i, colweightfrommachine))
                        End If

                        If GridView5.GetRowCellValue(i, stablerate).ToString = "" Then
                            .stablerate = 0
                        Else
                            .stablerate = Convert.ToDouble(GridView5.GetRowCellValue(i, stablerate))
                        End If
                        If GridView5.GetRowCellValue(i, colposweight).ToString = "" Then
                            .posweight = ""
                        Else
                            .posweight = Convert.ToString(GridView5.GetRowCellValue(i, colposweight))
                        End If

                        If GridView5.GetRowCellValue(i, colGSTDiscount).ToString = "" Then
                            .GSTDiscount = 0
                        Else
                            .GSTDiscount = Convert.ToDouble(GridView5.GetRowCellValue(i, colGSTDiscount))
                        End If
                        If GridView5.GetRowCellValue(i, colWithoutGSTRate_New).ToString = "" Then
                            .WithoutGSTRate_New = 0
                        Else
                            .WithoutGSTRate_New = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                        End If
                        If GridView5.GetRowCellValue(i, colwithoutGSTTotal).ToString = "" Then
                            .withoutGSTTotal = 0
                        Else
                            .withoutGSTTotal = Convert.ToDouble(GridView5.GetRowCellValue(i, colwithoutGSTTotal))
                        End If
                        If GridView5.GetRowCellValue(i, colB2cTaxable).ToString = "" Then
                            .B2cTaxable = 0
                        Else
                            .B2cTaxable = Convert.ToDouble(GridView5.GetRowCellValue(i, colB2cTaxable))
                        End If

                    End With
                    db.Park_List1s.InsertOnSubmit(parkLine)
                    ' Each line is sent on its own inside the save's transaction. A failure partway
                    ' rolls back the park and its lines, and skips the ticket and the table status.
                    db.SubmitChanges()

                End If

            Next
            ' The commit makes the park record and all its lines permanent together. The ticket
            ' and the table update below run only after it succeeds.
            db.Transaction.Commit()
            db.Connection.Close()

            If ChkKotPrint.Checked = True Then

                ' Prints with the committed park number and the last written row's KOT number. If
                ' no row was written, kotnumber stays 0.
                Report_kitchen(parkNo, kotnumber)
            Else
            End If

            kotnumber = 0
            If lbltype.Text = "Table" Then
                Dim dbss As New NewsDBMLDataContext
                ' The table row is matched on both name and id, and the first match is taken. If
                ' there is no match, indexing throws into the outer handler, but the committed
                ' park stays saved.
                Dim tableRow As tblTable_Master = (From i In dbss.tblTable_Masters Where i.Table_Name = GblTableName _
                                        And i.Table_ID = Convert.ToInt32(GblTableId)).ToList()(0)
                With tableRow
                    ' Marks the table as running so it shows as occupied.
                    .Type = "Running Table"
                End With

                ' A failure to mark the table as running is shown to the user.
                Try
                    dbss.SubmitChanges()
                Catch ex As Exception
                    ErrorMessage(ex)
                End Try
            End If

        Catch ex As Exception
            ' The outer handler rolls back any uncommitted park rows, writes to the log file and
            ' shows the error.
            If db IsNot Nothing Then db.Connection.Close()
            ' Logs the full exception text plus the part of the stack trace from its last "c"
            ' onward, then shows the error.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt",
                                Environment.NewLine + "Pos Save Park " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(Math.Max(0, ex.StackTrace.LastIndexOf("c"))))
            ErrorMessage(ex)
        End Try

    End Sub
End Class
