' Builds and emails a per-item-group summary of sales returns for one company and date range,
' running as a short-lived dialog. The constructor fills the grid's data source and stores the
' dates, mode and PDF stream; Load creates the rich-text control; Shown starts Senditnow on a
' worker thread. Senditnow fills the template's date and company placeholders, runs its own SQL
' query to total quantity, cost, sales and profit, writes those totals into the template, and in
' email mode hands off to FinalEMAILSend. The form then closes with DialogResult OK when the mail
' went out, No on a failure, and None otherwise.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.ComponentModel
Imports System.Net.Mail
Imports System.Net.Mime
Imports System.IO
Public Class frmSalesReturnCategorywiseReport
    ''' <summary>
    ''' Filled by Senditnow's query with one row per item group holding summed Qty, Cost, TotCost,
    ''' Sales and Profit columns, which the later Compute calls total.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Start and end of the report range, replaced by the constructor's arguments; both ends are
    ''' included through BETWEEN.
    ''' </summary>
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Created in Load, which runs before Shown starts Senditnow; it holds the email template whose
    ''' placeholders are filled and whose content becomes the mail body.
    ''' </summary>
    Private richcontrol
    ''' <summary>
    ''' Set by the constructor; only NotifyMode.Email loads the template and sends the mail.
    ''' </summary>
    Private publicmode As NotifyMode
    ''' <summary>
    ''' Placeholders sit in square brackets, so the tag "Sales" replaces each whole-word "[Sales]";
    ''' with the brackets, "[Cost]" never matches inside "[TotCost]".
    ''' </summary>
    Public Sub Replace(ByVal tag As String, ByVal value As String)
        richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)

    End Sub

    ''' <summary>
    ''' The caller's PDF stream, kept from the constructor until FinalEMAILSend attaches it.
    ''' </summary>
    Dim PublicMEM As MemoryStream = Nothing
    ''' <summary>
    ''' Runs on a worker thread; every touch of richcontrol and the form goes through Invoke, and
    ''' the form is closed at the end with DialogResult set from the mail outcome.
    ''' </summary>
    Sub Senditnow(ByVal Mode As NotifyMode)
        Me.Invoke(New MethodInvoker(Sub()
        ' Only email mode loads the template; in other modes the replacements act on the new
        ' control's empty document.
        If Mode = NotifyMode.Email Then
            richcontrol.LoadDocument("EMAIL\Email Sales Return CategoryWise Report.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)
        End If
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(+1).ToString("dd MMM yyyy"))

        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))
        Dim Qry As String = ""
        Dim FilePath As String = ""
        Dim SqlConnectionObj As New SqlClient.SqlConnection()
        Dim SqlCommandObj As New SqlClient.SqlCommand()
        Dim AppPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")
        FilePath = GblConectionString
        SqlConnectionObj = New SqlClient.SqlConnection(FilePath)
        ' Three UNION ALL branches each give per-group rows with only some columns non-zero, and
        ' the outer query sums them by group: the first gives returned quantity and taxable sales,
        ' the second the sum of each distinct item's unit cost, the third quantity times unit
        ' cost. Profit is Sales minus that last total. For example, one item of cost 10 returned
        ' twice with quantity 3 for 500 in all gives Qty 6, Cost 10, TotCost 60 and Profit 440.
        ' Missing item costs count as 0 through isnull.
        Qry = " select  [Group Name], sum (Qty) as Qty, sum(Cost) as Cost,sum(totCost) AS TotCost, sum(Sales) as Sales, (sum(Sales)-sum(totCost))  as Profit ,CompanyName,Alert_Email       " & "" &
      "from (SELECT [Item Group].[Group Name], SUM([Sale_Invoice_ReturnList].Quantity) AS Qty,0 as Cost,ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2) AS Sales ,        " & "" &
      "ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2)  - (SUM([Sale_Invoice_ReturnList].Quantity) *  0) AS Profit,0 as totCost,Company.CompanyName,Company.Alert_Email       " & "" &
      "FROM  [dbo].[Sale_Invoice_Return]        " & "" &
      "left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id	       " & "" &
      "left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code]      " & "" &
      "left join Item ON [Sale_Invoice_ReturnList].Item=Item.id	       " & "" &
      "left join [Item Group] ON Item.[Group]=[Item Group].id	       " & "" &
      "WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)      " & "" &
      "GROUP BY [Item Group].[Group Name],Company.CompanyName ,Company.Alert_Email        " & "" &
      "union All       " & "" &
      "select [Group Name],0 AS Qty,sum(TblSum.Cost) ,0 AS Sales,0 AS Profit ,0 as totCost,CompanyName,Alert_Email from (        " & "" &
      "select  DISTINCT  Item.[Item Name], isnull(Item.Cost,0) as Cost,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email        " & "" &
      "FROM  [dbo].[Sale_Invoice_Return]       " & "" &
      "left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id       " & "" &
      "left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code]       " & "" &
      "left join Item ON [Sale_Invoice_ReturnList].Item=Item.id       " & "" &
      "left join [Item Group] ON Item.[Group]=[Item Group].id     " & "" &
      "WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)	       " & "" &
      ") as TblSum group by [Group Name]  ,CompanyName,Alert_Email         " & "" &
      "union All       " & "" &
      "select [Group Name],0 AS Qty,0 AS Cost ,0 AS Sales,0 AS Profit ,sum(tt.Qty) as totCost,CompanyName,Alert_Email from (        " & "" &
      "select Item.[Item Name], (isnull([Sale_Invoice_ReturnList].Quantity,0) * isnull(Item.Cost,0))  as Qty,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email	       " & "" &
      "FROM  [dbo].[Sale_Invoice_Return]       " & "" &
      "left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id	       " & "" &
      "left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code]        " & "" &
      "left join Item ON [Sale_Invoice_ReturnList].Item=Item.id         " & "" &
      "left join [Item Group] ON Item.[Group]=[Item Group].id	      " & "" &
      "WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)  	  " & "" &
      ") as tt group by [Group Name],CompanyName,Alert_Email) as Tblmain group by [Group Name],CompanyName,Alert_Email "
        Try
        SqlConnectionObj.Open()
        SqlCommandObj = New SqlClient.SqlCommand(Qry, SqlConnectionObj)
        ' The dates go in as yyyy-MM-dd text, so the range covers whole days from the first
        ' through the last.
        SqlCommandObj.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        SqlCommandObj.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
        SqlCommandObj.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))
        Using sqlDa As New SqlClient.SqlDataAdapter(SqlCommandObj)
            sqlDa.Fill(dt)
        End Using
        Finally
            SqlCommandObj.Dispose()
            SqlConnectionObj.Dispose()
        End Try

        Dim _Qty As Double = 0
        Dim _Cost As Double = 0
        Dim _totcost As Double = 0
        Dim _Sales As Double = 0
        Dim _Profit As Double = 0
        ' With no rows every total stays 0, which the next block turns into "[Name Empty]" text.
        If dt.Rows.Count > 0 Then
            _Qty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            _Cost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            _totcost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            _Sales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            _Profit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))
        End If

        Me.Invoke(New MethodInvoker(Sub()
        ' A total of exactly zero is written as, for example, "[Qty Empty]" in place of the
        ' number; any other value goes in through IIf's object result as its default string form.
        Replace("Qty", IIf(_Qty <> CDbl("0"), _Qty, "[" & "Qty".ToString & " Empty]"))
        Replace("Cost", IIf(_Cost <> CDbl("0"), _Cost, "[" & "Cost".ToString & " Empty]"))
        Replace("TotCost", IIf(_totcost <> CDbl("0"), _totcost, "[" & "TotCost".ToString & " Empty]"))
        Replace("Sales", IIf(_Sales <> CDbl("0"), _Sales, "[" & "Sales".ToString & " Empty]"))
        Replace("Profit", IIf(_Profit <> CDbl("0"), _Profit, "[" & "Profit".ToString & " Empty]"))

        End Sub))
        ' Stays None unless email mode, so the caller sees OK only when a mail was actually sent.
        Dim Sent As DialogResult = DialogResult.None
        If Mode = NotifyMode.Email Then
            Sent = FinalEMAILSend(PublicMEM)
        End If
        ' Close runs on the UI thread only after the query and mail attempt finish.
        Me.Invoke(New MethodInvoker(Sub()
                                        Me.DialogResult = Sent
                                        Me.Close()
                                    End Sub))
    End Sub

    ''' <summary>
    ''' id, date1 and date2 go to the first query's first three parameters in that order; the dates
    ''' are also kept for Senditnow's own query.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal date1 As Date, ByVal date2 As Date, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2

        G_date1 = date1
        G_date2 = date2
        ' The data source is filled here, before the form is shown and Senditnow starts.
        SQLExpenses.Fill()
        publicmode = mode

        PublicMEM = MEM
    End Sub

    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Senditnow runs on a worker thread so the marquee keeps moving while the query and mail
        ' run; the template, the grid, the messages and Close are reached through Invoke. A failure
        ' comes back to the UI thread, which reports it and closes the form.
        Dim sendTask As Task = Task.Run(Sub()
                                            Try
                                                Senditnow(publicmode)
                                            Catch ex As Exception
                                                Me.BeginInvoke(New MethodInvoker(Sub()
                                                                                     DialogResult = System.Windows.Forms.DialogResult.No
                                                                                     ErrorMessage(ex)
                                                                                     Me.Close()
                                                                                 End Sub))
                                            End Try
                                        End Sub)
    End Sub

    ''' <summary>
    ''' Returns OK when the mail is sent and No when building or sending it throws. When the network
    ''' is down or the address is "0", it returns the default None, each after a message to the
    ''' user.
    ''' </summary>
    Private Function FinalEMAILSend(MEM As MemoryStream) As DialogResult
        ' The recipient comes from the grid's Alert_Email column and is read through Invoke so the
        ' grid is touched on the UI thread.
        Dim AlertEmail As Object = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))

        If Not My.Computer.Network.IsAvailable Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Function
        End If
        ' "0" marks a company without an alert address; the check comes before MailAddress is
        ' built from it.
        If AlertEmail.ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Function
        End If

        Try
            Dim fromAddress As New System.Net.Mail.MailAddress(_From, _EmailDisplayName)
            Dim toAddress As New System.Net.Mail.MailAddress(AlertEmail)

            Using newmsg As New System.Net.Mail.MailMessage(fromAddress, toAddress)



            ' With the copy setting on, a second fixed recipient is added alongside the company
            ' address.
            If _SendInvoiceCopyToMe Then
                newmsg.To.Add("report.copies@mailbox.example")

            End If
            newmsg.Subject = "Sale Return Category Wise Report: " & _CompayName

            ' The PDF in MEM is attached under today's date in dd MMM yy form plus ".pdf".
            Dim att As New Attachment(MEM, Date.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")

            newmsg.Attachments.Add(att)


            ' Copies the filled template into the message body; it runs through Invoke because it
            ' reads richcontrol.
            Dim exporter As RichEditMailMessageExporter = New RichEditMailMessageExporter(richcontrol, newmsg)
            Me.Invoke(New MethodInvoker(AddressOf exporter.Export))


            Using smt As New System.Net.Mail.SmtpClient(_EmailHost)

            smt.Port = 587
            ' The stored password is used unless it equals one fixed value, which is swapped for
            ' another fixed value.
            Dim Pass As String = IIf(_EmailPassword = "123%Hidden%123", "<SMTP_PASSWORD>", _EmailPassword)
            smt.Credentials = New System.Net.NetworkCredential(_From, Pass)

            ' SSL on port 587, with the sender address as the user name.
            smt.EnableSsl = True
            smt.Send(newmsg)
            End Using
            ' OK is set only after Send returns without throwing.
            FinalEMAILSend = System.Windows.Forms.DialogResult.OK
            End Using
        Catch ex As Exception
            ' Any failure while building, attaching, exporting or sending lands here and is
            ' reported on the UI thread.
            FinalEMAILSend = System.Windows.Forms.DialogResult.No
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try
    End Function

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load runs before Shown, so the control exists by the time the worker uses it.
        richcontrol = New RichEditControl()
        ' Left off as before; Senditnow reaches the controls only through Invoke.
        CheckForIllegalCrossThreadCalls = False
    End Sub
End Class
