' Builds a closing-balance notice for the current company from today's sales and sends it by SMS
' or email. The constructor fills the designer data source and stores the mode and stream. Load
' creates the off-screen rich edit control, and Shown then runs Senditnow on a worker thread.
' Senditnow marshals two blocks to the UI thread: the first loads an RTF template and fills
' company and date tags, and the second inserts the queried payment summary, calls the matching
' sender and closes the form. SMS sends the document's plain text through a URL template, while
' email exports the rich document into a mail message.
Imports System.Net ' for smtpclient
Imports System.Net.Mail ' for message and attachments
Imports System.IO ' for mailtream
Imports System.Text ' for content type
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraReports.UI
Public Class FrmPosClosingSms

    ''' <summary>
    ''' Filled by Senditnow's adapter, which adds rows to any already present, so calling it twice
    ''' on one form would duplicate lines in the summary.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Declared without a type, so its calls are late-bound; it holds the template that both
    ''' senders read.
    ''' </summary>
    Dim richcontrol
    Dim publicmode As NotifyMode
    Dim PublicMEM As MemoryStream = Nothing

    ''' <summary>
    ''' Wraps the tag in square brackets and matches case-sensitively, so Replace("CompanyName", x)
    ''' changes every "[CompanyName]"; a tag that is absent leaves the document unchanged.
    ''' </summary>
    Public Sub Replace(tag As String, value As String)
        richcontrol.Document.ReplaceAll("[" + tag + "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.CaseSensitive)
    End Sub

    Public Sub New(InvoiceDate As Date, mode As NotifyMode, ByVal MEM As MemoryStream)

        ' This call is required by the designer.
        InitializeComponent()
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The date is passed as text in yyyy-MM-dd form; MEM is kept only to be handed to
        ' FinalEMAILSend.
        SQLExpenses.Queries(0).Parameters(0).Value = InvoiceDate.ToString("yyyy-MM-dd")
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Async Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Senditnow runs on a worker thread so the form can paint its progress bar during the query.
        ' It reads the grid, sets DialogResult and closes the form on the UI thread. The task is
        ' awaited, so a failure is shown and the form closes.
        Try
            Await Task.Run(Sub() Senditnow(publicmode))
        Catch ex As Exception
            GlobalModule.ErrorMessage(ex)
            ' Senditnow may already have closed the form before failing, hence the disposal check.
            If Not Me.IsDisposed Then Me.Close()
        End Try
    End Sub


    Private Sub FinalSMSSend()

        ' On either early exit nothing is sent and DialogResult is left unset.
        If My.Computer.Network.IsAvailable = False Then
            GlobalModule.Msg("Internet not connected, Try after connect internet")
            Exit Sub
        End If

        If GetRowValue(GridView1, colAlter_SMS).ToString = "" Then
            GlobalModule.Msg("Alter Mobile Number not available")
            Exit Sub
        End If

        Try
            ' Each comma-separated entry is stripped of brackets and dashes, e.g.
            ' "(98)765-43,11122" gives "9876543" and "11122".
            Dim MobileNos As String() = GetRowValue(GridView1, colAlter_SMS).ToString.Split(",") ' multiple mobile number fired

            ' multiple mobile number fired
            Dim onemobileno As String
            For Each onemobileno In MobileNos
                ' The result is ignored; MakeWebRequest catches its own errors, so one failed
                ' number neither stops the loop nor reaches the Catch below.
                MakeWebRequest(onemobileno.ToString.Replace("(", "").Replace(")", "").Replace("-", ""), richcontrol.Document.Text, GlobalModule._SMSAPI)
            Next

        Catch ex As Exception

            GlobalModule.Msg("We can't send message. Because may be.." & vbCrLf & "1. Mobile number not available" & vbCrLf & "2. SMS API not specified" & vbCrLf & "3. Internet is limited")
            GlobalModule.ErrorMessage(ex)

        End Try


    End Sub

    ''' <summary>
    ''' Fills the URL template and issues a GET with a 20-second timeout, returning either the
    ''' response body or the exception message, so callers get text in both cases.
    ''' </summary>
    Public Function MakeWebRequest(ByVal mobileno As String, ByVal message As String, ByVal URL1 As String) As String

        Dim URl As String = URL1
        Dim req As HttpWebRequest
        Dim resp As HttpWebResponse
        Dim sr As StreamReader
        Dim respstream As Stream

        Dim u As String = URl
        Dim result As String
        u = u.Replace("<MOBNO>", mobileno)
        ' Only the message is URL-encoded, e.g. spaces become "+" and a line break becomes
        ' "%0D%0A"; the mobile number is inserted as given.
        u = u.Replace("<MSG>", System.Web.HttpUtility.UrlEncode(message))

        Try
            req = WebRequest.Create(u)
            req.Timeout = 20000 '20 sec timeout
            req.AllowAutoRedirect = True
            req.PreAuthenticate = True
            req.KeepAlive = False
            resp = req.GetResponse()
            respstream = resp.GetResponseStream()
            sr = New StreamReader(respstream)
            result = sr.ReadToEnd()
            sr.Close()
        Catch ex As Exception
            result = ex.Message
        End Try
        Return result
    End Function

    Private Sub FinalEMAILSend(ByVal MEM As MemoryStream)
        If My.Computer.Network.IsAvailable = False Then
            GlobalModule.Msg("Internet not connected, Try after connect internet")
            Exit Sub
        End If

        If GetRowValue(GridView1, colAlert_Email).ToString = "0" Then
            GlobalModule.Msg("Alter Email address not available.")
            Exit Sub
        End If

        Try
            Dim friendlyName = GlobalModule._EmailDisplayName

            Dim From = New MailAddress(GlobalModule._From, friendlyName)
            ' The recipient's display name is the row's company name.
            Dim [To] = New MailAddress(GetRowValue(GridView1, colAlert_Email), GetRowValue(GridView1, colCompanyName))

            Using mail = New MailMessage(From, [To])
            If GlobalModule._SendInvoiceCopyToMe = True Then mail.To.Add("sales@mailhost.example")
            mail.Subject = "Closing Balance: " + _CompayName


            ' Converts the rich document, formatting included, into the message body, so it must
            ' run after the template tags have been replaced.
            Dim exporter As RichEditMailMessageExporter = New RichEditMailMessageExporter(richcontrol, mail)
            exporter.Export()
            Using client = New SmtpClient(GlobalModule._EmailHost)
            ' Port 587 with EnableSsl makes SmtpClient upgrade the connection with STARTTLS.
            client.Port = 587
            Dim smtpPassword As String
            ' When the configured password equals the fixed marker string, the literal on the
            ' right is used; otherwise the configured password is sent.
            smtpPassword = IIf(GlobalModule._EmailPassword = "123%Hidden%123", "<SMTP_PASSWORD>", GlobalModule._EmailPassword)
            client.Credentials = New NetworkCredential(GlobalModule._From, smtpPassword)
            client.EnableSsl = True

            client.Send(mail)
            End Using
            End Using
            ' OK is set only after Send returns, so a caller can tell success from the No set on
            ' failure; the SMS path never sets DialogResult.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            Me.DialogResult = Windows.Forms.DialogResult.No
            GlobalModule.ErrorMessage(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Shown fires after Load, so richcontrol exists before Senditnow uses it.
    ''' </summary>
    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        richcontrol = New RichEditControl()
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    ''' <summary>
    ''' Called from a worker thread; each Invoke blocks until its UI-thread block finishes, so the
    ''' template is loaded before the query runs.
    ''' </summary>
    Public Sub Senditnow(Mode As NotifyMode)
        Me.Invoke(New MethodInvoker(Sub()
        ' Line breaks are appended after the template's existing content: two for email, one for
        ' SMS.
        If Mode = NotifyMode.Email Then
            richcontrol.LoadDocument("EMAIL\Email Alert Close Balance.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)
        Else
            richcontrol.LoadDocument("SMS\SMS Alert Closing Balance.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf)
        End If

        ' All dates are relative to the current clock, not to the constructor's InvoiceDate.
        Replace("Today Date", DateTime.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", DateTime.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", DateTime.Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("CompanyName", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))

        Dim Sql As String = ""
        Dim str As String = ""
        Dim cn As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        str = GblConectionString
        cn = New SqlClient.SqlConnection(str)

        ' Three scalars come first: invoice count, the latest staff closing amount and the rounded
        ' invoice total. The inner query sums today's invoices per payment type, counting invoices
        ' without payment rows as CASH at their grand total. The outer query drops LAY OFF and
        ' repeats the scalars on every row.
        Sql = "  declare @count int   set @count = (select count(cnt.id)  FROM [Sale Invoice] cnt where ([Invoice Date] = @InvoiceDate) and ([Company Code]=@CompanyCode))     " _
                    & "declare @countercash float   set @countercash = (SELECT  top 1 isnull([Closing_Amount],0) Closing_Amount FROM [dbo].[Staff_Master] where [Company_Code] =@CompanyCode ORDER BY ID DESC) " _
                    & "declare @TotInvoice float " _
                    & "set @TotInvoice= (SELECT round(sum([Grand Total]),2) FROM [dbo].[Sale Invoice]  where ([Invoice Date] = @InvoiceDate) and  ([Company Code] =@CompanyCode))        " _
                    & "select  @TotInvoice as totinvoice ,@countercash as CounterCash, @count as CountInvoice , sum(tbl.Sum_Amount) as Amount ,tbl.Paytype,tbl.CompanyName,   " _
                    & "tbl.Alter_SMS,tbl.Alert_Email,tbl.[Invoice Date]  " _
                    & "from (select  a.[Invoice Date],[Company].[Alter_SMS],    [Company].[Alert_Email], " _
                    & vbTab & "[Company].[CompanyName], " _
                    & vbTab & "case when b.PayType is null then 'CASH'       " _
                    & "else b.PayType end as Paytype,   " _
                    & "case when sum(b.Amount) is null then sum(a.[Grand Total])       " _
                    & "else sum(b.Amount) end as Sum_Amount " _
                    & "from [Sale Invoice] a  " _
                    & "left join Payment_Option b on a.[Invoice ID] = b.Invoice_ID  " _
                    & "inner join [dbo].[Company] [Company]  on ([Company].[id] = a.[Company Code]) " _
                    & "where (a.[Invoice Date] = @InvoiceDate) and (a.[Invoice ID] is not null) and (a.[Company Code]=@CompanyCode)  group by  b.PayType, [Company].[Alter_SMS], [Company].[Alert_Email],   " _
                    & "[Company].[CompanyName], a.[Invoice Date] ) as tbl " _
                    & "where (tbl.PayType <> 'LAY OFF')  group by tbl.Paytype, tbl.CompanyName, tbl.Alter_SMS, tbl.Alert_Email, tbl.[Invoice Date]"

        cn.Open()
        cmd = New SqlClient.SqlCommand(Sql, cn)
        ' The query uses today's date, not the date given to the constructor.
        cmd.Parameters.AddWithValue("@InvoiceDate", Now.Date.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)

        Try
            Using adp As New SqlClient.SqlDataAdapter(cmd)
                adp.Fill(dt)
            End Using
        Finally
            cmd.Dispose()
            ' The connection is closed even if Fill throws; the exception then reaches the Catch
            ' in the Shown handler.
            cn.Close()
        End Try

        str = ""
        Dim dr As DataRow

        Dim INVDATE As Date = Now.Date.ToString("yyyy-MM-dd")
        Dim grandTotal As Double
        Dim counterCash As Double = 0.0

        Dim countInvoice As Integer = 0
        Dim totamt As Double = 0.0

        If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)("CounterCash")) Then counterCash = dt.Rows(0)("CounterCash").ToString

        str = "Counter Cash = " + counterCash.ToString + vbCrLf
        ' One line per payment type, e.g. rows CASH 1500 and CARD 500 give "CASH = 1500/- " and
        ' "CARD = 500/- "; the scalar columns are equal on every row, so the last row's values
        ' serve.
        For Each dr In dt.Rows
            str = str & dr("Paytype") & " = " & dr("Amount") & "/- " & vbCrLf
            INVDATE = dr("Invoice Date").ToString
            countInvoice = dr("CountInvoice").ToString
            If Not IsDBNull(dr("CounterCash")) Then counterCash = dr("CounterCash").ToString
            totamt = dr("totinvoice").ToString

        Next

        ' Sums the non-LAY OFF amounts, 1500+500=2000 above, whereas totamt is the day's full
        ' invoice total; the row check avoids Compute on an empty table.
        grandTotal = If(dt.Rows.Count > 0, Convert.ToDouble(dt.Compute("SUM(Amount)", "")), 0)

        str = str & "Grand Tot = " & grandTotal & vbCrLf & "Tot Invoice = " & countInvoice & vbCrLf & "Tot Amt =" & totamt


        ' Tag replacement, sending and closing all run on the UI thread while the worker waits.
        Me.Invoke(New MethodInvoker(Sub()
        Replace("Paytype", IIf(str.ToString <> "0", str, "[" + "Paytype".ToString + " Empty]"))
        Replace("Invoice Date", IIf(INVDATE.ToString <> "0", INVDATE, "[" + "Invoice Date".ToString + " Empty]"))

        ' Any mode other than SMS takes the email path.
        If Mode = NotifyMode.SMS Then FinalSMSSend() Else FinalEMAILSend(PublicMEM)


        'close at final
        Me.Close()
        End Sub))

    End Sub


End Class
