' Emails a sales-return summary per item for one company and date range: the form opens with a
' marquee, and once shown it runs Senditnow on a worker thread. Senditnow loads an RTF template
' into an off-screen RichEditControl, fills bracketed tags with company details and the totals
' from a grouped SQL query, and sends that text as the mail body. The PDF stream passed to the
' constructor goes as the attachment. The shared state is dt, richcontrol, the date fields,
' publicmode and PublicMEM. The constructor sets them and fills SQLExpenses, Load creates the rich
' control, and Shown starts the send, which ends by setting DialogResult and closing the form.
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraRichEdit.API.Native
Imports System.IO
Imports DevExpress.XtraPrinting
Imports System.Net.Mail
Imports System.Net
Imports DevExpress.XtraRichEdit

Public Class frmSalesReturnItemwiseReport
    ''' <summary>
    ''' Senditnow fills this and never clears it, so a second call in the same form would add its
    ''' rows to the first call's rows and the totals would count both.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' These default to today and are replaced in the constructor; Senditnow's query uses them as
    ''' an inclusive range on the invoice date.
    ''' </summary>
    Dim G_date1 As Date = Now.Date, G_date2 As Date = Now.Date
    ''' <summary>
    ''' This is declared without a type and is created in Load; Replace and the mail exporter both
    ''' use it, so neither can run before Load.
    ''' </summary>
    Dim richcontrol
    Dim publicmode As NotifyMode
    ''' <summary>
    ''' This is the PDF supplied by the caller, sent unchanged as the mail attachment.
    ''' </summary>
    Dim PublicMEM As MemoryStream = Nothing
    ''' <summary>
    ''' Template tags are written in square brackets, so Replace("Company Name", x) swaps every
    ''' whole-word "[Company Name]" for x.
    ''' </summary>
    Public Sub Replace(tag As String, value As String)
        richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)
    End Sub
    Public Sub Senditnow(Mode As NotifyMode)
        Me.Invoke(New MethodInvoker(Sub()
        ' Only Email mode loads the template; in any other mode the control stays empty and the
        ' replacements find nothing.
        If Mode = NotifyMode.Email Then
            richcontrol.LoadDocument("EMAIL\Email Sales Return ItemWise Report.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)
        End If
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))
        Dim sql As String = "", connstring As String = ""
        Dim conn As New SqlConnection, command As New SqlCommand, adapter As SqlDataAdapter
        Dim folder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
        connstring = GblConectionString
        conn = New SqlConnection(connstring)
        ' Rows are grouped per item. TotCost is Qty times Cost (a null cost counts as 0) and
        ' Profit is Sales minus TotCost; for example Qty 3, Cost 10 and taxable value 45 give
        ' TotCost 30 and Profit 15.
        sql = "SELECT item.[id] as Item_Code,item.[Item Name],[Item Group].[Group Name], SUM([Sale_Invoice_ReturnList].Quantity) AS Qty, " & _
" isnull( Item.Cost,0) as Cost, (SUM([Sale_Invoice_ReturnList].Quantity) *  isnull( Item.Cost,0)) AS TotCost, ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2) AS Sales , " & _
" ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2)  - (SUM([Sale_Invoice_ReturnList].Quantity) *  isnull( Item.Cost,0)) AS Profit, Company.CompanyName,Company.Alert_Email " & _
"      FROM [dbo].[Sale_Invoice_Return] " & _
" left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code] " & _
" left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id " & _
" left join Item ON [Sale_Invoice_ReturnList].Item=Item.id " & _
" left join [Item Group] ON Item.[Group]=[Item Group].id " & _
" WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) " & _
" GROUP BY item.[id],item.[Item Name] ,Item.Cost,[Item Group].[Group Name], Company.CompanyName,Company.Alert_Email "
        conn.Open()
        command = New SqlCommand(sql, conn)
        command.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        command.Parameters.AddWithValue("@Date1", G_date1.Date)
        command.Parameters.AddWithValue("@Date2", G_date2.Date)
        adapter = New SqlDataAdapter(command)
        ' The Using blocks dispose the connection opened above once Fill returns.
        Using conn
            Using adapter
                adapter.Fill(dt)
            End Using
        End Using
        Dim CountQty As Double = 0, Cost As Double = 0, TotCost As Double = 0, Sales As Double = 0, Profit As Double = 0
        If dt.Rows.Count > 0 Then
            CountQty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            ' This adds up the unit costs of all items, not a cost weighted by quantity.
            Cost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            TotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            Sales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            Profit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))
        End If
        Me.Invoke(New MethodInvoker(Sub()
        ' A total of zero is written as a marker instead of a number, so the tag [Qty] becomes
        ' "[Qty Empty]".
        Replace("Qty", IIf(CountQty <> "0", CountQty, "[" & "Qty".ToString & " Empty]"))
        Replace("Cost", IIf(Cost <> "0", Cost, "[" & "Cost".ToString & " Empty]"))
        Replace("TotCost", IIf(TotCost <> "0", TotCost, "[" & "TotCost".ToString & " Empty]"))
        Replace("Sales", IIf(Sales <> "0", Sales, "[" & "Sales".ToString & " Empty]"))
        Replace("Profit", IIf(Profit <> "0", Profit, "[" & "Profit".ToString & " Empty]"))
        ' The customer name comes from the grid filled by SQLExpenses in the constructor, not from
        ' dt.
        Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))
        End Sub))
        ' Only Email mode changes this, so in any other mode the form closes with DialogResult
        ' None.
        Dim Sent As DialogResult = DialogResult.None
        If Mode = NotifyMode.Email Then Sent = FinalEMAILSend(PublicMEM)
        Me.Invoke(New MethodInvoker(Sub()
                                        Me.DialogResult = Sent
                                        Me.Close()
                                    End Sub))
    End Sub
    ''' <summary>
    ''' This returns the value of the column's first summary item.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function
    ''' <summary>
    ''' id, date1 and date2 fill the first three parameters of SQLExpenses' first query, in that
    ''' order. The query runs here on the UI thread, before the form is shown.
    ''' </summary>
    Public Sub New(id As Integer, date1 As Date, date2 As Date, mode As NotifyMode, MEM As MemoryStream)
        ' This call is required by the designer.

        InitializeComponent()
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2
        G_date1 = date1
        G_date2 = date2
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The send runs on a worker thread so the marquee keeps moving while the query and mail run;
        ' the template, the grid, the messages and Close are reached through Invoke. A failure comes
        ' back to the UI thread, which reports it and closes the form.
        Dim task As Task = Task.Run(Sub()
                                        Try
                                            Senditnow(publicmode)
                                        Catch ex As Exception
                                            Me.BeginInvoke(Sub()
                                                               Me.DialogResult = DialogResult.No
                                                               ErrorMessage(ex)
                                                               Me.Close()
                                                           End Sub)
                                        End Try
                                    End Sub)
    End Sub
    Sub FinalMAILSend()
    End Sub
    Private Function FinalEMAILSend(MEM As MemoryStream) As DialogResult
        ' The address is read through Invoke because the grid belongs to the UI thread.
        Dim AlertEmail As Object = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            ' Exiting here sets no result, so the function returns DialogResult None.
            Exit Function
        End If
        ' A value of "0" is taken to mean that no address is stored.
        If AlertEmail.ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Function
        End If
        Try
            Dim filename As String = ""
            Dim fromAddress As New MailAddress(_From, _EmailDisplayName)
            ' An empty or badly formed address throws here, and the Catch turns that into
            ' DialogResult.No.
            Dim toAddress As New MailAddress(AlertEmail)
            Using MailMsg As New MailMessage(fromAddress, toAddress)
            If _SendInvoiceCopyToMe = True Then MailMsg.To.Add("invoicecopy@mail.example")
            MailMsg.Subject = "Sale Return Item Wise Report: " & _CompayName
            ' The attachment is named from today's date as day, short month name and two-digit
            ' year, plus .pdf.
            Dim attachment1 As Attachment = New Attachment(MEM, Date.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")
            MailMsg.Attachments.Add(attachment1)


            Dim IService As RichEditMailMessageExporter = New RichEditMailMessageExporter(richcontrol, MailMsg)
            ' Export writes the rich control's content into the message body, and it runs through
            ' Invoke because that control was created on the UI thread.
            Me.Invoke(New MethodInvoker(AddressOf IService.Export))
            Using client As New SmtpClient(_EmailHost)
            Dim basicAuthenticationInfo As New System.Net.NetworkCredential(_From, CStr(IIf(_EmailPassword = "123%Hidden%123", "YOUR_SMTP_PASSWORD", _EmailPassword)))
            ' Port 587 with EnableSsl upgrades the SMTP session to TLS before the credentials are
            ' sent.
            client.Port = 587
            client.Credentials = basicAuthenticationInfo
            client.EnableSsl = True
            client.Send(MailMsg)
            End Using
            End Using
            ' This is reached only if Send returned, so OK means the SMTP server accepted the
            ' message.
            FinalEMAILSend = DialogResult.OK
        Catch ex As Exception
            FinalEMAILSend = DialogResult.No
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try
    End Function

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Load runs before Shown, so this control exists before the worker thread starts.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
        ' Left off as before; Senditnow reaches the controls only through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub
End Class
