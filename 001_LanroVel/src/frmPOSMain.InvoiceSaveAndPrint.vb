' Saves the current POS sale and then prints it. save copies grid quantities, form selections and
' column totals into the current Sale_Invoice row through its binding source. It then writes the
' Company, Sale_Invoice and Sale_Invoice_Item_List tables in that order, stamping every item row
' with the invoice id read back from the header. It also sets the table status for table orders
' and deletes Park and Kot entries tied to Invoice_No1. The id is then handed to Reporting, which
' picks a report class from a stored setting, prints it and may show a preview, while errors are
' appended to Setting\log.txt under the startup path.
Imports System
Imports System.IO
Imports System.Drawing.Printing
Imports SuperSocket.ClientEngine
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI


Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "SAVE & Reporting"


    ''' <summary>
    ''' Save Pos Details
    ''' </summary>
    Sub save()

        Try

            ' Copies each item row's Quantity into LastQuantity, so after the item update both
            ' columns hold the same value.
            For i As Integer = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colLastQuantity, GridView5.GetRowCellValue(i, colQuantity))
            Next

            ' These calls only change the current invoice row in memory; they reach the database
            ' when SaleInvoiceBindingSource.EndEdit and the Sale_Invoice update run below.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Captain_ID", CmbCaptain.EditValue)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Waiter_Id", CmbWaiter.EditValue)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Table_ID", cmdTable.EditValue)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Salesman_ID", cmbSales.EditValue)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OrderType", CmbOrderType.Text)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)
            ' Total Invoice and Grand Total both take the total-amount column sum minus Val of
            ' LabelControl12; Val gives 0 for blank or non-numeric text, so a sum of 500 with "50"
            ' stores 450 and with "" stores 500.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "POSfinalpayment", Convert.ToDouble(LabelControl10.Text))

            '-------------------------------

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
            ' Total Tax is the sum of the four tax column totals, for example 9 + 9 + 0 + 0 = 18.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)

            '-------------------------------

            Dim MonthArr() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
            ' Month is looked up at index Month - 1 of the twelve names, so month 3 stores
            ' "March"; Year stores the current year as a number.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", MonthArr(Date.Now.Month - 1))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", Date.Now.Year)


            ' Each database step has its own handler that logs the error and shows it. A failed
            ' invoice header update stops the save; other failed steps do not stop the later ones.
            Try
                ' Validate commits any pending edit in the focused control before EndEdit closes
                ' the binding source edit and the adapter sends the changes.
                Me.Validate()
                Me.CompanyBindingSource.EndEdit()
                ' After updating and accepting Company changes, the table is refilled for
                ' _CompanyCode so memory matches the database.
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)

            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save1" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

                ErrorMessage(ex)
            End Try


            Try
                Me.Validate()
                Me.SaleInvoiceBindingSource.EndEdit()
                ' A failure here exits save, so no item rows are saved, no cleanup runs and
                ' nothing prints.
                Me.Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save2" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

                ErrorMessage(ex)
                Exit Sub
            End Try


            ' The id is read from the current invoice row after its update, written into
            ' InvoiceCode on every item row, and later passed to Reporting.
            Dim x = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")

            For i As Integer = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colInvoiceCode, x)
            Next
            Try
                Me.Validate()
                Me.SaleInvoiceItemListBindingSource.EndEdit()
                Me.Sale_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List)
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save3" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

                ErrorMessage(ex)
            End Try


            ' Only table orders touch a table row, and it is found by GblTableName and GblTableId
            ' rather than by the cmdTable value.
            If CmbOrderType.Text = "Table" Then
                Dim dbx As New NewsDBMLDataContext
                ' The table must exist in tblTable_Masters. With no match, indexing the empty list
                ' throws, and the outer handler logs and shows it and skips the cleanup and printing.
                Dim TableRow As tblTable_Master = (From i In dbx.tblTable_Masters Where i.Table_Name = GblTableName And i.Table_ID = Convert.ToInt32(GblTableId)).ToList()(0)

                ' A checked ChkISPaid sets "Paid Table"; otherwise the status becomes "Printed
                ' Table".
                If ChkISPaid.Checked Then
                    TableRow.Type = "Paid Table"
                Else
                    TableRow.Type = "Printed Table"
                End If

                ' Clearing the local variable does not undo the change, because the data context
                ' still tracks the row and SubmitChanges saves the new Type.
                TableRow = Nothing
                Try
                    ' A failed status save is logged and shown, but Park cleanup and printing
                    ' still run.
                    dbx.SubmitChanges()

                Catch ex As Exception
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save Table" & Environment.NewLine & ex.ToString())
                    ErrorMessage(ex)
                End Try
            End If
            Try
                ' Cleanup runs only for a non-empty Invoice_No1, and every lookup also filters on
                ' _CompanyCode.
                If Not Invoice_No1 = "" Then

                    Dim db As New DataClasses1DataContext
                    ' FirstOrDefault returns Nothing when no parked header matches, and the delete
                    ' is then skipped; only the first match is removed.
                    Dim ParkRow As Park = (From i In db.Parks Where i.Invoice_ID = Convert.ToString(Invoice_No1) And i.Company_Code = _CompanyCode Select i).FirstOrDefault()
                    If Not ParkRow Is Nothing Then
                        db.Parks.DeleteOnSubmit(ParkRow)
                        db.SubmitChanges()
                    End If

                    ' AsEnumerable makes this Where run in memory over the Park_List1s rows.
                    ' As for the Park header, these rows are matched on Invoice_Code and company.
                    Dim ParkListRows = From i In db.Park_List1s.AsEnumerable() Where i.Invoice_Code = Invoice_No1 And i.Company_Code = _CompanyCode Select i

                    If Not ParkListRows Is Nothing Then
                        ' Each deletion is submitted on its own. A failure partway leaves the
                        ' earlier rows deleted, and the handler below logs the error and shows it.
                        For Each ListRow In ParkListRows.ToList()
                            db.Park_List1s.DeleteOnSubmit(ListRow)
                            db.SubmitChanges()
                        Next

                    End If

                    '----------

                    Dim KotRow As Kot_Entry = (From i In db.Kot_Entries Where i.Invoice_ID = Convert.ToString(Invoice_No1) And i.Company_Code = _CompanyCode Select i).FirstOrDefault()
                    ' The Kot header is removed the same way as the Park header: the first match
                    ' on Invoice_ID and company, and only if one exists.
                    If Not KotRow Is Nothing Then
                        db.Kot_Entries.DeleteOnSubmit(KotRow)
                        db.SubmitChanges()
                    End If

                    ' Kot list rows are filtered in memory and deleted with one submit per row,
                    ' like the Park list rows.
                    Dim KotListRows = From i In db.Kot_EntryLists.AsEnumerable() Where i.Invoice_Code = Invoice_No1 And i.Company_Code = _CompanyCode Select i

                    If Not KotListRows Is Nothing Then
                        For Each KotListRow In KotListRows.ToList()
                            db.Kot_EntryLists.DeleteOnSubmit(KotListRow)
                            db.SubmitChanges()
                        Next

                    End If

                End If
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save Park" & Environment.NewLine & ex.ToString())
                ErrorMessage(ex)
            End Try


            ' With ChkNoPrint unchecked the saved id is printed; otherwise only a success message
            ' is shown.
            If ChkNoPrint.Checked = False Then
                Reporting(x)

            Else
                Msg("Successfully Saved....")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)

        End Try

    End Sub
    ''' <summary>
    ''' Generating Saved details.
    ''' </summary>
    Function Reporting(id As Integer)
        ' Failures while building, printing or previewing the report end up logged under "Pos
        ' Reprot" and are not shown to the user.
        Try

            WaitStart()
            Dim rpt As Object
            ' The inner handler calls WaitStop before rethrowing, so a failed report construction
            ' does not leave the wait state running.
            Try


            ' The "regposwiprint" setting picks the report class: each of "0" to "6" maps to one
            ' class, and any other value falls back to POS_Sale_Report, the same class as "1".
            Dim x = getreg(_ProductName, "regposwiprint")

            If x = "0" Then
                rpt = New POS_Sale_Report_without_GST(id)
            ElseIf x = "1" Then
                rpt = New POS_Sale_Report(id)
            ElseIf x = "2" Then
                rpt = New POS_Sale_Report_without_GST_templete2(id)
            ElseIf x = "3" Then
                rpt = New POS_Sale_Report_without_GST1(id)
            ElseIf x = "4" Then
                rpt = New POS_Sale_Report_without_GST_New(id)
            ElseIf x = "5" Then
                rpt = New POS_Sale_Report_withoutSaving_gst1(id)
            ElseIf x = "6" Then
                rpt = New POS_SaleReport_with_5Pergst(id)
            Else
                rpt = New POS_Sale_Report(id)
            End If
            Catch
                WaitStop()
                Throw
            End Try

            ' rpt is declared As Object, so CreateDocument below is bound at run time on whichever
            ' report class was chosen.
            Dim printTool As New ReportPrintTool(rpt)

            WaitStop()
            Try
                ' With the status dialog off, the document is built synchronously and sent to the
                ' default printer; ChkDuplicatePrint sends the same document a second time.
                printTool.PrintingSystem.ShowPrintStatusDialog = False
                rpt.CreateDocument(False)
                printTool.Print()

                If ChkDuplicatePrint.Checked = True Then
                    printTool.Print()
                End If

            Catch ex As Exception
                ' A print failure is only logged, and control still reaches the preview question.
                File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Pos Reprot Print" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try

            ' A preview is offered only when ChkDirectPrint is unchecked, and shown only if the
            ' user answers yes.
            If ChkDirectPrint.Checked = False Then
                If Question("Do you want to show printed report") Then
                    printTool.ShowPreviewDialog()
                End If
            End If


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Pos Reprot" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Function
#End Region

End Class
