' When the focused row of GridView5 carries a nonzero invoice code, this routine loads the held
' bill (Park) and its stored line (Park_List1). It moves the bill's totals by the difference
' between the row's current amounts and the line's old stored amounts, then overwrites the stored
' line with the row's values. Any exception is appended to Setting\log.txt instead of being
' raised.
Imports System.Data.SqlClient
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
Imports System.IO.Ports
Imports System.ServiceModel
Imports Newtonsoft.Json
Imports DevExpress.XtraReports.UI
Imports DevExpress.LookAndFeel

Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub UpdateKotData()
        Try

            ' A line with no invoice code, or the 0 of a line not yet ordered, has no held bill, so
            ' nothing is changed.
            If Val(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, GridView5.Columns("Invoice Code")).ToString) <> 0 Then
                Dim Db As New DataClasses1DataContext
                ' If no bill matches, Item(0) throws on the empty list, and the outer handler logs
                ' it under "POS Minus".
                Dim parked As Park = (From cust In Db.Parks Where cust.Invoice_ID = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, GridView5.Columns("Invoice Code")).ToString And cust.Company_Code = _CompanyCode).ToList.Item(0)


                ' The line is matched on park id, invoice code, KOT number and company together,
                ' using the same focused row.
                Dim parkedLine As Park_List1 = (From cust In Db.Park_List1s Where cust.id = Val(GetRowValue(GridView5, ColParkId)) And cust.Invoice_Code = Val(GetRowValue(GridView5, colInvoiceCode)) And cust.Kot_No = Val(GetRowValue(GridView5, ColKot_No)) And cust.Company_Code = _CompanyCode).ToList.Item(0)


                ' The bill must be adjusted before the line is overwritten, because each
                ' subtraction reads the line's old stored amount. For example, a bill total of 500
                ' with an old line amount of 100 and a row amount of 150 gives 500 + 150 - 100 =
                ' 550.
                With parked
                    .Total_Invoice = ((parked.Total_Invoice + GetRowValue(GridView5, colTotalAmt_)) - parkedLine.Total_Amt_)
                    .Total_Discount = parked.Total_Discount + GetRowValue(GridView5, colTotalDiscount) - parkedLine.Total_Discount
                    .Total_Taxable = (parked.Total_Taxable + GetRowValue(GridView5, colTaxableValues)) - parkedLine.Taxable_Values
                    ' Total tax moves by the change in the sum of the four tax components: IGST,
                    ' SGST, CGST and CESS.
                    .Total_Tax = parked.Total_Tax + GetRowValue(GridView5, colIGSTAmt_) + GetRowValue(GridView5, colSGSTAmt_) + GetRowValue(GridView5, colCGSTAmt_) + GetRowValue(GridView5, colCESSAmt_) - (parkedLine.IGST_Amt_ + parkedLine.CGST_Amt_ + parkedLine.CESS_Amt_ + parkedLine.SGST_Amt_)
                    .Total_IGST = parked.Total_IGST + GetRowValue(GridView5, colIGSTAmt_) - parkedLine.IGST_Amt_
                    .Total_CGST = parked.Total_CGST + GetRowValue(GridView5, colCGSTAmt_) - parkedLine.CGST_Amt_
                    .Total_CESS = parked.Total_CESS + GetRowValue(GridView5, colCESSAmt_) - parkedLine.CESS_Amt_
                    .Total_SGST = parked.Total_SGST + GetRowValue(GridView5, colSGSTAmt_) - parkedLine.SGST_Amt_
                    .Grand_Total = parked.Grand_Total + GetRowValue(GridView5, colTotalAmt_) - parkedLine.Total_Amt_
                    ' The final payment moves by the change in line total plus all four taxes. It
                    ' is updated separately from Grand_Total, which moves by the line total alone.
                    .POSfinalpayment = parked.POSfinalpayment + (GetRowValue(GridView5, colIGSTAmt_) + GetRowValue(GridView5, colSGSTAmt_) + GetRowValue(GridView5, colCGSTAmt_) + GetRowValue(GridView5, colCESSAmt_) + GetRowValue(GridView5, colTotalAmt_)) - (parkedLine.IGST_Amt_ + parkedLine.CGST_Amt_ + parkedLine.CESS_Amt_ + parkedLine.SGST_Amt_ + parkedLine.Total_Amt_)
                End With

                ' The bill is saved together with the line below, in one SubmitChanges, so both
                ' are stored or neither is.
                With parkedLine
                    ' Saving takes the WithoutGSTRate_New column, the same value stored in
                    ' WithoutGSTRate_New further down.
                    .Saving = Convert.ToDouble(GetRowValue(GridView5, colWithoutGSTRate_New))
                    .Quantity = GetRowValue(GridView5, colQuantity)

                    ' The per-unit rate and discount come from the generically named GridColumn2
                    ' and GridColumn3.
                    ._1_Rate = Convert.ToDouble(GetRowValue(GridView5, GridColumn2))
                    ._1_Discount = Convert.ToDouble(GetRowValue(GridView5, GridColumn3))

                    .Total_Discount = Convert.ToDouble(GetRowValue(GridView5, colTotalDiscount))
                    .Taxable_Values = Convert.ToDouble(GetRowValue(GridView5, colTaxableValues))

                    .CGST = Convert.ToDouble(GetRowValue(GridView5, colCGST))
                    .CGST_Amt_ = Convert.ToDouble(GetRowValue(GridView5, colCGSTAmt_))
                    .SGST = Convert.ToDouble(GetRowValue(GridView5, colSGST))
                    .SGST_Amt_ = Convert.ToDouble(GetRowValue(GridView5, colSGSTAmt_))
                    .IGST = Convert.ToDouble(GetRowValue(GridView5, colIGST))
                    .IGST_Amt_ = Convert.ToDouble(GetRowValue(GridView5, colIGSTAmt_))
                    .CESS = Convert.ToDouble(GetRowValue(GridView5, colCESS))
                    .CESS_Amt_ = Convert.ToDouble(GetRowValue(GridView5, colCESSAmt_))
                    .Total_Amt_ = Convert.ToDouble(GetRowValue(GridView5, colTotalAmt_))
                    .Remark = Convert.ToString(GetRowValue(GridView5, ColRemark))
                    .Salesman_ID = Convert.ToInt32(GetRowValue(GridView5, ColSalesman_ID))
                    .weightfrommachine = GetRowValue(GridView5, colweightfrommachine).ToString
                    .stablerate = Convert.ToDouble(GetRowValue(GridView5, stablerate))
                    .posweight = Convert.ToString(GetRowValue(GridView5, colposweight))
                    .GSTDiscount = Convert.ToDouble(GetRowValue(GridView5, colGSTDiscount))
                    .WithoutGSTRate_New = Convert.ToDouble(GetRowValue(GridView5, colWithoutGSTRate_New))
                    .withoutGSTTotal = Convert.ToDouble(GetRowValue(GridView5, colwithoutGSTTotal))

                    .B2cTaxable = Convert.ToDouble(GetRowValue(GridView5, colB2cTaxable))

                End With

                ' Save failures get their own log label, "POS Minus parkList Update", so they can
                ' be told apart from lookup or conversion failures. The changed entities are then
                ' discarded with the data context.
                Try
                    Db.SubmitChanges()
                Catch ex As Exception
                    Dim filepath = Application.StartupPath & "\\Setting\\log.txt"
                    ' The log entry holds the full exception text, followed by the stack trace
                    ' from its last "c" onward.
                    File.AppendAllText(filepath, Environment.NewLine & "POS Minus parkList Update" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try

            End If
        Catch ex As Exception
            ' Lookup failures, empty or non-numeric cell conversions and grid access errors arrive
            ' here.
            Dim filepath = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(filepath, Environment.NewLine & "POS Minus" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
