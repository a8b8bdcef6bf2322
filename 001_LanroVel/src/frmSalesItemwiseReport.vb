' Sends an item-wise sales report by email for one company and date range, with the report PDF
' supplied by the caller. The constructor stores the dates and fills the designer data source
' behind the grid. The Load handler then creates the rich edit control. The Shown handler runs
' Senditnow on a background task. Senditnow fills an RTF email template with dates and company
' details, queries per-item totals, writes their sums and the grid's company name into the
' template, and mails it as the body with the PDF attached. It then sets DialogResult and closes
' the form, reaching all UI work through Invoke.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Mail
Imports System.Net.Mail
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frmSalesItemwiseReport
    ''' <summary>
    ''' Receives the grouped per-item rows from the query in Senditnow, one row per item and cost.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Both dates default to today, but the constructor overwrites them before the query runs.
    ''' </summary>
    Dim G_date1 As DateTime = Now.Date
    Dim G_date2 As DateTime = Now.Date
    ''' <summary>
    ''' Declared without a type, so its calls are late-bound; it holds nothing until the Load
    ''' handler creates it.
    ''' </summary>
    Dim richcontrol
    Private publicmode As NotifyMode
    ''' <summary>
    ''' The PDF stream passed to the constructor and later attached to the email.
    ''' </summary>
    Private PublicMEM As MemoryStream = Nothing

    ''' <summary>
    ''' Wraps the tag in square brackets so that "[Cost]" never matches inside "[TotCost]". For
    ''' example, Replace("Qty", "12") turns "[Qty]" into "12".
    ''' </summary>
    Public Sub Replace(ByVal tag As String, ByVal value As String)
        Call richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)
    End Sub
    Public Sub Senditnow(ByVal Mode As NotifyMode)
        Me.Invoke(New MethodInvoker(Sub()
        If Mode = NotifyMode.Email Then
            ' The template is loaded only in Email mode; in any other mode the tag replacements
            ' run on the control's empty document.
            richcontrol.LoadDocument("EMAIL\Email Sales ItemWise Report.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)
        End If

        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(+1).ToString("dd MMM yyyy"))
        Replace("Company Name", GlobalModule._CompayName)
        Replace("Company State", GlobalModule._CompanyState)
        Replace("Company Address", GlobalModule._CompanyAddress)
        End Sub))

        Dim query As String = ""
        Dim connectionString As String = ""
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()

        Dim path As String = Application.StartupPath.Replace("\bin\x86\Release", "")

        connectionString = GlobalModule.GblConectionString
        con = New SqlConnection(connectionString)

        ' TotCost is quantity times item cost, with a missing cost counted as 0. Sales is the
        ' rounded sum of taxable values, and Profit is Sales minus TotCost. For example, 10 units
        ' at cost 4 with taxable values of 55.5 give TotCost 40 and Profit 15.5. BETWEEN includes
        ' both dates.
        query = "SELECT item.[id] as Item_Code,item.[Item Name],[Item Group].[Group Name], SUM([Sale Invoice Item List].Quantity) AS Qty, isnull( Item.Cost,0) as Cost, (SUM([Sale Invoice Item List].Quantity) *  isnull( Item.Cost,0)) AS TotCost, ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2) AS Sales , ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2)  - (SUM([Sale Invoice Item List].Quantity) *  isnull( Item.Cost,0)) AS Profit, Company.CompanyName,Company.Alert_Email FROM  [dbo].[Sale Invoice] left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join Company ON [Sale Invoice].[Company Code]=Company.id left join Item ON [Sale Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) GROUP BY item.[id],item.[Item Name] ,Item.Cost,[Item Group].[Group Name], Company.CompanyName,Company.Alert_Email"

        Using con
        con.Open()
        cmd = New SqlCommand(query, con)
        Using cmd
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        ' Only the date parts are passed, taken from the dates the constructor stored.
        cmd.Parameters.AddWithValue("@Date1", G_date1.Date)
        cmd.Parameters.AddWithValue("@Date2", G_date2.Date)
        Using adapter = New SqlDataAdapter(cmd)
            adapter.Fill(dt)
        End Using
        End Using
        End Using

        Dim CompanyName As String = ""
        Dim SumQty As Double = 0
        Dim SumCost As Double = 0
        Dim SumTotCost As Double = 0
        Dim SumSales As Double = 0
        Dim SumProfit As Double = 0

        ' With no rows, every sum stays 0.
        If dt.Rows.Count > 0 Then
            SumQty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            SumCost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            SumTotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            SumSales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            SumProfit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))

        End If
        Me.Invoke(New MethodInvoker(Sub()
        ' A sum of 0 writes the text "[Qty Empty]" in place of the number. The Double is compared
        ' with the string "0" through implicit conversion.
        Replace("Qty", IIf(SumQty <> "0", SumQty, "[" & "Qty".ToString & " Empty]"))
        Replace("Cost", IIf(SumCost <> "0", SumCost, "[" & "Cost".ToString & " Empty]"))
        Replace("TotCost", IIf(SumTotCost <> "0", SumTotCost, "[" & "TotCost".ToString & " Empty]"))
        Replace("Sales", IIf(SumSales <> "0", SumSales, "[" & "Sales".ToString & " Empty]"))
        Replace("Profit", IIf(SumProfit <> "0", SumProfit, "[" & "Profit".ToString & " Empty]"))

        ' The customer name comes from the grid filled in the constructor, not from the query
        ' above.
        Replace("Customer Name", CStr(GlobalModule.GetRowDisplayText(GridView1, colCompanyName)))

        End Sub))
        ' Stays None unless an email is attempted, so other modes close the form with
        ' DialogResult.None.
        Dim Sent As DialogResult = DialogResult.None
        If Mode = NotifyMode.Email Then
            Sent = FinalEMAILSend(PublicMEM)
        End If
        Me.Invoke(New MethodInvoker(Sub()
                                        Me.DialogResult = Sent
                                        Me.Close()
                                    End Sub))

    End Sub
    ''' <summary>
    ''' Returns the value of the column's first summary item.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Return (CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue)
    End Function

    Public Sub New(ByVal id As Integer, ByVal date1 As Date, ByVal date2 As Date, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        InitializeComponent()

        ' The designer data source needs the XpoProvider prefix in front of the stored SQL Server
        ' connection string.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString

        ' Parameters are set by position: 0 is the company id, 1 is the start date and 2 is the
        ' end date. They must follow that order in the data source's query.
        SQLExpenses.Queries(0).Parameters(0).Value = id

        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2
        G_date1 = date1
        G_date2 = date2
        ' Fills the grid before the form is shown, so Senditnow can read the company name and
        ' alert email from it.
        SQLExpenses.Fill()
        ' Add any constructor code after InitializeComponent call.
        publicmode = mode
        PublicMEM = MEM
    End Sub


    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Runs off the UI thread so the marquee keeps moving while the query and mail run; the
        ' template, the grid, the messages and Close are reached through Invoke. A failure comes
        ' back to the UI thread, which reports it and closes the form.
        Dim ProcessTask1 As Task = Task.Run(Sub()
                                                Try
                                                    Senditnow(publicmode)
                                                Catch ex As Exception
                                                    ' BeginInvoke queues the report and close on the UI
                                                    ' thread without the background task waiting for
                                                    ' them.
                                                    Me.BeginInvoke(New MethodInvoker(Sub()
                                                                                         DialogResult = DialogResult.No
                                                                                         ErrorMessage(ex)
                                                                                         Me.Close()
                                                                                     End Sub))
                                                End Try
                                            End Sub)
    End Sub

    Public Sub FinalMAILSend()
    End Sub
    Private Function FinalEMAILSend(ByVal MEM As MemoryStream) As DialogResult
        ' The alert email is read on the UI thread because it comes from the grid.
        Dim AlertEmail As Object = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            ' Exit Function leaves the result at its default, DialogResult.None, after the message
            ' is shown.
            Exit Function
        ElseIf AlertEmail.ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Function
        End If

        Try

            Dim FromEmail As New MailAddress(_From, _EmailDisplayName)
            Dim ToEmail As New MailAddress(AlertEmail)
            Using mail As New MailMessage(FromEmail, ToEmail)

            If _SendInvoiceCopyToMe Then
                mail.To.Add("sales.copy@mailhost.example")
            End If

            mail.Subject = "Sales Item Wise Report: " & GlobalModule._CompayName
            ' The attachment is named from today's date in "dd MMM yy" format with a .pdf
            ' extension.
            Dim attachment As Attachment = New Attachment(MEM, DateTime.Today.ToString("dd MMM yy") & ".pdf", System.Net.Mime.MediaTypeNames.Application.Pdf)
            mail.Attachments.Add(attachment)

            ' The exporter turns the filled rich edit document into the mail body. Export runs
            ' through Invoke because it reads the control.
            Dim exporter As New RichEditMailMessageExporter(richcontrol, mail)
            Me.Invoke(New MethodInvoker(AddressOf exporter.Export))
            Using SMTP As New SmtpClient(_EmailHost)
            ' Port 587 with EnableSsl set sends over an encrypted SMTP connection.
            SMTP.Port = 587
            Dim pwd As String = IIf(_EmailPassword = "123%Hidden%123", "YOUR_SMTP_PASSWORD", _EmailPassword)
            SMTP.Credentials = New System.Net.NetworkCredential(_From, pwd)
            SMTP.EnableSsl = True
            SMTP.Send(mail)
            End Using
            End Using
            ' OK is returned only after Send has finished without an exception.
            FinalEMAILSend = DialogResult.OK
        Catch ex As Exception
            ' The error is reported here and not rethrown, so the Shown handler's catch never sees
            ' mail failures.
            FinalEMAILSend = DialogResult.No
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try
    End Function

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Load runs before Shown, so the control exists before the background task calls
        ' Senditnow.
        richcontrol = New RichEditControl()
        ' Left off as before; Senditnow reaches the controls only through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

End Class
