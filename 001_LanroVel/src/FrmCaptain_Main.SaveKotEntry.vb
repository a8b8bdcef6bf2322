' Saves the current order as a kitchen ticket: one Kot_Entry header holding the grid's totals,
' then one Kot_EntryList row for each grid line not yet tied to an invoice. The header's
' Invoice_ID comes either from the latest ticket already stored for the same table, order type and
' company, or from a fresh number from GETCODE_Park. Each item row carries that same number as
' Invoice_Code. All inserts share one transaction on a LINQ to SQL context, and errors are
' appended to log.txt in the Setting folder beside the executable.
Imports DevExpress.XtraReports.UI
Imports DevExpress.LookAndFeel
Imports System.Configuration
Imports System.Drawing.Text
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Web.HttpUtility
Imports System.ServiceModel
Imports System.Web.Script.Serialization
Imports System.IO
Imports WebSocket4Net
Imports System.Net.Sockets
Imports System.Runtime.Serialization.Formatters.Binary
Imports Newtonsoft.Json
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports SuperSocket.ClientEngine

Imports Bunifu.Framework.UI
Imports Bunifu.Framework.Lib
Imports System.Drawing.Drawing2D

Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Reads totals through GetTotal and rows from GridView5, so the grid must already hold the
    ''' order. GridControl2's DataSource must be a BindingSource over a DataSet, or the DirectCast
    ''' calls throw and the save is logged and abandoned.
    ''' </summary>
    Public Sub Save_KOTEntry()

        Try

            ' A new context is created on each call, and the Finally below closes its connection.
            Dim DB As New DataClasses1DataContext
            Try

                ' The header and its items are written in one transaction, committed after the
                ' last item, so a failure partway stores none of them.
                DB.Connection.Open()
                DB.Transaction = DB.Connection.BeginTransaction()

                ' Finds the newest stored ticket for this table by matching GblTableId, GblType
                ' and the company, and the highest id wins. The branches below test lbltype.Text,
                ' not GblType.
                Dim lastRecord = (From cust In DB.Kot_Entries
                                  Where cust.Table_ID = GlobalModule.GblTableId And cust.OrderType = GlobalModule.GblType And cust.Company_Code = _CompanyCode
                                  Order By cust.id Descending
                                  Select cust).FirstOrDefault

                ' Stays 0 unless a branch below sets it. When set, it becomes both the header's
                ' Invoice_ID and every item's Invoice_Code.
                Dim parkNo As Integer = 0

                If Not lastRecord Is Nothing Then

                    ' A table with an earlier ticket keeps that ticket's Invoice_ID, so each save
                    ' for the table adds another header with the same number instead of drawing a
                    ' new one.
                    If lbltype.Text = "Table" Then
                        Dim tblKot_No As New DataTable
                        With GridControl2
                            Dim gridSource = DirectCast(.DataSource, BindingSource)
                            Dim ds = DirectCast(gridSource.DataSource, DataSet)
                            tblKot_No = ds.Tables(gridSource.DataMember)
                        End With
                        ' Keeps only lines not yet saved (Invoice Code 0), and ToTable copies
                        ' them. The first copied row supplies the header's KotNo, or 0 if none are
                        ' left.
                        tblKot_No.DefaultView.RowFilter = "[Invoice Code]=0"
                        tblKot_No = tblKot_No.DefaultView.ToTable

                        parkNo = CInt(lastRecord.Invoice_ID)

                        Dim kotEntry As New Kot_Entry

                        With kotEntry
                            ' Val reads the leading number of LabelControl12, and text with no
                            ' number gives 0. For example, a grid total of 500 and a label of "50"
                            ' give Total_Invoice 450, and Grand_Total is computed the same way.
                            .Total_Invoice = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                            .Total_Discount = GetTotal(colTotalDiscount)
                            .Total_Taxable = GetTotal(colTaxableValues)
                            ' Sums the four tax columns. With IGST 0, SGST 9, CGST 9 and CESS 0,
                            ' the result is 18.
                            .Total_Tax = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)
                            .Total_IGST = GetTotal(colIGSTAmt_)
                            .Total_CGST = GetTotal(colCGSTAmt_)
                            .Total_CESS = GetTotal(colCESSAmt_)
                            .Total_SGST = GetTotal(colSGSTAmt_)
                            .Grand_Total = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                            .Status = "Pending"
                            .Kot_StartDate = Date.Now
                            ' The same fixed end date is written on every new header and item line
                            ' in this method.
                            .Kot_EndDate = CDate("1991-01-01")
                            ' Val followed by CInt turns an empty or non-numeric selection into 0.
                            .Business_Name = CInt(Val(LookUpEdit1.EditValue))
                            If tblKot_No.Rows.Count > 0 Then
                                .KotNo = tblKot_No.Rows(0).Item("Kot_No")
                            Else
                                .KotNo = 0
                            End If

                            .Invoice_ID = parkNo
                            .Company_Code = _CompanyCode
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                            .Captain_ID = _UserName
                            ' Only this branch sets Waiter_Id, and the other two leave it at the
                            ' Kot_Entry default.
                            .Waiter_Id = 0
                            .Table_ID = Convert.ToInt32(GlobalModule.GblTableId)
                            .OrderType = lbltype.Text
                        End With

                        DB.Kot_Entries.InsertOnSubmit(kotEntry)
                        DB.SubmitChanges()

                    ElseIf lbltype.Text = "Pick Up" Or lbltype.Text = "Home Delivery" Then

                        ' Pick Up and Home Delivery always draw a new park number, even when an
                        ' earlier ticket exists.
                        Dim tblKot_No As New DataTable
                        With GridControl2
                            Dim gridSource = DirectCast(.DataSource, BindingSource)
                            Dim ds = DirectCast(gridSource.DataSource, DataSet)
                            tblKot_No = ds.Tables(gridSource.DataMember)
                        End With
                        ' Same unsaved-line filter as in the Table branch, giving KotNo from the
                        ' first remaining row or 0.
                        tblKot_No.DefaultView.RowFilter = "[Invoice Code]=0"
                        tblKot_No = tblKot_No.DefaultView.ToTable

                        ' The number from GETCODE_Park is also kept in SetParkNo, which is
                        ' declared outside this method. CInt throws if the code is not numeric.
                        SetParkNo = CInt(GETCODE_Park())
                        parkNo = SetParkNo

                        Dim kotEntry As New Kot_Entry
                        With kotEntry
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
                            .Invoice_ID = parkNo
                            .Business_Name = CInt(Val(LookUpEdit1.EditValue))
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                            .Captain_ID = _UserName
                            .Table_ID = Convert.ToInt32(GlobalModule.GblTableId)
                            .OrderType = lbltype.Text
                            .Status = "Pending"
                            .Kot_StartDate = Date.Now
                            .Kot_EndDate = CDate("1991-01-01")
                            If tblKot_No.Rows.Count > 0 Then
                                .KotNo = tblKot_No.Rows(0).Item("Kot_No")
                            Else
                                .KotNo = 0
                            End If

                        End With
                        DB.Kot_Entries.InsertOnSubmit(kotEntry)
                        DB.SubmitChanges()


                    End If


                Else

                    ' With no earlier ticket for this table and type, a new park number is drawn
                    ' whatever lbltype says.
                    Dim tblKot_No As New DataTable
                    With GridControl2
                        Dim gridSource = DirectCast(.DataSource, BindingSource)
                        Dim ds = DirectCast(gridSource.DataSource, DataSet)
                        tblKot_No = ds.Tables(gridSource.DataMember)
                    End With
                    tblKot_No.DefaultView.RowFilter = "[Invoice Code]=0"
                    tblKot_No = tblKot_No.DefaultView.ToTable
                    SetParkNo = CInt(GETCODE_Park())
                    parkNo = SetParkNo

                    Dim kotEntry As New Kot_Entry
                    With kotEntry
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
                        .Invoice_ID = parkNo
                        .Business_Name = CInt(Val(LookUpEdit1.EditValue))
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                        .Captain_ID = _UserName
                        .Table_ID = Convert.ToInt32(GlobalModule.GblTableId)
                        .OrderType = lbltype.Text
                        .Status = "Pending"
                        .Kot_StartDate = Date.Now
                        .Kot_EndDate = CDate("1991-01-01")
                        If tblKot_No.Rows.Count > 0 Then
                            .KotNo = tblKot_No.Rows(0).Item("Kot_No")
                        Else
                            .KotNo = 0
                        End If


                    End With
                    DB.Kot_Entries.InsertOnSubmit(kotEntry)
                    DB.SubmitChanges()


                End If

                Dim kotNo As Integer = 0

                ' If an earlier ticket exists and lbltype is neither Table, Pick Up nor Home
                ' Delivery, no header is inserted and parkNo stays 0. The items below are then
                ' stored with Invoice_Code 0.
                For l = 0 To (GridView5.DataRowCount - 1)
                    Dim itemID As Integer = CInt(GridView5.GetRowCellValue(l, colItem))
                    ' Quantity is read before the filter, so every row, including ones already
                    ' saved, must convert to a number. It is kept as a Double, so fractional
                    ' quantities are stored as shown.
                    Dim Quantity As Double = Convert.ToDouble(GridView5.GetRowCellValue(l, colQuantity))

                    ' Convert.ToString turns Nothing and DBNull into an empty string, so a line
                    ' without an invoice code is skipped, just like lines already saved.
                    If Convert.ToString(GridView5.GetRowCellValue(l, colInvoiceCode)) = "0" Then

                        kotNo = CInt(GridView5.GetRowCellValue(l, ColKot_No))

                        Dim kotLine As New Kot_EntryList

                        With kotLine
                            .Item = Convert.ToString(GridView5.GetRowCellValue(l, colItem))
                            .Type = Convert.ToString(GridView5.GetRowCellValue(l, colType))
                            .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(l, GridColumn1))
                            .Saving = Convert.ToDouble(GridView5.GetRowCellValue(l, colWithoutGSTRate_New))
                            .Quantity = Quantity
                            ._1_Rate = Convert.ToDouble(GridView5.GetRowCellValue(l, GridColumn2))
                            ._1_Discount = Convert.ToDouble(GridView5.GetRowCellValue(l, GridColumn3))
                            .Total_Discount = Convert.ToDouble(GridView5.GetRowCellValue(l, colTotalDiscount))
                            .Taxable_Values = Convert.ToDouble(GridView5.GetRowCellValue(l, colTaxableValues))
                            .CGST = Convert.ToDouble(GridView5.GetRowCellValue(l, colCGST))
                            .CGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(l, colCGSTAmt_))
                            .SGST = Convert.ToDouble(GridView5.GetRowCellValue(l, colSGST))
                            .SGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(l, colSGSTAmt_))
                            .IGST = Convert.ToDouble(GridView5.GetRowCellValue(l, colIGST))
                            .IGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(l, colIGSTAmt_))
                            .CESS = Convert.ToDouble(GridView5.GetRowCellValue(l, colCESS))
                            .CESS_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(l, colCESSAmt_))
                            .Total_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(l, colTotalAmt_))
                            .Company_Code = _CompanyCode
                            ' Links the item to its header, because parkNo holds the Invoice_ID
                            ' written above.
                            .Invoice_Code = parkNo
                            .mesure = Convert.ToString(GridView5.GetRowCellValue(l, colmesure))
                            .Kot_No = Convert.ToInt32(GridView5.GetRowCellValue(l, ColKot_No))
                            .Remark = Convert.ToString(GridView5.GetRowCellValue(l, ColRemark))
                            ' DBNull reads as an empty string here, so a line with no salesman is
                            ' stored with Salesman_ID 0.
                            If ((GridView5.GetRowCellValue(l, ColSalesman_ID)).ToString = "") Then
                                .Salesman_ID = 0
                            Else
                                .Salesman_ID = Convert.ToInt32(GridView5.GetRowCellValue(l, ColSalesman_ID))
                            End If

                            ' New lines start in Process with the whole quantity pending and
                            ' nothing in Quantity_New.
                            .Status = "Process"
                            .Status_KotNo = "Process"
                            .Quantity_Pending = Quantity
                            .Quantity_New = 0
                            .StartDate = Date.Now
                            .End_date = CDate("1991-01-01")

                        End With

                        DB.Kot_EntryLists.InsertOnSubmit(kotLine)
                        ' Each line is submitted on its own but still inside the transaction, so a
                        ' failing line throws before Commit is reached.
                        DB.SubmitChanges()

                    End If


                Next

                kotNo = 0
                ' Reached only when the header and every line were submitted without error.
                DB.Transaction.Commit()

            Catch ex As Exception
                ' The inner handler logs under "Pos Save Park 2" and shows the error. The outer
                ' handler below only logs, and catches failures raised while handling the inner
                ' one.
                ' The Setting folder is created if it is missing, so the log write does not fail.
                Directory.CreateDirectory(Application.StartupPath & "\\Setting")
                ' Logs the message plus the stack trace from its last letter c onward. LastIndexOf
                ' gives -1 when there is none, and Math.Max turns that into 0, so the whole trace
                ' is written.
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save Park 2" _
                                                & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(Math.Max(0, ex.StackTrace.LastIndexOf("c"))))
                ' ErrorMessage shows the failure, and the method then returns without committing.
                ErrorMessage(ex)
            Finally
                ' Runs on success and failure alike. Closing the connection also ends a
                ' transaction that was never committed, discarding its rows.
                DB.Connection.Close()
            End Try

        Catch ex As Exception
            ' Unlike the inner handler, this one does not create the Setting folder, and
            ' ex.ToString already contains the full trace before the tail is appended. If this
            ' write fails, the exception leaves the method.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save Park " _
                                            & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(Math.Max(0, ex.StackTrace.LastIndexOf("c"))))
        End Try

    End Sub


End Class
