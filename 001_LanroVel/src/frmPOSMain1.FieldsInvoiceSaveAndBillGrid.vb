' This is part of a point-of-sale screen. The constructor loads company-filtered lookup tables and
' hides a button for users who are not managers. When a line in the bill grid changes,
' LeaveOrEditvalueEvent recalculates that line's discount, taxable value and tax, then rr shows
' the new grid totals on the labels. save then writes the grid's summary totals into the current
' invoice row. It saves the company, invoice and item tables in that order, stamping each item
' with the new invoice id, and then prints through Reporting or shows a confirmation.
Imports System.Drawing
Imports System.IO
Imports LanroVel.GlobalModule
Imports System.Text
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Dim strarr(1) As String
    Dim CustomerNm As String = ""
    Dim characters As New StringBuilder
    Dim numbers As New StringBuilder
    Dim s As New StringBuilder

    Dim Invoice_ID As Integer = 0
    ''' <summary>
    ''' Replace returns the path unchanged when the "\bin\x86\Release" segment is absent. When
    ''' running from that build folder, it points at the folder above instead.
    ''' </summary>
    Dim appFolder = Application.StartupPath.Replace("\bin\x86\Release", "")
    Dim con As String = GblConectionString

    Dim globalchangenames As Boolean = True
    Dim dtDetail As New DataTable

    Public Sub New()
        InitializeComponent()
        ' Each lookup adapter is filled with _CompanyCode, so the dropdowns hold only the current
        ' company's rows.
        CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
        BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        Product_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
        TagTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Tag, _CompanyCode)
        Item_GroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item_Group, _CompanyCode)
        Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        ' The "XpoProvider=MSSqlServer;" prefix lets the DevExpress SqlDataSource treat the stored
        ' settings connection string as SQL Server.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Queries(0).Parameters(1).Value = True
        SqlDataSource2.Fill()
        lblCounter.Text = GblCounterName
        Dim db As New DataClasses1DataContext
        Dim login As New Logintable
        ' A row is returned only when the logged-in user id matches and ISManager is true. Nothing
        ' here means the user is not a manager, so SimpleButton11 is hidden.
        login = (From i In db.Logintables Where i.id = _UserName And i.ISManager = True Select i).FirstOrDefault()
        If login Is Nothing Then
            Try
                SimpleButton11.Visible = False
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GO Managerment" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
        End If
    End Sub

#Region "New Code Use For Save "
    ''' <summary>
    ''' Returns the value of the column's first summary item. If reading it throws, for example
    ''' because the column has no summary, the text "None" is returned instead of a number. rr turns
    ''' that into "0".
    ''' </summary>
    Function GetTotal(col As DevExpress.XtraGrid.Columns.GridColumn)
        Try
            Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue

        Catch ex As Exception
            Return "None"
        End Try

    End Function
#End Region
    Sub save()
        Try
            ' Copies each data row's current Quantity into LastQuantity before the rows are
            ' written.
            For i As Integer = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, Me.colLastQuantity, GridView5.GetRowCellValue(i, Me.colQuantity))
            Next
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)
            ' Subtracts the numeric value of LabelControl12's text from the line-total sum. For
            ' example, a total of 1180 and a label of "80" give 1100. Grand Total below is set to
            ' the same figure.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "POSfinalpayment", Convert.ToDouble(LabelControl10.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
            ' Total Tax adds the four tax-amount summaries, so it equals Total IGST + SGST + CGST
            ' + CESS written below.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)
            Dim month As String() = New String(11) {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
            ' Month is a 1–12 number, so subtracting 1 gives the array index. March (3) maps to
            ' index 2.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", month(DateTime.Now.Month - 1))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", DateTime.Now.Year)
            ' Each save stage has its own Try. A failure is logged and shown. A failed invoice
            ' update stops the save; after other failures the next stage still runs.
            Try
                Me.Validate()
                Me.CompanyBindingSource.EndEdit()
                ' The company table is updated, marked unchanged, then reloaded for the same
                ' company code so later edits start from the stored values.
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Save1" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try
            Try
                Me.Validate()
                Me.SaleInvoiceBindingSource.EndEdit()
                Me.Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Save2" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
                ' Leaving here stops the item rows from being written when the invoice row did not
                ' save, since they need that invoice's id.
                Exit Sub
            End Try

            ' The id is read from the current invoice row after its update and written into every
            ' item row's InvoiceCode, linking the lines to this invoice.
            Dim id1 = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")
            For i As Integer = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, Me.colInvoiceCode, id1)
            Next

            Try
                Me.Validate()
                Me.SaleInvoiceItemListBindingSource.EndEdit()
                Me.Sale_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List)
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Save3" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try
            ' With ChkNoPrint ticked, only the success message is shown. Otherwise Reporting
            ' prints the saved invoice.
            If Not ChkNoPrint.Checked Then
                Reporting(id1)
            Else
                Msg("Successfully Saved....")
            End If
        Catch ex As Exception
            ' Errors reaching this handler are written to the log and shown.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Save" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)

        End Try

    End Sub
#Region "*** Reporting "
    ''' <summary>
    ''' The wait indicator is shown while the report object is built. Print errors are only written
    ''' to the log, and any other error exits after logging, with no message to the user.
    ''' </summary>
    Function Reporting(id As Integer)
        Try
            WaitStart()
            Dim report
            Try
            ' The "regposwiprint" setting picks the print layout by the values "0" to "5". Any
            ' other value falls back to POS_Sale_Report, the same layout as "1".
            Dim wr = getreg(_ProductName, "regposwiprint")
            If wr = "0" Then
                report = New POS_Sale_Report_without_GST(id)
            ElseIf wr = "1" Then
                report = New POS_Sale_Report(id)
            ElseIf wr = "2" Then
                report = New POS_Sale_Report_without_GST_templete2(id)
            ElseIf wr = "3" Then
                report = New POS_Sale_Report_without_GST1(id)
            ElseIf wr = "4" Then
                report = New POS_Sale_Report_without_GST_New(id)
            ElseIf wr = "5" Then
                report = New POS_Sale_Report_withoutSaving_gst1(id)
            Else
                report = New POS_Sale_Report(id)
            End If
            Catch
                ' Stops the wait indicator before rethrowing, so a failed report construction does
                ' not leave it on screen. The outer handler then logs the error.
                WaitStop()
                Throw
            End Try
            Dim tool As New ReportPrintTool(report)
            WaitStop()
            Try
                ' Builds the document and sends it straight to the printer without the print
                ' status dialog.
                tool.PrintingSystem.ShowPrintStatusDialog = False
                report.CreateDocument(False)
                tool.Print()
                Try
                Catch ac As Exception
                End Try
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Reprot Print" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
            ' A preview is offered only when ChkDirectPrint is unticked and the user answers yes.
            If Not ChkDirectPrint.Checked Then
                If Question("Do you want to show printed report") Then
                    tool.ShowPreviewDialog()
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Pos Reprot" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Function

#End Region

    ''' <summary>
    ''' Recomputes the edited row from its rate, quantity, per-unit discount and tax percentages,
    ''' then refreshes the total labels through rr. For example, rate 100, quantity 2, GridColumn3
    ''' discount 5, in-state with SGST 9 and CGST 9: discount 10, taxable 190, SGST and CGST 17.1
    ''' each, line total 224.2.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView5, colTotalDiscount, GetRowValue(GridView5, GridColumn3) * GetRowValue(GridView5, colQuantity))
        Dim SRate As Object = GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity)
        Dim oldTaxableValue As Object = GetRowValue(GridView5, colTaxableValues)
        SetRowValue(GridView5, colwithoutGSTTotal, GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity) - GetRowValue(GridView5, colTotalDiscount))

        ' Copies the rate into stablerate, so the taxable value below is based on the same rate as
        ' colwithoutGSTTotal.
        SetRowValue(GridView5, stablerate, GetRowValue(GridView5, colWithoutGSTRate_New))

        SetRowValue(GridView5, colTaxableValues, GetRowValue(GridView5, stablerate) * GetRowValue(GridView5, colQuantity) - GetRowValue(GridView5, colTotalDiscount))
        ' Stores GridColumn2 × quantity minus the taxable value. With GridColumn2 at 120 in the
        ' example above, that is 240 − 190 = 50.
        SetRowValue(GridView5, colWithoutGSTDiscount, GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity) - GetRowValue(GridView5, colTaxableValues))

        Dim gstper As Object = GetRowValue(GridView5, colIGST) + GetRowValue(GridView5, colCGST) + GetRowValue(GridView5, colSGST) + GetRowValue(GridView5, colCESS)
        ' Divides the discounted amount by 1 plus the summed tax percentage. In the example, 190 /
        ' 1.18 ≈ 161.02.
        SetRowValue(GridView5, colB2cTaxable, (((GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colWithoutGSTRate_New)) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTotalDiscount)) / (1 + gstper / 100))

        SetRowValue(GridView5, colCompanyCode, _CompanyCode)

        ' When the control's Tag equals the company state, tax is split into SGST and CGST.
        ' Otherwise the whole rate goes to IGST, and the unused amounts are set to 0 so stale
        ' values do not stay in the grid totals.
        If Me.Tag = _CompanyState Then
            SetRowValue(GridView5, colSGSTAmt_, GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colSGST) / 100)
            SetRowValue(GridView5, colCGSTAmt_, GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colCGST) / 100)
            SetRowValue(GridView5, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView5, colIGSTAmt_, GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colIGST) / 100)
            SetRowValue(GridView5, colSGSTAmt_, 0)
            SetRowValue(GridView5, colCGSTAmt_, 0)
        End If
        ' CESS is charged on the taxable value in both branches.
        SetRowValue(GridView5, colCESSAmt_, GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colCESS) / 100)
        Dim disdiff As Integer
        disdiff = Val(GetRowValue(GridView5, colTaxableValues)) - Val(GetRowValue(GridView5, colTotalDiscount))
        Dim tottax As Double
        tottax = Convert.ToDouble(GetRowValue(GridView5, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colCESSAmt_))
        ' The line total is the taxable value plus all four tax amounts.
        SetRowValue(GridView5, colTotalAmt_, Convert.ToDouble(GetRowValue(GridView5, colTaxableValues)) + tottax)

        Dim amtbeforetax As Object = (GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) * (GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colWithoutGSTRate_New))) - (GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colTotalDiscount))
        Dim gsts As Object = (GetRowValue(GridView5, colIGST) + GetRowValue(GridView5, colCGST) + GetRowValue(GridView5, colSGST) + GetRowValue(GridView5, colCESS))
        ' Backs the tax out of the discounted amount in the same way as colB2cTaxable.
        ' colGSTDiscount is then GridColumn2 × quantity minus that amount. With the example
        ' numbers, 240 − 161.02 ≈ 78.98.
        Dim taxExclusiveAmt As Object = amtbeforetax / (1 + gsts / 100)
        Dim SRate1 As Object = GetRowValue(GridView5, GridColumn2)
        Dim disgst As Object = (SRate1 * GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)) - taxExclusiveAmt

        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, Me.colGSTDiscount, disgst)


        rr()

    End Sub
    ''' <summary>
    ''' Shows the summary totals for discount, line total and tax. Text containing "N" ("None" from
    ''' GetTotal, or "NaN") is shown as "0". Other values are formatted with two decimals, so 224.2
    ''' displays as "224.20".
    ''' </summary>
    Sub rr()
        LabelControl6.Text = GetTotal(colTotalDiscount).ToString
        LabelControl8.Text = GetTotal(colTotalAmt_).ToString
        LabelControl1.Text = (GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)).ToString
        If LabelControl6.Text.Contains("N") Then
            LabelControl6.Text = "0"
        Else
            Dim roundedvalued As Double = LabelControl6.Text
            LabelControl6.Text = roundedvalued.ToString("n2")
        End If
        If LabelControl8.Text.Contains("N") Then
            LabelControl8.Text = "0"
        Else
            Dim roundedvalued As Double = LabelControl8.Text
            LabelControl8.Text = roundedvalued.ToString("n2")
        End If
        If LabelControl1.Text.Contains("N") Then
            LabelControl1.Text = "0"
        Else
            Dim roundedvalued As Double = LabelControl1.Text
            LabelControl1.Text = roundedvalued.ToString("n2")
        End If
    End Sub

    Dim Gbl_Amount As Double = 0

End Class
