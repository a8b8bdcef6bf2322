' Builds a daily current-balance alert from an RTF template and sends it by SMS or email, then
' closes itself. The constructor fills the SQLExpenses data source for the given date and stores
' the mode; Load creates the rich edit control, and Shown runs Senditnow on a background task.
' Senditnow loads the template and fills the date and company placeholders on the UI thread, then
' queries today's sales by payment type away from the UI thread. Back on the UI thread it fills
' the summary placeholders and hands off to FinalSMSSend or FinalEMAILSend, which read the
' recipient from GridView1's row.
Imports System.IO
Imports System.Net.Mail

Imports System.Data.SqlClient
Imports LanroVel.clsDBConnection
Imports System.Drawing.Printing
Imports Workstation.ServiceModel.Ua
Imports System.Net
Imports System.Web

Public Class FrmPosCurrentSms

#Region " PRIVATE DATA "

    ''' <summary>
    ''' Holds the summary query rows. Fill appends to existing rows, and Shown runs Senditnow once
    ''' for each form.
    ''' </summary>
    Private dt As DataTable = New DataTable
    ''' <summary>
    ''' Declared without a type, so calls on it are late bound. It is created in Load, which runs on
    ''' the UI thread, so Senditnow reaches it through Invoke.
    ''' </summary>
    Private richcontrol
    Private publicmode As NotifyMode
    Dim PublicMEM As MemoryStream = Nothing

#End Region

#Region " PRIVATE METHODS "
    ''' <summary>
    ''' Placeholders in the template are wrapped in square brackets, so Replace("Company State", v)
    ''' replaces every whole-word "[Company State]".
    ''' </summary>
    Sub Replace(ByVal tag As String, ByVal value As String)


        richcontrol.Document.ReplaceAll("[" + tag + "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so each block that touches richcontrol or closes the form is
    ''' marshalled through Me.Invoke. The query runs between the two blocks, off the UI thread.
    ''' </summary>
    Sub Senditnow(ByVal Mode As NotifyMode)
        ' Email templates get two trailing line breaks and SMS templates get one. Dates are
        ' written as day, abbreviated month name and four-digit year.
        Me.Invoke(New MethodInvoker(Sub()
        If Mode = NotifyMode.Email Then
            richcontrol.LoadDocument("EMAIL\Email Alert Current Balance.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)
        Else
            richcontrol.LoadDocument("SMS\SMS Alert Current Balance.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf)
        End If
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))

        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))

        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))


        Replace("CompanyName", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))

        Dim Query As String

        Query = ""

        Dim ConnectionString As String = ""
        Dim Conn As SqlConnection = New SqlConnection()
        Dim Comm As SqlCommand = New SqlCommand()

        ConnectionString = GblConectionString

        Conn = New SqlConnection(ConnectionString)

        ' The script returns one row per payment type for today's invoices of _CompanyCode.
        ' Invoices with no Payment_Option row count as CASH for their Grand Total, and LAY OFF
        ' rows are dropped. Every row repeats three scalars: today's invoice count, the latest
        ' Staff_Master closing amount and the rounded sum of Grand Total.
        Query = "  declare @count int   set @count = (select count(cnt.id)  " & _
            "FROM [Sale Invoice] cnt where ([Invoice Date] = '" + Now.Date.ToString("yyyy-MM-dd") + "')" & _
            " and ([Company Code]=@CompanyCode))     " & _
            "declare @countercash float   set @countercash = (SELECT  top 1 isnull([Closing_Amount],0)" & _
            " Closing_Amount FROM [dbo].[Staff_Master] where [Company_Code] =@CompanyCode" &
            " ORDER BY ID DESC)" & _
            " declare @TotInvoice float" & _
            " set @TotInvoice= (SELECT round(sum([Grand Total]),2)" & _
            " FROM [dbo].[Sale Invoice]  where ([Invoice Date] = '" + Now.Date.ToString("yyyy-MM-dd") + "') and " & _
            " ([Company Code] =@CompanyCode))        " & _
            "select  @TotInvoice as totinvoice ,@countercash as CounterCash, @count as CountInvoice , sum(tbl.Sum_Amount) as Amount ,tbl.Paytype," & _
            "tbl.CompanyName,   tbl.Alter_SMS,tbl.Alert_Email,tbl.[Invoice Date]" & _
            "  from (select  a.[Invoice Date],[Company].[Alter_SMS],    [Company].[Alert_Email], " & vbTab & "[Company].[CompanyName], " & vbTab & _
            "case when b.PayType is null then 'CASH'       else b.PayType end as Paytype,  " & _
            " case when sum(b.Amount) is null then sum(a.[Grand Total])       else sum(b.Amount) end as Sum_Amount" & _
            " from [Sale Invoice] a  left join Payment_Option b on a.[Invoice ID] = b.Invoice_ID  inner join [dbo].[Company] [Company] " & _
            " on ([Company].[id] = a.[Company Code]) where (a.[Invoice Date] = '" + Now.Date.ToString("yyyy-MM-dd") + "') and (a.[Invoice ID] is not null) and (a.[Company Code]=@CompanyCode)" & _
            " group by  b.PayType, [Company].[Alter_SMS], [Company].[Alert_Email],   [Company].[CompanyName], a.[Invoice Date]" & _
                  " ) as tbl  where (tbl.PayType <> 'LAY OFF')  group by tbl.Paytype, tbl.CompanyName, tbl.Alter_SMS, tbl.Alert_Email, tbl.[Invoice Date]"

        ' The connection is opened before the Try, and the Finally closes it whether or not Fill
        ' succeeds.
        Conn.Open()
        Comm = New SqlCommand(Query, Conn)
        Comm.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        Try
            Using sda As SqlDataAdapter = New SqlDataAdapter(Comm)
                sda.Fill(dt)
            End Using
        Finally
            Comm.Dispose()
            Conn.Close()
        End Try


        Dim Pay As String = ""
        Dim Invoice_Date As Date = Now.Date.ToString("yyyy-MM-dd")
        Dim Countinvoice As Integer = 0
        Dim CounterCash As Double = 0
        Dim Totinvoice As Double = 0
        ' The first row supplies CounterCash for the header line. With no rows it stays 0.
        If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt(0)("CounterCash")) Then
            CounterCash = dt(0)("CounterCash").ToString
        End If
        Pay = "Counter Cash = " + CounterCash.ToString + vbCrLf
        ' Each row adds one line such as "CARD = 800/- ". The scalar columns hold the same value
        ' in every row, so the values kept after the loop match those of any row.
        For Each row As DataRow In dt.Rows
            Pay = Pay & row("Paytype") & " = " & row("Amount") & "/- " & vbCrLf
            Invoice_Date = CDate(row("Invoice Date").ToString)
            Countinvoice = CInt(row("CountInvoice").ToString)
            If Not IsDBNull(row("CounterCash")) Then CounterCash = CDbl(row("CounterCash").ToString)
            Totinvoice = CDbl(row("totinvoice").ToString)
        Next

        ' With rows CASH 1200 and CARD 800, this gives 2000. It is 0 when the query returned
        ' nothing.
        Dim grandTotal As Double = If(dt.Rows.Count > 0, Convert.ToDouble(dt.Compute("SUM(Amount)", "")), 0)

        ' Grand Total leaves out LAY OFF payments, while Tot Amt is the sum of every invoice's
        ' Grand Total, so the two can differ.
        Pay = Pay + "Grand Total =  " + CStr(grandTotal) + vbCrLf + "Tot Invoice = " + CStr(Countinvoice) + vbCrLf + "Tot Amt =" + CStr(Totinvoice)
        ' Sending and Close also run on the UI thread, because both send paths read richcontrol
        ' and GridView1.
        Me.Invoke(New MethodInvoker(Sub()
        Replace("Paytype", IIf(Pay.ToString <> "0", Pay, "[" + "Paytype".ToString + " Empty]"))
        Replace("Invoice Date", IIf(Invoice_Date.ToString <> "0", Invoice_Date, "[" + "Invoice Date".ToString + " Empty]"))


        If Mode = NotifyMode.SMS Then
            FinalSMSSend()
        Else
            FinalEMAILSend(PublicMEM)
        End If
        Me.Close()
        End Sub))
    End Sub
#End Region

    ''' <summary>
    ''' The date is passed to the first parameter of the first SQLExpenses query as a yyyy-MM-dd
    ''' string. The send methods later read the alert recipients and company name from GridView1's
    ''' row.
    ''' </summary>
    Public Sub New(ByVal InvoiceDate As Date, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        InitializeComponent()
        Me.SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        CType(Me.SQLExpenses.Queries(0).Parameters(0), DevExpress.DataAccess.Sql.QueryParameter).Value = InvoiceDate.ToString("yyyy-MM-dd")
        Me.SQLExpenses.Fill()
        Me.publicmode = mode
        Me.PublicMEM = MEM
    End Sub

#Region " FORM EVENTS "

    Private Async Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Runs on a background task so the form can show the marquee during the query. The task is
        ' awaited, and Senditnow closes the form itself.
        Dim Work = Task.Run(Sub() Senditnow(Me.publicmode))
        Try
            Await Work
        Catch ex As Exception
            ' Any exception from Senditnow is raised again at Await and reported here. The Close
            ' guard covers the case where Senditnow has already closed and disposed the form.
            ErrorMessage(ex)
            If Not Me.IsDisposed Then Me.Close()
        End Try
    End Sub

#End Region

#Region " PRIVATE SUBS "
    ''' <summary>
    ''' Stops with a message when the network is down or the Alter_SMS value is empty. Otherwise it
    ''' sends the whole document text to each comma-separated number.
    ''' </summary>
    Private Sub FinalSMSSend()

        If Not My.Computer.Network.IsAvailable Then
            Msg("Internet not connected, Try after connect internet")
            Exit Sub
        End If
        If GetRowValue(Me.GridView1, Me.colAlter_SMS).ToString = "" Then
            Msg("Alter Mobile Number not available")
            Exit Sub
        Else
            Try
                Dim mobileno As String = GetRowValue(Me.GridView1, Me.colAlter_SMS)
                Dim MobileNos() As String = mobileno.Split(",")
                Dim onemobileno As String
                For Each onemobileno In MobileNos
                    ' Parentheses and hyphens are stripped, so "(987)-654" becomes "987654". The
                    ' response text returned by MakeWebRequest is not inspected.
                    MakeWebRequest(onemobileno.ToString.Replace("(", "").Replace(")", "").Replace("-", ""), richcontrol.Document.Text, _SMSAPI)
                Next
                Exit Sub
            Catch ex As Exception
                ' MakeWebRequest turns request failures into return text, so this handler only
                ' sees exceptions raised outside that call's own Try.
                Msg("We can't send message. Because may be.." & vbNewLine & "1. Mobile number not available" & vbNewLine & "2. SMS API not specified" & vbNewLine & "3. Internet is limited")
                Call ErrorMessage(ex)
                Exit Sub

            End Try
        End If
    End Sub
    ''' <summary>
    ''' _SMSAPI is a URL template. &lt;MOBNO&gt; is replaced by the number and &lt;MSG&gt; by the
    ''' URL-encoded message, and the result is sent with GET. The response body is returned, or the
    ''' exception message if the request fails inside the Try, so callers cannot tell the two apart.
    ''' </summary>
    Public Function MakeWebRequest(ByVal mobileno As String, ByVal message As String, ByVal URL1 As String) As String

        Dim objWebResponse As HttpWebResponse
        Dim objStreamReader As StreamReader
        Dim responseStream As Stream
        Dim strResponse As String

        Dim URL$ = URL1
        Dim UrlToSend$ = URL

        UrlToSend = UrlToSend.Replace("<MOBNO>", mobileno)
        UrlToSend = UrlToSend.Replace("<MSG>", HttpUtility.UrlEncode(message))
        Try
            Dim objWebRequest As HttpWebRequest = CType(WebRequest.Create(UrlToSend), HttpWebRequest)

            ' The timeout is in milliseconds, so each number may take up to 20 seconds. That time
            ' is spent on the UI thread, because the send runs inside Invoke.
            objWebRequest.Timeout = 20000
            objWebRequest.AllowAutoRedirect = True
            objWebRequest.PreAuthenticate = True
            objWebRequest.KeepAlive = False

            objWebResponse = CType(objWebRequest.GetResponse(), HttpWebResponse)
            responseStream = objWebResponse.GetResponseStream()
            objStreamReader = New StreamReader(responseStream)
            strResponse = objStreamReader.ReadToEnd()
            objStreamReader.Close()
        Catch ex As Exception

            strResponse = ex.Message
        End Try

        Return strResponse

    End Function

    ''' <summary>
    ''' A value of "0" in Alert_Email marks a missing address. The message goes from _From to the
    ''' company's alert address, and DialogResult reports OK on success or No after any failure.
    ''' </summary>
    Private Sub FinalEMAILSend(ByVal MEM As MemoryStream)
        If Not My.Computer.Network.IsAvailable Then
            Msg("Internet not connected, Try after connect internet")
            Exit Sub
        End If
        If GetRowValue(Me.GridView1, Me.colAlert_Email).ToString = "0" Then
            Msg("Alter Email address not available.")
            Exit Sub
        Else
            Try
                Dim SendFrom As New MailAddress(_From, _EmailDisplayName)
                Dim SendTo As New MailAddress(CStr(GetRowValue(Me.GridView1, Me.colAlert_Email)), CStr(GetRowValue(Me.GridView1, Me.colCompanyName)))
                Dim _msg As System.Net.Mail.MailMessage
                _msg = New System.Net.Mail.MailMessage(SendFrom, SendTo)
                Using _msg
                If _SendInvoiceCopyToMe Then
                    _msg.To.Add("sales@vendor.example")
                End If
                _msg.Subject = "Current Balance: " + _CompayName

                ' The exporter turns the filled rich text into the message body.
                Dim EmailExporter As RichEditMailMessageExporter = New RichEditMailMessageExporter(CType(richcontrol, DevExpress.XtraRichEdit.RichEditControl), _msg)
                EmailExporter.Export()

                Using emailClient As System.Net.Mail.SmtpClient = New System.Net.Mail.SmtpClient(_EmailHost)
                ' Uses port 587 with SSL enabled and authenticates as the _From address.
                emailClient.Port = 587

                ' Pass SMTP credentials
                Dim Pw As String = IIf(_EmailPassword = "123%Hidden%123", "<EMAIL_PASSWORD>", _EmailPassword)
                emailClient.Credentials = New System.Net.NetworkCredential(_From, Pw)
                ' Enable SSL encryption
                emailClient.EnableSsl = True
                ' Send the message

                emailClient.Send(_msg)
                End Using
                End Using
                DialogResult = System.Windows.Forms.DialogResult.OK
            Catch ex As Exception
                Me.DialogResult = System.Windows.Forms.DialogResult.No
                ErrorMessage(ex)
            End Try
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Creates the rich edit control before Shown starts Senditnow, which relies on it already
    ''' existing.
    ''' </summary>
    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
        CheckForIllegalCrossThreadCalls = False
    End Sub
End Class
