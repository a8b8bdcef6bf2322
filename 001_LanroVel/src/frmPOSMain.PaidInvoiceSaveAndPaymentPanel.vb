' Saves a point-of-sale invoice and supports the payment and detail panels around it. save1 first
' copies each grid line's quantity into its last-quantity column and writes the header fields and
' grid totals into the current Sale_Invoice row. It then saves the Company, Sale_Invoice and
' item-list tables in that order, stamping every item row with the invoice's id between the last
' two saves, and finally removes the matching park and KOT rows. The other methods fill the bank
' and wallet pickers from Payment_Option, reset the item tiles and their data, and check and reset
' the staff entry fields. Each method appends its failures to Setting\log.txt under the startup
' path.
Imports System.IO
Imports DevExpress.XtraEditors.Filtering
Imports System.Web.UI.WebControls
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Must run with the invoice row current in SaleInvoiceBindingSource and the item rows loaded
    ''' in GridView5, because every value is written through that binding and every total is read
    ''' from that grid.
    ''' </summary>
    Sub save1()


        Try
            ' Copies each line's current quantity into colLastQuantity before anything is saved,
            ' so the saved item rows carry the quantity as it stood at this save.
            For i = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colLastQuantity, GridView5.GetRowCellValue(i, colQuantity))
            Next

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Captain_ID", CmbCaptain.EditValue)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Waiter_Id", CmbWaiter.EditValue)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Table_ID", cmdTable.EditValue)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Salesman_ID", cmbSales.EditValue)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OrderType", CmbOrderType.Text)

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)

            ' Val reads the leading number in the label's text and gives 0 when there is none. For
            ' example, a column total of 1050 and a label of "50" store 1000, and the same value
            ' is stored as Grand Total.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "POSfinalpayment", Convert.ToDouble(LabelControl10.Text))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
            ' Total Tax is the sum of the four tax column totals. For example, IGST 0, SGST 9,
            ' CGST 9 and CESS 2 give 20, and each part is also stored on its own below.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)



            Dim months() As String = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
            ' The month name comes from the array at the current month minus one, so March (3)
            ' gives index 2, "March".
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", months(Date.Now.Month - 1))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", DateTime.Now.Year)
            ' Each save step has its own Try, so a failure is logged and shown. If the invoice
            ' update fails, the later steps are skipped so no items are written against it, and
            ' the failure reaches the caller, which then writes no payments and prints nothing.
            Try
                ' Validate runs before EndEdit so that pending editor values are pushed into the
                ' bound rows before the adapter writes them.
                Me.Validate()
                Me.CompanyBindingSource.EndEdit()
                Me.CompanyTableAdapter.Update(DrateNex_OfficeDataSet.Company)
                Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
                ' AcceptChanges followed by FillBy reloads the company row for _CompanyCode from
                ' the database after the save. A failure in this block is logged and shown, but
                ' save1 still goes on to save the invoice.
                Me.CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)

            Catch ex As Exception
                ' The log entry holds a step tag, the message, and the stack trace from its last
                ' "c" onward.
                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save1" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try

            Try
                Me.Validate()
                Me.SaleInvoiceBindingSource.EndEdit()
                Me.Sale_InvoiceTableAdapter.Update(DrateNex_OfficeDataSet.Sale_Invoice)
            Catch ex As Exception
                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save2" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                Throw

            End Try
            ' The id is read only after the invoice table is updated. The item rows are then given
            ' that value through colInvoiceCode before they are saved, so the item save must stay
            ' after the invoice save.
            Dim refNo = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")
            For i = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colInvoiceCode, refNo)
            Next
            Try
                Me.Validate()
                Me.SaleInvoiceItemListBindingSource.EndEdit()
                ' A failure here is logged and shown but not rethrown. The invoice stays saved,
                ' and the caller continues as if the items had been saved.
                Me.Sale_Invoice_Item_ListTableAdapter.Update(DrateNex_OfficeDataSet.Sale_Invoice_Item_List)
            Catch ex As Exception
                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save3" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try

            Try
                ' Park and KOT rows are removed only when an invoice number is set. This runs
                ' after the invoice is saved, and a failure here is logged and shown.
                If Not Invoice_No1 = "" Then
                    Dim db As New DataClasses1DataContext
                    ' In this query the filter runs in the database, while the list queries below
                    ' filter in memory.
                    Dim ParkRow As Park = (From i As Park In db.Parks
                                 Where i.Invoice_ID.ToString = Invoice_No1 And _
                                 i.Company_Code = _CompanyCode Select i).FirstOrDefault

                    If Not ParkRow Is Nothing Then
                        db.Parks.DeleteOnSubmit(ParkRow)
                        db.SubmitChanges()
                    End If

                    ' AsEnumerable loads the rows and filters them in memory, with Invoice_Code
                    ' compared as text. Every matching list row is deleted, but only the first
                    ' Park and Kot_Entry header is.
                    Dim ParkListRows = From i In db.Park_List1s.AsEnumerable
                                Where i.Invoice_Code.ToString = Invoice_No1 And _
                                i.Company_Code = _CompanyCode Select i

                    If Not ParkListRows Is Nothing Then
                        ' ToList takes a snapshot of the matches before deleting. Each row is
                        ' submitted on its own, so a failure partway through leaves the earlier
                        ' deletions committed.
                        For Each rec In ParkListRows.ToList()
                            db.Park_List1s.DeleteOnSubmit(rec)
                            db.SubmitChanges()
                        Next
                    End If

                    Dim KotRow As Kot_Entry = (From i As Kot_Entry In db.Kot_Entries
                                 Where i.Invoice_ID.ToString = Invoice_No1 And _
                                 i.Company_Code = _CompanyCode Select i).FirstOrDefault

                    If Not KotRow Is Nothing Then
                        db.Kot_Entries.DeleteOnSubmit(KotRow)
                        db.SubmitChanges()
                    End If

                    Dim KotListRows = From i In db.Kot_EntryLists.AsEnumerable
                                Where i.Invoice_Code.ToString = Invoice_No1 And _
                                i.Company_Code = _CompanyCode Select i

                    If Not KotListRows Is Nothing Then
                        For Each rec In KotListRows.ToList()
                            db.Kot_EntryLists.DeleteOnSubmit(rec)
                            db.SubmitChanges()
                        Next
                    End If

                End If

            Catch ex As Exception
                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Save Delete Park and Kot entry" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Lists the distinct Detail values for cheque and card pay types as bank choices. The combo is
    ''' cleared only after the query has filled the table, so if the query fails, the old items stay
    ''' and the error is only logged.
    ''' </summary>
    Public Sub FillCheque()
        Try
            Dim dt As New DataTable
            Using nCon As New SqlClient.SqlConnection(con)
                nCon.Open()
                Dim selectCMD As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType in ('CHEQUE','CREDIT CARD','DEBIT CARD')", nCon)

                Using SDA As SqlDataAdapter = New SqlDataAdapter(selectCMD)
                    SDA.Fill(dt)
                End Using
            End Using
            cmbBank.Properties.Items.Clear()
            For Each R As DataRow In dt.Rows
                cmbBank.Properties.Items.Add(R("Detail"))
            Next

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Fill Cheque" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Works the same way as FillCheque, but takes only WALLET pay types and fills CmbWallet.
    ''' </summary>
    Public Sub FillWallet()
        Try
            Dim dt As New DataTable
            Using nCon As New SqlClient.SqlConnection(con)
                nCon.Open()
                Dim selectCMD As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType='WALLET'", nCon)

                Using SDA As SqlDataAdapter = New SqlDataAdapter(selectCMD)
                    SDA.Fill(dt)
                End Using
            End Using
            CmbWallet.Properties.Items.Clear()
            For Each R As DataRow In dt.Rows
                CmbWallet.Properties.Items.Add(R("Detail"))
            Next

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Fill Wallet" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton16_Click_1(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        Try
            ' Hides the detail panel before Clear resets the form. An exception is only logged, so
            ' the panel can end up hidden even when Clear fails.
            PnlDetail.Visible = False


            Clear()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Close Detail" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            ' Removes the filters on all four tile views, then reloads the company's items and the
            ' SqlDataSource2 data so that the tiles show the full, current item list.
            TileView1.ActiveFilter.Clear()
            TileView3.ActiveFilter.Clear()
            TileView4.ActiveFilter.Clear()
            TileView5.ActiveFilter.Clear()
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            ' The connection string and the first query parameter must both be set before Fill.
            ' The XpoProvider prefix is added in front of the saved connection string.
            Me.SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            Me.SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
            Me.SqlDataSource2.Fill()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Clear" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when both fields pass. Result starts False, so an exception during the
    ''' checks also returns False.
    ''' </summary>
    Private Function Validation() As Boolean
        Dim Result As Boolean

        Try
            Dim ret As Boolean = True
            Dim Msg As String = ""

            If ComboBoxEdit1.Text = "" Then
                Msg = Msg + "Please Select Type." + vbCrLf
                ' Focus goes to the first field that fails. TextEdit3 takes it only when the type
                ' check passed. If both fail, the message has two lines and the type box is
                ' focused.
                ComboBoxEdit1.Focus()
                ret = False
            End If
            ' The check compares the text as written, so "0" is rejected while "0.00" or " "
            ' passes.
            If TextEdit3.Text = "" Or TextEdit3.Text = "0" Then
                Msg = Msg + "Please Enter Amount." + vbCrLf
                If ret Then
                    TextEdit3.Focus()
                End If
                ret = False
            End If

            If Not ret Then
                XtraMessageBox.Show(Msg, "Validation", MessageBoxButtons.OK)
            End If
            Result = ret
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Validation" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

        Return Result
    End Function
    Private Sub Clear_StaffManage()
        Try
            ComboBoxEdit1.Text = ""
            ' Resets the second combo to "CR" rather than leaving it empty; the other fields are
            ' blanked.
            ComboBoxEdit2.Text = "CR"
            TextEdit3.Text = ""
            TextEdit4.Text = ""
            txtPassword.Text = ""
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Clear StaffManage" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
