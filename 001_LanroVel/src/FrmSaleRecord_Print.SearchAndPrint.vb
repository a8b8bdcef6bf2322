' Lets the user search the current company's saved sale invoices by date and two text filters,
' then reprint the focused invoice in a layout chosen when the form is built. The constructor
' stores the print format and fills the invoice, business and company tables for _CompanyCode. The
' Search and Clear buttons both end in refresh, which loads the grid's data source. The Print
' button passes the focused row's id to Reporting. Linq_Management_ForNew appends a debit ledger
' row built from the focused grid row.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI

Partial Public Class FrmSaleRecord_Print
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This is copied from the global connection string when the form is created.
    ''' </summary>
    Dim con As String = GblConectionString
    Dim dtDetail As New DataTable
    Dim Gbl_Amount As Double = 0

    ''' <summary>
    ''' Reporting reads the global G_printFormate later, so the format chosen here applies to every
    ''' reprint made from this form.
    ''' </summary>
    Sub New(printFormate As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        G_printFormate = printFormate
        Sale_InvoiceTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice, _CompanyCode)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
    End Sub

    ''' <summary>
    ''' The query parameters are positional: 0 is the company code, 1 is the date, 2 is TextEdit1's
    ''' text and 3 is TextEdit2's value. The XPO provider prefix is added to the connection string
    ''' on each call.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = TextEdit1.Text
        ' An empty second filter is sent as an empty string instead of Nothing.
        If TextEdit2.EditValue = Nothing Then
            SqlDataSource1.Queries(0).Parameters(3).Value = ""
        Else
            SqlDataSource1.Queries(0).Parameters(3).Value = TextEdit2.EditValue.ToString
        End If
        SqlDataSource1.Fill()

    End Sub
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The task runs in the background and is not awaited, so this Catch only sees failures
            ' in starting it, not errors thrown inside ClearOnUiThread.
            Dim newThread As Threading.Tasks.Task = Threading.Tasks.Task.Run(AddressOf ClearOnUiThread)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmSaleRecord_Print  LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmSaleRecord_Print SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' The invoice id is read from the focused grid row. Any exception here, including one
            ' from Reporting's setup, is discarded without logging.
            Dim id As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colid)
            Reporting(id)
        Catch ex As Exception
        End Try
    End Sub

#Region "Reporting Call"
    Public Function Reporting(id As Integer)
        Try
            WaitStart()
            Dim report As Object
            Dim tool As ReportPrintTool
            ' The integer format is compared to string cases through VB conversion. For example,
            ' format 3 selects POS_Sale_Report_without_GST1, and any value outside 0 to 5 falls
            ' back to POS_Sale_Report, the same layout as format 1.
            Select Case G_printFormate
                Case "0"
                    report = New POS_Sale_Report_without_GST(id)
                Case "1"
                    report = New POS_Sale_Report(id)
                Case "2"
                    report = New POS_Sale_Report_without_GST_templete2(id)
                Case "3"
                    report = New POS_Sale_Report_without_GST1(id)
                Case "4"
                    report = New POS_Sale_Report_without_GST_New(id)
                Case "5"
                    report = New POS_Sale_Report_withoutSaving_gst1(id)
                Case Else
                    report = New POS_Sale_Report(id)
            End Select

            ' report is typed Object, so it is cast to IReport for the print tool, and the
            ' CreateDocument call below is late-bound.
            tool = New ReportPrintTool(DirectCast(report, DevExpress.XtraReports.IReport))
            WaitStop()
            tool.PrintingSystem.ShowPrintStatusDialog = False
            ' The pages are built synchronously before Print. Print then sends them to the default
            ' printer without a dialog or status window.
            report.CreateDocument(False)
            tool.Print()
        Catch ex As Exception
            ' This stops the wait indicator when the failure happens before the normal WaitStop
            ' call above.
            WaitStop()
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmSaleRecord_Print Reprot" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
#End Region
    ''' <summary>
    ''' Clear resets both filters and the date to today, then reruns the search so the grid shows
    ''' today's invoices.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            TextEdit1.EditValue = Nothing
            TextEdit2.EditValue = Nothing
            DateEdit1.DateTime = Now.Date
            refresh()
            TextEdit1.Focus()
            TextEdit1.SelectAll()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmSaleRecord_Print Clear" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#Region "Linq Balance Management"
    Public Sub Linq_Management_ForNew()
        Try
            Dim db As New DataClasses1DataContext
            ' This takes the newest ledger row, by highest id, for the business whose identity is
            ' the numeric value of the focused row's business column.
            Dim lastLedger As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(GetRowValue(GridView1, colSaleInvoice_BusinessName)) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            ' If the business has no earlier ledger row, nothing is inserted.
            If Not lastLedger Is Nothing Then
                Dim ledgerEntry As New Business_Balance_Ledger
                With ledgerEntry
                    .Date = Date.Now
                    .Type = "Sale Item"
                    .Note = GetRowValue(GridView1, colGrandTotal).ToString & " Ruppes debit added"
                    .Doc_No = GetRowValue(GridView1, colInvoiceID)
                    .Company_Code = _CompanyCode
                    .Identy = Val(GetRowValue(GridView1, colSaleInvoice_BusinessName))
                    .Debit = GetRowValue(GridView1, colGrandTotal)
                    ' The new closing balance is the previous balance minus the grand total. For
                    ' example, a previous balance of 500 and a total of 120 give 380.
                    .Closing_Balance = Convert.ToDouble(lastLedger.Closing_Balance) + (-GetRowValue(GridView1, colGrandTotal))
                End With
                db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                db.SubmitChanges()
            End If
        Catch ex As Exception
            ' Only the exception message is logged here, not the full exception text.
            IO.File.AppendAllText(Application.StartupPath & "" & "\\Setting\\log.txt", Environment.NewLine & "Pos Linq" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
#End Region


End Class
