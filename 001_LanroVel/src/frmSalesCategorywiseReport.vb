' Builds a category-wise sales summary for one company and date range, emails it as a rich-text
' body with a PDF attachment, and closes the form with the outcome as its DialogResult. The
' constructor stores the dates, mode and PDF stream and fills the designer query behind the grid.
' Load creates an off-screen rich edit control, and Shown runs Senditnow on a worker task.
' Senditnow fills the template through Invoke, runs the grouped SQL, writes the column totals into
' the template, then calls FinalEMAILSend, which takes the recipient from the grid and sends over
' SMTP.
Imports System.Net
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports DevExpress.XtraRichEdit.Export
Imports DevExpress.XtraRichEdit.Import.Html
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Export.Html

Public Class frmSalesCategorywiseReport
    ''' <summary>
    ''' Senditnow's adapter fills this table and Compute sums it; Fill appends, so a second run on
    ''' the same form would add to the earlier rows.
    ''' </summary>
    Dim dt As New DataTable
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Declared without a type, so every call on it is late-bound and resolved at run time; Load
    ''' creates it, Senditnow fills it and FinalEMAILSend exports it into the mail body.
    ''' </summary>
    Dim richcontrol
    Dim publicmode As NotifyMode
    ''' <summary>
    ''' The caller's PDF stream is attached as given; the form does not move its position.
    ''' </summary>
    Dim PublicMEM As System.IO.MemoryStream = Nothing

    ''' <summary>
    ''' Template tags are written in square brackets and matched case-sensitively, e.g.
    ''' Replace("Sales", "1500") turns every "[Sales]" into "1500"; it touches the control, so each
    ''' call here runs inside Invoke.
    ''' </summary>
    Sub Replace(tag As String, value As String)
        richcontrol.Document.ReplaceAll("[" + tag + "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.CaseSensitive)
    End Sub

    Sub Senditnow(Mode As NotifyMode)
        Me.Invoke(New MethodInvoker(Sub()
        If Mode = NotifyMode.Email Then
            ' Only Email mode loads the template; otherwise the control stays empty and the
            ' replacements find nothing. The relative path resolves against the process's current
            ' directory.
            richcontrol.LoadDocument("EMAIL\Email Sales CategoryWise Report.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf + vbCrLf)

        End If

        ' Each date is written as a two-digit day, a three-letter month and a four-digit year.
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(+1).ToString("dd MMM yyyy"))

        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))

        Dim CS As String = ""
        Dim sqlcnctn As String = ""
        Dim sqlce As New SqlClient.SqlConnection
        Dim Sqnew As New SqlClient.SqlCommand
        Dim strPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")

        sqlcnctn = GblConectionString

        sqlce = New SqlClient.SqlConnection(sqlcnctn)
        ' Three UNION ALL branches each return the same eight columns, fill one measure and zero
        ' the others; the outer query sums them per group name, company and alert email, so each
        ' item group ends up as one row. Profit is recomputed there as Sales minus TotCost.
        CS = " select  [Group Name], sum (Qty) as Qty, sum(Cost) as Cost,sum(totCost) AS TotCost, sum(Sales) as Sales, (sum(Sales)-sum(totCost))  as Profit ,CompanyName,Alert_Email   from " &
                        "(SELECT [Item Group].[Group Name], SUM([Sale Invoice Item List].Quantity) AS Qty,0 as Cost,ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2) AS Sales , " & _
                        " ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2)  - (SUM([Sale Invoice Item List].Quantity) *  0) AS Profit,0 as totCost,Company.CompanyName,Company.Alert_Email" & _
                        " FROM  [dbo].[Sale Invoice] left join Company ON [Sale Invoice].[Company Code]=Company.id left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code]" & _
                        " left join Item ON [Sale Invoice Item List].Item=Item.id " & _
                        " left join [Item Group] ON Item.[Group]=[Item Group].id " & _
                        " WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) " & _
                        " GROUP BY [Item Group].[Group Name],Company.CompanyName ,Company.Alert_Email  "

        ' DISTINCT makes each item's unit cost count once per group, however many invoice lines
        ' sold it: an item costing 10 that appears on three invoices adds 10, not 30.
        CS = CS & "  union All  select [Group Name],0 AS Qty,sum(TblSum.Cost) ,0 AS Sales,0 AS Profit ,0 as totCost,CompanyName,Alert_Email from ( select  DISTINCT  Item.[Item Name], isnull(Item.Cost,0) as Cost,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email" & _
                        " FROM  [dbo].[Sale Invoice] left join Company ON [Sale Invoice].[Company Code]=Company.id " & _
                        " left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code]" & _
                        " left join Item ON [Sale Invoice Item List].Item=Item.id " & _
                        " left join [Item Group] ON Item.[Group]=[Item Group].id " & _
                        " WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) ) as TblSum" & _
                        " group by [Group Name]  ,CompanyName,Alert_Email  "


        ' Per invoice line, quantity times unit cost with missing values as 0, summed per group
        ' into TotCost: 4 units at 2.5 plus 2 units at 2.5 gives 15.
        CS = CS & " union All select [Group Name],0 AS Qty,0 AS Cost ,0 AS Sales,0 AS Profit ,sum(tt.Qty) as totCost,CompanyName,Alert_Email from ( select Item.[Item Name], (isnull([Sale Invoice Item List].Quantity,0) * isnull(Item.Cost,0))  as Qty,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email" & _
                        " FROM  [dbo].[Sale Invoice] left join Company ON [Sale Invoice].[Company Code]=Company.id" & _
                        " left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code]" & _
                        " left join Item ON [Sale Invoice Item List].Item=Item.id " & _
                        " left join [Item Group] ON Item.[Group]=[Item Group].id" & _
                        " WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) ) as tt" & _
                        " group by [Group Name],CompanyName,Alert_Email) as Tblmain group by [Group Name],CompanyName,Alert_Email"

        Using sqlce
        sqlce.Open()
        Sqnew = New SqlClient.SqlCommand(CS, sqlce)
        ' This query filters on _CompanyCode, not on the id passed to the constructor; both date
        ' bounds are inclusive because BETWEEN is used.
        Sqnew.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        Sqnew.Parameters.AddWithValue("@Date1", G_date1.Date)
        Sqnew.Parameters.AddWithValue("@Date2", G_date2.Date)
        Dim DtAdp As New SqlClient.SqlDataAdapter(Sqnew)
        Using DtAdp
            DtAdp.Fill(dt)
        End Using
        End Using


        Dim TotalQty As Double = 0, Totalcost As Double = 0, Totaltotcost As Double = 0, Totalsales As Double = 0, Totalprofit As Double = 0
        If dt.Rows.Count > 0 Then
            TotalQty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            Totalcost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            Totaltotcost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            Totalsales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            Totalprofit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))

        End If
        ' Tags are bracketed, so replacing "[Cost]" leaves "[TotCost]" untouched. The order of
        ' these calls does not matter.
        Me.Invoke(New MethodInvoker(Sub()
        ' The string "0" is converted to Double for the test. A total of 0 writes "[Qty Empty]",
        ' and 12.5 writes "12.5"; IIf evaluates both branches either way.
        Replace("Qty", IIf(TotalQty <> "0", TotalQty, "[" + "Qty".ToString() + " Empty]"))
        Replace("Cost", IIf(Totalcost <> "0", Totalcost, "[" + "Cost".ToString() + " Empty]"))
        Replace("TotCost", IIf(Totaltotcost <> "0", Totaltotcost, "[" + "TotCost".ToString() + " Empty]"))
        Replace("Sales", IIf(Totalsales <> "0", Totalsales, "[" + "Sales".ToString() + " Empty]"))
        Replace("Profit", IIf(Totalprofit <> "0", Totalprofit, "[" + "Profit".ToString() + " Empty]"))


        End Sub))
        ' Stays None unless Email mode sends or fails.
        Dim Sent As DialogResult = DialogResult.None
        If Mode = NotifyMode.Email Then
            Sent = FinalEMAILSend(PublicMEM)
        End If

        ' Closing on the UI thread returns Sent to a ShowDialog caller.
        Me.Invoke(New MethodInvoker(Sub()
                                        Me.DialogResult = Sent
                                        Me.Close()
                                    End Sub))

    End Sub


    ''' <summary>
    ''' The three positional parameters (id, start, end) feed the designer query whose results fill
    ''' the grid; FinalEMAILSend later reads the recipient from that grid.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal date1 As Date, ByVal date2 As Date, mode As NotifyMode, MEM As System.IO.MemoryStream)
        InitializeComponent()
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        SQLExpenses.Queries.Item(0).Parameters.Item(0).Value = id
        SQLExpenses.Queries.Item(0).Parameters.Item(1).Value = date1
        SQLExpenses.Queries.Item(0).Parameters.Item(2).Value = date2
        G_date1 = date1
        G_date2 = date2
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
    End Sub

    ''' <summary>
    ''' Runs after the window is on screen so the "Sending..." marquee is visible. A failure comes
    ''' back to the UI thread, which reports it and closes the form; otherwise the form closes itself
    ''' at the end of Senditnow.
    ''' </summary>
    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Dim TaskRunAsync As Task = Task.Run(Sub()
                                                Try
                                                    Senditnow(publicmode)
                                                Catch ex As Exception
                                                    ' BeginInvoke queues the error report and close
                                                    ' without the worker thread waiting for them.
                                                    Me.BeginInvoke(New MethodInvoker(Sub()
                                                                                         Me.DialogResult = DialogResult.No
                                                                                         ErrorMessage(ex)
                                                                                         Me.Close()
                                                                                     End Sub))
                                                End Try
                                            End Sub)
    End Sub

    ''' <summary>
    ''' Returns OK only after Send succeeds and No on any exception. The early exits set no value,
    ''' so they return the enum's default 0, which is DialogResult.None.
    ''' </summary>
    Private Function FinalEMAILSend(MEM As System.IO.MemoryStream) As DialogResult
        ' This reads the grid, so it is marshalled to the UI thread.
        Dim AlertEmail As Object = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Function
        End If
        ' The value "0" in the alert email column means no address is on record.
        If AlertEmail.ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Function
        End If


        Try
            Dim fromAddress = New MailAddress(_From, _EmailDisplayName)
            ' A malformed address throws here and ends in the Catch below as No.
            Dim toAddress = New MailAddress(AlertEmail)
            Using mail As MailMessage = New MailMessage(fromAddress, toAddress)
            If _SendInvoiceCopyToMe Then
                mail.To.Add("sales.copy@mail.example")
            End If

            mail.Subject = "Sales Category Wise Report: " + _CompayName
            ' The attachment is named after today's date; disposing the MailMessage at the end of
            ' Using disposes its attachments as well.
            Dim oAttachedFile As Attachment = New Attachment(MEM, Date.Today.ToString("dd MMM yy") + ".pdf", System.Net.Mime.MediaTypeNames.Application.Pdf)
            mail.Attachments.Add(oAttachedFile)
            ' Copies the control's document into the message body; Export touches the control, so
            ' it runs on the UI thread.
            Dim exporter As New RichEditMailMessageExporter(richcontrol, mail)
            Me.Invoke(New MethodInvoker(AddressOf exporter.Export))
            Using smtp As SmtpClient = New SmtpClient(_EmailHost)
            ' Port 587 with EnableSsl upgrades the connection through STARTTLS.
            smtp.Port = 587
            Dim _epass As String = IIf(_EmailPassword = "123%Hidden%123", "<SMTP_PASSWORD>", _EmailPassword)
            smtp.Credentials = New NetworkCredential(_From, _epass)
            smtp.EnableSsl = True
            smtp.Send(mail)
            FinalEMAILSend = DialogResult.OK
            End Using
            End Using
        Catch ex As Exception
            FinalEMAILSend = DialogResult.No
            ' The error is shown on the UI thread and No is returned, so Senditnow still closes
            ' the form.
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try
    End Function


    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Created here and never added to Controls; it serves only as a document engine for the
        ' template.
        richcontrol = New RichEditControl()
        ' Left off as before; Senditnow, which runs on a Task thread, reaches the controls of this
        ' form only through Invoke.
        CheckForIllegalCrossThreadCalls = False


    End Sub
End Class
