Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Mail
Imports System.Net.Mail
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frmSalesItemwiseReport
    Dim dt As New DataTable
    Dim G_date1 As DateTime = Now.Date
    Dim G_date2 As DateTime = Now.Date
    Dim richcontrol
    Private publicmode As NotifyMode
    Private PublicMEM As MemoryStream = Nothing

    Public Sub Replace(ByVal tag As String, ByVal value As String)
        ' Template placeholders are written as [Tag] and matched as whole words.
        Call richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)
    End Sub
    Public Sub Senditnow(ByVal Mode As NotifyMode)
        If Mode = NotifyMode.Email Then
            ' The template is loaded only in Email mode; otherwise the replacements run on an
            ' empty document.
            richcontrol.LoadDocument("EMAIL\Email Sales ItemWise Report.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)
        End If

        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(+1).ToString("dd MMM yyyy"))
        Replace("Company Name", GlobalModule._CompayName)
        Replace("Company State", GlobalModule._CompanyState)
        Replace("Company Address", GlobalModule._CompanyAddress)

        Dim query As String = ""
        Dim connectionString As String = ""
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()

        Dim path As String = Application.StartupPath.Replace("\bin\x86\Release", "")

        connectionString = GlobalModule.GblConectionString
        con = New SqlConnection(connectionString)

        ' One row per item for the company and date range; Cost is null-to-0, Sales is rounded to
        ' 2 places and Profit = Sales - Qty × Cost, e.g. 3 units at cost 10 sold for 45.678 give
        ' TotCost 30, Sales 45.68, Profit 15.68.
        query = "SELECT item.[id] as Item_Code,item.[Item Name],[Item Group].[Group Name], SUM([Sale Invoice Item List].Quantity) AS Qty, isnull( Item.Cost,0) as Cost, (SUM([Sale Invoice Item List].Quantity) *  isnull( Item.Cost,0)) AS TotCost, ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2) AS Sales , ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2)  - (SUM([Sale Invoice Item List].Quantity) *  isnull( Item.Cost,0)) AS Profit, Company.CompanyName,Company.Alert_Email FROM  [dbo].[Sale Invoice] left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join Company ON [Sale Invoice].[Company Code]=Company.id left join Item ON [Sale Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) GROUP BY item.[id],item.[Item Name] ,Item.Cost,[Item Group].[Group Name], Company.CompanyName,Company.Alert_Email"

        con.Open()
        cmd = New SqlCommand(query, con)
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        cmd.Parameters.AddWithValue("@Date1", G_date1.Date)
        cmd.Parameters.AddWithValue("@Date2", G_date2.Date)
        Using adapter = New SqlDataAdapter(cmd)
            adapter.Fill(dt)
        End Using

        Dim CompanyName As String = ""
        Dim SumQty As Double = 0
        Dim SumCost As Double = 0
        Dim SumTotCost As Double = 0
        Dim SumSales As Double = 0
        Dim SumProfit As Double = 0

        ' With no rows the sums stay 0, so the template shows the Empty markers.
        If dt.Rows.Count > 0 Then
            SumQty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            SumCost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            SumTotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            SumSales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            SumProfit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))

        End If
        ' A total of 0 is shown as "[Qty Empty]" rather than 0; IIf evaluates both branches before
        ' choosing.
        Replace("Qty", IIf(SumQty <> "0", SumQty, "[" & "Qty".ToString & " Empty]"))
        Replace("Cost", IIf(SumCost <> "0", SumCost, "[" & "Cost".ToString & " Empty]"))
        Replace("TotCost", IIf(SumTotCost <> "0", SumTotCost, "[" & "TotCost".ToString & " Empty]"))
        Replace("Sales", IIf(SumSales <> "0", SumSales, "[" & "Sales".ToString & " Empty]"))
        Replace("Profit", IIf(SumProfit <> "0", SumProfit, "[" & "Profit".ToString & " Empty]"))

        ' Reads the grid that SQLExpenses.Fill loaded in the constructor, not dt.
        Replace("Customer Name", CStr(GlobalModule.GetRowDisplayText(GridView1, colCompanyName)))

        If Mode = NotifyMode.Email Then
            FinalEMAILSend(PublicMEM)
        End If
        Me.Close()

    End Sub
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        ' Needs at least one summary item on the column.
        Return (CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue)
    End Function

    Public Sub New(ByVal id As Integer, ByVal date1 As Date, ByVal date2 As Date, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        InitializeComponent()

        ' Must be set before Fill; XpoProvider tells DevExpress to use SQL Server.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString

        ' Parameter order matches the designer query: company id, start date, end date.
        SQLExpenses.Queries(0).Parameters(0).Value = id

        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2
        G_date1 = date1
        G_date2 = date2
        SQLExpenses.Fill()
        ' Add any constructor code after InitializeComponent call.
        publicmode = mode
        PublicMEM = MEM
    End Sub


    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Runs off the UI thread so the marquee keeps moving; the task is not awaited.
        Dim ProcessTask1 As Task = Task.Run(Sub() Senditnow(publicmode))
    End Sub

    Public Sub FinalMAILSend()
    End Sub
    Private Sub FinalEMAILSend(ByVal MEM As MemoryStream)
        ' These early exits leave DialogResult unset.
        If My.Computer.Network.IsAvailable = False Then
            Msg("Internet not connected, Try after connect internet")
            Exit Sub
        ElseIf GetRowValue(GridView1, colAlert_Email).ToString = "0" Then
            Msg("Business Email address not available.")
            Exit Sub
        End If

        Try

            Dim FromEmail As New MailAddress(_From, _EmailDisplayName)
            Dim ToEmail As New MailAddress(CStr(GetRowValue(GridView1, colAlert_Email)))
            Dim mail As New MailMessage(FromEmail, ToEmail)

            If _SendInvoiceCopyToMe Then
                mail.To.Add("sales.copy@mailhost.example")
            End If

            mail.Subject = "Sales Item Wise Report: " & GlobalModule._CompayName
            Dim attachment As Attachment = New Attachment(MEM, DateTime.Today.ToString("dd MMM yy") & ".pdf", System.Net.Mime.MediaTypeNames.Application.Pdf)
            mail.Attachments.Add(attachment)

            Dim exporter As New RichEditMailMessageExporter(richcontrol, mail)
            exporter.Export()
            Dim SMTP As New SmtpClient(_EmailHost)
            ' Port 587 with EnableSsl uses STARTTLS.
            SMTP.Port = 587
            Dim pwd As String = IIf(_EmailPassword = "123%Hidden%123", "YOUR_SMTP_PASSWORD", _EmailPassword)
            SMTP.Credentials = New System.Net.NetworkCredential(_From, pwd)
            SMTP.EnableSsl = True
            SMTP.Send(mail)
            ' The caller reads OK for sent and No for a failed send.
            DialogResult = DialogResult.OK
        Catch ex As Exception
            DialogResult = DialogResult.No
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        richcontrol = New RichEditControl()
        ' Senditnow runs on a pool thread and closes the form and sets DialogResult from there, so
        ' the cross-thread check is turned off here.
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

End Class
