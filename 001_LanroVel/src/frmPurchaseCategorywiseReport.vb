' Builds a purchase summary by item group for one company over a date range, and mails it with a
' PDF that the caller supplies. The constructor fills the designer data source and stores the
' dates, the mode and the stream. Load creates a rich edit control that serves as the message
' template, and Shown starts Senditnow on a worker task. Senditnow fills the template's date and
' company placeholders, runs the summary query into dt, writes the column totals into the template
' and, in Email mode, calls FinalEMAILSend. The outcome becomes the form's DialogResult, and the
' form then closes itself.
Imports System.IO
Imports System.Net.Mail
Imports System.ServiceModel.Channels
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native


Public Class frmPurchaseCategorywiseReport
    ''' <summary>
    ''' Holds the summary rows that the query in Senditnow returns; the totals written into the
    ''' template are computed from these rows.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Starts as today; the constructor replaces it with the requested range that the summary query
    ''' uses.
    ''' </summary>
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Late-bound, so its Document members are resolved at run time; it stays Nothing until Load
    ''' runs, and Senditnow depends on that having happened.
    ''' </summary>
    Dim richcontrol As Object ' RichEditControl
    Dim publicmode As NotifyMode

    Dim PublicMEM As MemoryStream = Nothing
    ''' <summary>
    ''' The designer query is filled synchronously here, before the form is shown; id and the two
    ''' dates feed its three parameters in that order, and MEM is kept so that FinalEMAILSend can
    ''' attach it.
    ''' </summary>
    Public Sub New(id As Integer, date1 As Date, date2 As Date, mode As NotifyMode, MEM As MemoryStream)

        ' This call is required by the designer.
        InitializeComponent()
        ' The XpoProvider prefix selects the SQL Server provider for the DevExpress data source,
        ' and the stored settings string follows it.
        SQLExpenses.Connection.ConnectionString = ("XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString)
        SQLExpenses.Queries.Item(0).Parameters.Item(0).Value = id
        SQLExpenses.Queries.Item(0).Parameters.Item(1).Value = date1
        SQLExpenses.Queries.Item(0).Parameters.Item(2).Value = date2
        G_date1 = date1
        G_date2 = date2
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Runs off the UI thread so the marquee keeps moving while the query and mail run; the
        ' template, the grid, the messages and Close are reached through Invoke. A failure comes
        ' back to the UI thread, which reports it and closes the form.
        Dim tslogin As Task = Task.Run(Sub()
                                           Try
                                               Me.Senditnow(publicmode)
                                           Catch ex As Exception
                                               Me.BeginInvoke(New MethodInvoker(Sub()
                                                                                    ' No tells the caller that the run failed, as
                                                                                    ' opposed to OK for a sent message or None for a
                                                                                    ' send that never started.
                                                                                    Me.DialogResult = DialogResult.No
                                                                                    ErrorMessage(ex)
                                                                                    Me.Close()
                                                                                End Sub))
                                           End Try
                                       End Sub)
    End Sub

    ''' <summary>
    ''' Returns OK once the message is sent and No when building or sending it throws; the two early
    ''' exits assign nothing, so the result stays at the enum default, None.
    ''' </summary>
    Private Function FinalEMAILSend(ByVal MEM As MemoryStream) As DialogResult
        ' The recipient comes from the current GridView1 row and is read through Invoke because
        ' this runs on the worker task.
        Dim AlertEmail As Object = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))
        If Not My.Computer.Network.IsAvailable Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Function
        End If

        ' A value of "0" is treated as meaning no address is on file.
        If AlertEmail.ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Function
        End If

        Try

            Dim from As MailAddress = New MailAddress(_From, _EmailDisplayName)
            Dim [to] As MailAddress = New MailAddress(AlertEmail)
            Using message As New MailMessage(from, [to])
            ' Adds a fixed second recipient when the copy setting is on.
            If _SendInvoiceCopyToMe = True Then message.To.Add("copy@mail.example")
            message.Subject = "Purchase Category Wise Report: " & _CompayName

            ' The attachment's file name is today's date as day, short month and two-digit year.
            Dim attachmentPdf As New Attachment(MEM, Today.ToString("dd MMM yy") & ".pdf", "application/pdf")
            message.Attachments.Add(attachmentPdf)

            Dim exporter As New RichEditMailMessageExporter(richcontrol, message)
            ' Export is run through Invoke because the exporter is given the rich edit control,
            ' which belongs to the UI thread.
            Me.Invoke(New MethodInvoker(AddressOf exporter.Export))

            ' Port 587 with EnableSsl set makes SmtpClient upgrade the connection with STARTTLS
            ' before it authenticates.
            Using client As New SmtpClient(_EmailHost) With {.Port = 587}
            Dim Pass As String = IIf(_EmailPassword = "123%Hidden%123", "<EMAIL_PASSWORD>", _EmailPassword)
            client.Credentials = New System.Net.NetworkCredential(_From, Pass)
            client.EnableSsl = True
            client.Send(message)
            End Using
            End Using
            FinalEMAILSend = DialogResult.OK
        Catch ex As Exception
            FinalEMAILSend = DialogResult.No
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try

    End Function


    ''' <summary>
    ''' Placeholders are tags in square brackets, so "[Cost]" and "[TotCost]" stay distinct:
    ''' Replace("Cost", "30") changes only "[Cost]". Each caller here reaches it through Invoke, so
    ''' it runs on the UI thread.
    ''' </summary>
    Sub Replace(tag As String, value As String)
        richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)
    End Sub

    Sub Senditnow(Mode As NotifyMode)
        Me.Invoke(New MethodInvoker(Sub()
        ' The template is loaded only in Email mode; in any other mode the control stays empty and
        ' the replacements below find nothing.
        If Mode = NotifyMode.Email Then
            richcontrol.LoadDocument("EMAIL\Email Purchase CategoryWise Report.rtf")
            ' Appends two line breaks after the end of the template.
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)
        End If

        Replace("Today Date", Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))

        Dim sqlstr As String = ""
        Dim constr As String = ""
        Dim contemp As New SqlClient.SqlConnection
        Dim stmt As New SqlClient.SqlCommand
        constr = GblConectionString
        contemp = New SqlClient.SqlConnection(constr)
        ' Three UNION ALL branches each fill one measure and leave the others at 0, and the outer
        ' query then sums them per group, company and alert email. The first branch gives Qty as
        ' total quantity and Sales as rounded taxable value. The second adds the Cost of each
        ' distinct item and cost pair in the group. The third gives TotCost as the sum of quantity
        ' times item cost. Profit is recomputed outside as Sales minus TotCost. Example: 10 units
        ' billed at 500 taxable with an item cost of 30 give Qty 10, Cost 30, TotCost 300, Sales
        ' 500 and Profit 200.
        sqlstr = " select  [Group Name], sum (Qty) as Qty, sum(Cost) as Cost," &
                 "sum(totCost) AS TotCost, sum(Sales) as Sales, " &
                 "(sum(Sales)-sum(totCost))  as Profit" &
                 " ,CompanyName,Alert_Email " &
                 "  from (SELECT [Item Group].[Group Name], " &
                     "SUM([Purchase Invoice Item List].Quantity) AS Qty,0 as Cost," &
                     "ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2) AS Sales , " &
                     " ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2)" &
                     "  - (SUM([Purchase Invoice Item List].Quantity) *  0) AS Profit,0 as totCost" &
                     ",Company.CompanyName,Company.Alert_Email" &
                     " FROM  [dbo].[Purchase Invoice]" &
                     " left join Company ON [Purchase Invoice].[Company Code]=Company.id" &
                     " left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code]" &
                     " left join Item ON [Purchase Invoice Item List].Item=Item.id " &
                     " left join [Item Group] ON Item.[Group]=[Item Group].id " &
                     " WHERE [Purchase Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between " &
                     "@Date1 and @Date2) " &
                     " GROUP BY [Item Group].[Group Name],Company.CompanyName ,Company.Alert_Email   " &
                     " union All  select [Group Name],0 AS Qty,sum(TblSum.Cost) ,0 AS Sales,0 AS Profit " &
                     ",0 as totCost,CompanyName,Alert_Email from ( " &
                     "select  DISTINCT  Item.[Item Name], " &
                     "isnull(Item.Cost,0) as Cost,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email" &
                     " FROM  [dbo].[Purchase Invoice]" &
                     " left join Company ON [Purchase Invoice].[Company Code]=Company.id " &
                     " left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code]" &
                     " left join Item ON [Purchase Invoice Item List].Item=Item.id " &
                     " left join [Item Group] ON Item.[Group]=[Item Group].id " &
                     " WHERE [Purchase Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between " &
                     "@Date1 and @Date2)" &
                     " ) as TblSum group by [Group Name]  ,CompanyName,Alert_Email  " &
                     " union All select [Group Name],0 AS Qty,0 AS Cost ,0 AS Sales,0 AS Profit ," &
                     "sum(tt.Qty) as totCost,CompanyName,Alert_Email" &
                     " from ( select Item.[Item Name], (isnull([Purchase Invoice Item List].Quantity,0)" &
                     " * isnull(Item.Cost,0))  as Qty,[Item Group].[Group Name],Company.CompanyName" &
                     ",Company.Alert_Email" &
                     " FROM  [dbo].[Purchase Invoice]" &
                     " left join Company ON [Purchase Invoice].[Company Code]=Company.id" &
                     " left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code]" &
                     " left join Item ON [Purchase Invoice Item List].Item=Item.id " &
                     " left join [Item Group] ON Item.[Group]=[Item Group].id" &
                     " WHERE [Purchase Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between " &
                     "@Date1 and @Date2)" &
                     " ) as tt group by [Group Name],CompanyName,Alert_Email) as Tblmain " &
                     "group by [Group Name],CompanyName,Alert_Email"

        Try
            contemp.Open()
            stmt = New SqlClient.SqlCommand(sqlstr, contemp)
            ' The company comes from _CompanyCode, not from the id passed to the constructor; both
            ' dates are cut to whole days, and BETWEEN includes both ends.
            stmt.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            stmt.Parameters.AddWithValue("@Date1", G_date1.Date)
            stmt.Parameters.AddWithValue("@Date2", G_date2.Date)
            Using da As New SqlClient.SqlDataAdapter(stmt)
                ' Fill adds rows to the form-level dt.
                da.Fill(dt)
            End Using
        Finally
            ' The connection is disposed whether or not the query throws; an exception then
            ' reaches the catch in the Shown handler.
            contemp.Dispose()
        End Try

        Dim TotalQty As Double = 0
        Dim TotalCost As Double = 0
        Dim TotalTotCost As Double = 0
        Dim TotalSales As Double = 0
        Dim TotalProfit As Double = 0


        ' With no rows every total stays 0, so each placeholder below gets its Empty text.
        If dt.Rows.Count > 0 Then
            TotalQty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            TotalCost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            TotalTotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            TotalSales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            TotalProfit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))

        End If

        Me.Invoke(New MethodInvoker(Sub()
        ' A zero total, whether from no rows or from a real sum of zero, is written as the tag
        ' followed by " Empty" in brackets, for example "[Qty Empty]"; the string "0" is converted
        ' for the numeric comparison.
        Replace("Qty", IIf(TotalQty <> "0", TotalQty, "[" & "Qty".ToString & " Empty]"))
        Replace("Cost", IIf(TotalCost <> "0", TotalCost, "[" & "Cost".ToString & " Empty]"))
        Replace("TotCost", IIf(TotalTotCost <> "0", TotalTotCost, "[" & "TotCost".ToString & " Empty]"))
        Replace("Sales", IIf(TotalSales <> "0", TotalSales, "[" & "Sales".ToString & " Empty]"))
        Replace("Profit", IIf(TotalProfit <> "0", TotalProfit, "[" & "Profit".ToString & " Empty]"))
        End Sub))
        ' Stays None when the mode is not Email; otherwise FinalEMAILSend's result (OK, No, or
        ' None after an early exit) becomes the form's DialogResult.
        Dim Sent As DialogResult = DialogResult.None
        If Mode = NotifyMode.Email Then Sent = FinalEMAILSend(PublicMEM)
        Me.Invoke(New MethodInvoker(Sub()
                                        Me.DialogResult = Sent
                                        Me.Close()
                                    End Sub))
    End Sub

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Created in code and never placed on the form; because Load runs before Shown, it exists
        ' by the time Senditnow uses it.
        richcontrol = New RichEditControl
        ' Left off as before; Senditnow reaches the controls only through Invoke.
        CheckForIllegalCrossThreadCalls = False
    End Sub

End Class
