' Builds and emails a purchase report, item by item, for one company and date range. The
' constructor stores the dates, the mode and a PDF stream, and fills the SQLExpenses source. Load
' creates the rich-text control. Shown then runs Senditnow off the UI thread. Senditnow fills an
' email template, queries item totals into dt, and writes the column sums into the template.
' FinalEMAILSend mails the template with the PDF attached. The form closes with the send result as
' its DialogResult.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Public Class frmPurchaseItemwiseReport
    ''' <summary>
    ''' Filled once per form by Senditnow; Fill adds rows to whatever the table already holds.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Placeholder range of today; the constructor overwrites both with the caller's dates before
    ''' any query runs.
    ''' </summary>
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Late-bound holder for the RichEditControl created in Load; every template edit and the mail
    ''' export go through it.
    ''' </summary>
    Dim richcontrol
    Dim publicmode As NotifyMode
    Dim PublicMEM As IO.MemoryStream = Nothing

    ''' <summary>
    ''' Swaps every whole-word occurrence of "[tag]" in the document, so the template's placeholders
    ''' must be written in square brackets.
    ''' </summary>
    Public Sub Replace(tag As String, value As String)
        richcontrol.Document().ReplaceAll("[" & tag & "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)
    End Sub
    Public Sub Senditnow(Mode As NotifyMode)

        Me.Invoke(New MethodInvoker(Sub()
        If Mode = NotifyMode.Email Then
            ' Loaded only in Email mode; the path is relative, so it resolves against the
            ' process's working directory.
            richcontrol.LoadDocument("EMAIL\Email Purchase ItemWise Report.rtf")
            ' Appends two blank lines after the template's last paragraph.
            richcontrol.Document().InsertText(richcontrol.Document().Range.End, vbCrLf & vbCrLf)
        End If


        Replace("Today Date", Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))

        Dim strSQL As String = ""
        Dim CnString As String = ""

        Dim Cn As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim Dp As String = Application.StartupPath.Replace("\bin\x86\Release", "")
        CnString = GblConectionString

        Cn = New SqlConnection(CnString)

        ' Profit per item is taxable purchase value minus quantity times the item's current cost.
        ' For example, 10 units with a cost of 80 and taxable values of 1000 give TotCost 800 and
        ' Profit 200. A null Item.Cost counts as 0.
        strSQL = "SELECT item.[id] as Item_Code,item.[Item Name]," & _
  "[Item Group].[Group Name], SUM([Purchase Invoice Item List].Quantity) AS Qty, " & _
         "isnull( Item.Cost,0) as Cost, " & _
  "(SUM([Purchase Invoice Item List].Quantity)" & _
         " *  isnull( Item.Cost,0)) AS TotCost, " & _
         "ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2) AS Sales ," & _
         " ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2) " & _
         " - (SUM([Purchase Invoice Item List].Quantity)" & _
         " *  isnull( Item.Cost,0)) AS Profit, " & _
       "Company.CompanyName,Company.Alert_Email " & _
" FROM  [dbo].[Purchase Invoice] " & _
         "left join [dbo].[Purchase Invoice Item List] " & _
        "ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code] " & _
        "left join Company ON [Purchase Invoice].[Company Code]=Company.id " & _
        "left join Item ON [Purchase Invoice Item List].Item=Item.id " & _
        "left join [Item Group] ON Item.[Group]=[Item Group].id " & _
" WHERE [Purchase Invoice].[Company Code]=@CompanyCode" & _
" and ([Invoice Date] between @Date1 and @Date2) " & _
" GROUP BY item.[id],item.[Item Name] ,Item.Cost," & _
         "[Item Group].[Group Name], Company.CompanyName,Company.Alert_Email"


        Cn.Open()
        Try
        Cmd = New SqlCommand(strSQL, Cn)
        Cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        ' Both dates are passed without their time part, and BETWEEN includes both ends of the
        ' range.
        Cmd.Parameters.AddWithValue("@Date1", G_date1.Date)
        Cmd.Parameters.AddWithValue("@Date2", G_date2.Date)
        Using adp As New SqlDataAdapter(Cmd)

            adp.Fill(dt)

        End Using
        Finally
            Cmd.Dispose()
            Cn.Dispose()
        End Try

        Dim Qty As Double = 0.0
        Dim Cost As Double = 0.0
        Dim TotCost As Double = 0.0
        Dim Sales As Double = 0.0
        Dim Profit As Double = 0.0

        If dt.Rows.Count > 0 Then
            Qty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            ' Adds up unit costs across items, so it is not the cost of any single item.
            Cost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            TotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            Sales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            Profit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))

        End If
        Me.Invoke(New MethodInvoker(Sub()
        ' A total of zero is written as "[Qty Empty]" and so on instead of the number.
        Replace("Qty", IIf(Qty <> "0", Qty, "[" & "Qty".ToString & " Empty]"))
        Replace("Cost", IIf(Cost <> "0", Cost, "[" & "Cost".ToString & " Empty]"))
        Replace("TotCost", IIf(TotCost <> "0", TotCost, "[" & "TotCost".ToString & " Empty]"))
        Replace("Sales", IIf(Sales <> "0", Sales, "[" & "Sales".ToString & " Empty]"))
        Replace("Profit", IIf(Profit <> "0", Profit, "[" & "Profit".ToString & " Empty]"))
        ' The customer name comes from GridView1, not from the query result in dt.
        Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))

        End Sub))
        ' Stays None outside Email mode, so the form then closes with DialogResult.None.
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
    ''' Reads the first summary item defined on the given grid column.
    ''' </summary>
    Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Return col.Summary(0).SummaryValue
    End Function
    ''' <summary>
    ''' The id fills the first query parameter and the two dates fill the next two, so SQLExpenses's
    ''' query must declare them in that order.
    ''' </summary>
    Public Sub New(id As Integer, date1 As Date, date2 As Date, mode As NotifyMode, MEM As IO.MemoryStream)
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
    End Sub

    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Sending runs off the UI thread so the form can show the marquee while the query and mail
        ' run; the template, the grid, the messages and Close are reached through Invoke. A failure
        ' comes back to the UI thread, which reports it and closes the form.
        Task.Run(Sub()
                     Try
                         Senditnow(publicmode)
                     Catch ex As Exception
                         Me.BeginInvoke(New MethodInvoker(Sub()
                                                              Me.DialogResult = System.Windows.Forms.DialogResult.No
                                                              ErrorMessage(ex)
                                                              Me.Close()
                                                          End Sub))
                     End Try
                 End Sub)

    End Sub
    Sub FinalMAILSend()

    End Sub
    Private Function FinalEMAILSend(MEM As IO.MemoryStream) As DialogResult
        ' The alert email is read from GridView1 on the UI thread, and its value is handed back
        ' through Invoke.
        Dim AlertEmail As Object = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))

        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            ' Exit Function returns the default, DialogResult.None, so the form closes without OK
            ' or No.
            Exit Function
        End If

        ' The value "0" marks a missing business address.
        If AlertEmail.ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Function
        End If

        Try


            Dim fromAddress As New MailAddress(_From, _EmailDisplayName)
            Dim toaddress As New MailAddress(AlertEmail)


            Using msgMail As New MailMessage(fromAddress, toaddress)
            If _SendInvoiceCopyToMe = True Then
                msgMail.To.Add("sales@vendor.example")
            End If
            msgMail.Subject = "Purchase Item Wise Report: " + _CompayName
            ' The attachment reads MEM from the stream's current position. Disposing the message
            ' at the end of the Using also disposes the attachment and the stream.
            Dim attachPDF As New System.Net.Mail.Attachment(MEM, Date.Today.ToString("dd MMM yy") + ".pdf", System.Net.Mime.MediaTypeNames.Application.Pdf)

            msgMail.Attachments.Add(attachPDF)

            Dim exporter As New RichEditMailMessageExporter(richcontrol, msgMail)
            ' The export runs on the UI thread because it reads richcontrol, which that thread
            ' owns.
            Me.Invoke(New MethodInvoker(AddressOf exporter.Export))

            Using SMPT As New System.Net.Mail.SmtpClient(_EmailHost)
            ' Port 587 with EnableSsl set upgrades the connection through STARTTLS.
            SMPT.Port = 587

            Dim pwd As String = IIf(_EmailPassword = "123%Hidden%123", "YOUR_SMTP_PASSWORD", _EmailPassword)
            SMPT.Credentials = New System.Net.NetworkCredential(_From, pwd)
            SMPT.EnableSsl = True
            SMPT.Send(msgMail)
            End Using
            End Using
            ' Reached only when Send returned without throwing.
            FinalEMAILSend = System.Windows.Forms.DialogResult.OK 'Returning DialogResult.OK to parent form

        Catch ex As Exception
            ' Any failure while building or sending the mail is shown to the user and reported to
            ' the caller as No.
            FinalEMAILSend = System.Windows.Forms.DialogResult.No
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))

        End Try
    End Function




    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Created here because Load runs before Shown, so the control exists when Senditnow first
        ' uses it.
        richcontrol = New RichEditControl
        ' Left off as before; Senditnow reaches the controls only through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False

    End Sub
End Class
