' Builds a date-wise sales-return summary for one company, fills a rich-text email template with
' its totals and sends it with a PDF attachment. The constructor stores the date range, mode and
' attachment stream and fills the SQLExpenses data source. Load creates the rich edit control, and
' Shown then runs Senditnow on a worker thread. Senditnow loads and fills the template, queries
' and totals the returns, calls FinalEMAILSend, and closes the form with the result. The worker
' reaches the template, grid and messages through Invoke.
Imports System.Data.SqlClient


Public Class frmSalesReturnDatewiseReport
    ''' <summary>
    ''' Rows returned by the report query, one per invoice date; Senditnow sums them into the grand
    ''' totals.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Both dates default to today and are replaced by the constructor's range before any query
    ''' runs.
    ''' </summary>
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    Public Sub Replace(tag As String, value As String)
        ' Searches for the tag with its brackets, so Replace("Cost", "12.5") turns "[Cost]" into
        ' "12.5" but leaves "[TotCost]" untouched because the brackets are part of the match.
        richcontrol.Document.ReplaceAll("[" & tag & "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)
    End Sub
    Public Sub Senditnow(ByVal Mode As NotifyMode)
        ' The template file is loaded only in Email mode; otherwise the replacements act on the
        ' empty document created in Load.
        Me.Invoke(New MethodInvoker(Sub()
        If Mode = NotifyMode.Email Then
            richcontrol.LoadDocument("EMAIL\Email Sales Return DateWise Report.rtf")
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)
        End If
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))

        Dim Con As SqlClient.SqlConnection
        Dim Cmd As SqlClient.SqlCommand
        Dim Str As String = "", _sql As String = ""
        Con = New SqlClient.SqlConnection
        Cmd = New SqlClient.SqlCommand
        Dim StartupPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")

        _sql = GblConectionString

        Con = New SqlConnection(_sql)

        ' The first branch groups return lines by invoice date and sums quantity, discount, taxes
        ' and totals, with Sales as the rounded sum of taxable values and TotCost as 0. The second
        ' branch sums quantity times item cost per date, treating nulls as 0, with every other
        ' measure 0. UNION ALL followed by the outer GROUP BY merges the two rows for each date.
        ' Profite is then Sales minus TotCost; for example, taxable 1000 with two items costing
        ' 300 each gives Sales 1000, TotCost 600 and Profite 400.
        Str = "  select " & vbTab & "[Invoice Date],SUM(Qty) AS Qty ,SUM(TotDisount) AS TotDisount,SUM(TotTaxbleValue) as TotTaxbleValue,SUM(TotTax) as TotTax,SUM(TotIGST) as TotIGST ," & _
                    "SUM(TotSGST) as TotSGST,SUM(TotCGST)as TotCGST ,SUM(TotCESS) as TotCESS,     SUM(TotGrandTot) as TotGrandTot,SUM(Cost) as Cost,(SUM(TotCost)) As TotCost,SUM(Sales)Sales," & _
                    "SUM(Sales)-SUM(TotCost) as Profite,CompanyName,Alert_Email      " & _
                    "FROM(" & _
                    "SELECT  [Invoice Date],Sum([Sale_Invoice_ReturnList].Quantity) AS Qty," & _
                    "Sum([Sale_Invoice_ReturnList].[Total Discount]) AS  TotDisount,   " & vbTab & vbTab & _
                    "Sum([Sale_Invoice_ReturnList].[Taxable Values]) as TotTaxbleValue,   " & vbTab & vbTab & _
                    "Sum([Total Tax]) AS TotTax,Sum([Sale_Invoice_ReturnList].[IGST Amt.]) AS TotIGST,Sum([Sale_Invoice_ReturnList].[SGST Amt.]) AS TotSGST,Sum([Sale_Invoice_ReturnList].[CGST Amt.]) AS TotCGST" & _
                    "   " & vbTab & vbTab & ",Sum([Sale_Invoice_ReturnList].[CESS Amt.]) AS TotCESS,Sum([Sale_Invoice_ReturnList].[Total Amt.]) AS TotGrandTot," & _
                    "Sum(Cost) AS Cost,0 As TotCost, ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2) AS Sales ,Company.CompanyName,Company.Alert_Email    " & vbTab & _
                    "FROM  [dbo].[Sale_Invoice_Return]   " & vbTab & _
                    "left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id" & _
                    " left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code]" & _
                    " left join Item ON [Sale_Invoice_ReturnList].Item=Item.id" & _
                    " left join [Item Group] ON Item.[Group]=[Item Group].id    " & _
                    "WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)    " & vbTab & _
                    "GROUP BY Company.CompanyName,Company.Alert_Email,[Invoice Date]     " & _
                    "union All   " & vbTab & _
                    "select  [Invoice Date], 0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot,0 AS Cost,Sum(Cost) AS TotCost ,0 AS Sales ,CompanyName,Alert_Email" & _
                    " FROM (SELECT  [Invoice Date]," & vbTab & "0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot,   " & vbTab & vbTab & "    isnull([Sale_Invoice_ReturnList].Quantity,0) * isnull(Item.Cost,0) AS Cost, 0 AS Sales ,Company.CompanyName,Company.Alert_Email" & _
                    " FROM  [dbo].[Sale_Invoice_Return]   " & vbTab & _
                    "left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id" & _
                    " left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code]" & _
                    " left join Item ON [Sale_Invoice_ReturnList].Item=Item.id" & _
                    " left join [Item Group] ON Item.[Group]=[Item Group].id    " & _
                    "WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)   " & vbTab & _
                    ") As TblSub GROUP BY [Invoice Date],CompanyName,Alert_Email ) AS TblMain GROUP BY CompanyName,Alert_Email,[Invoice Date] "

        Using Con
        Con.Open()
        Cmd = New SqlClient.SqlCommand(Str, Con)
        Cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        ' Dates are sent as yyyy-MM-dd text and compared with BETWEEN, which includes both ends.
        Cmd.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
        Cmd.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))
        Dim da As New SqlDataAdapter(Cmd)
        Using da
            da.Fill(dt)


        End Using
        End Using
        Dim Qty As String = ""
        Dim dateRange As String = ""
        Dim TotQty As Double = 0
        Dim TotTax As Double = 0
        Dim TotDisount As Double = 0
        Dim TotTaxbleValue As Double = 0
        Dim TotIGST As Double = 0
        Dim TotSGST As Double = 0
        Dim TotCGST As Double = 0
        Dim TotCESS As Double = 0
        Dim TotGrandTot As Double = 0
        Dim Cost As Double = 0
        Dim TotCost As Double = 0
        Dim Sales As Double = 0
        Dim Profite As Double = 0
        ' Summing every date row gives the grand totals for the whole range. The guard keeps the
        ' totals at 0 on an empty result, where Compute would return DBNull and fail to convert to
        ' Double.
        If dt.Rows.Count > 0 Then
            TotQty = dt.Compute("SUM(Qty)", "")
            TotTax = dt.Compute("SUM(TotTax)", "")
            TotDisount = dt.Compute("SUM(TotDisount)", "")
            TotTaxbleValue = dt.Compute("SUM(TotTaxbleValue)", "")
            TotIGST = dt.Compute("SUM(TotIGST)", "")
            TotSGST = dt.Compute("SUM(TotSGST)", "")
            TotCGST = dt.Compute("SUM(TotCGST)", "")
            TotCESS = dt.Compute("SUM(TotCESS)", "")
            TotGrandTot = dt.Compute("SUM(TotGrandTot)", "")
            Cost = dt.Compute("SUM(Cost)", "")
            TotCost = dt.Compute("SUM(TotCost)", "")
            Sales = dt.Compute("SUM(Sales)", "")
            Profite = dt.Compute("SUM(Profite)", "")
        End If
        ' Fills the "[Invoice Date]" tag with "start To end", both dates in yyyy-MM-dd form.
        dateRange = G_date1.ToString("yyyy-MM-dd") & " To " & G_date2.ToString("yyyy-MM-dd")
        Me.Invoke(New MethodInvoker(Sub()
        ' A nonzero total is rounded to two decimals before it replaces its tag, and a zero total
        ' is written as 0.
        Replace("Qty", IIf(Not TotQty = "0", TotQty, 0))
        Replace("TotTax", IIf(Not TotTax = "0", Math.Round(TotTax, 2), 0))
        Replace("TotDisount", IIf(Not TotDisount = "0", Math.Round(TotDisount, 2), 0))
        Replace("TotTaxbleValue", IIf(Not TotTaxbleValue = "0", Math.Round(TotTaxbleValue, 2), 0))
        Replace("TotIGST", IIf(Not TotIGST = "0", Math.Round(TotIGST, 2), 0))
        Replace("TotSGST", IIf(Not TotSGST = "0", Math.Round(TotSGST, 2), 0))
        Replace("TotCGST", IIf(Not TotCGST = "0", Math.Round(TotCGST, 2), 0))
        Replace("TotCESS", IIf(Not TotCESS = "0", Math.Round(TotCESS, 2), 0))
        Replace("TotGrandTot", IIf(Not TotGrandTot = "0", Math.Round(TotGrandTot, 2), 0))
        Replace("Cost", IIf(Not Cost = "0", Math.Round(Cost, 2), 0))
        Replace("TotCost", IIf(Not TotCost = "0", Math.Round(TotCost, 2), 0))
        Replace("Sales", IIf(Not Sales = "0", Math.Round(Sales, 2), 0))
        Replace("Profite", IIf(Not Profite = "0", Math.Round(Profite, 2), 0))



        Replace("Invoice Date", IIf(Not dateRange = "0", dateRange, ""))

        ' The customer name is the company name in the grid's current row, read while already on
        ' the UI thread.
        Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))

        End Sub))
        ' Sent stays None unless the mode is Email. FinalEMAILSend also returns None when it exits
        ' early without assigning a result.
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
    ''' The id and dates feed the SQLExpenses query parameters in order. The dates are kept again in
    ''' fields for the query in Senditnow, which filters on _CompanyCode.
    ''' </summary>
    Sub New(ByVal id As Integer, ByVal date1 As Date, ByVal date2 As Date, ByVal mode As NotifyMode, ByVal MEM As System.IO.MemoryStream)
        InitializeComponent()
        ' The provider prefix is added to the connection string from settings so the DevExpress
        ' data source knows it is talking to SQL Server.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = id

        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2
        G_date1 = date1
        G_date2 = date2
        ' Filling here, on the UI thread, loads the data source before Shown starts the background
        ' work that reads the grid.
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
    End Sub


    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Runs on a thread-pool thread so the marquee keeps moving while the query and mail run; the
        ' template, the grid, the messages and Close are reached through Invoke. An exception thrown
        ' outside FinalEMAILSend's Try comes back to the UI thread, which reports it and closes the
        ' form.
        Dim sendTask = Task.Run(Sub()
                                Try
                                    Senditnow(publicmode)
                                Catch ex As Exception
                                    ' BeginInvoke queues the error report without blocking the
                                    ' worker thread, which ends right after.
                                    Me.BeginInvoke(New MethodInvoker(Sub()
                                                                         Me.DialogResult = Windows.Forms.DialogResult.No
                                                                         ErrorMessage(ex)
                                                                         Me.Close()
                                                                     End Sub))
                                End Try
                            End Sub)
    End Sub
    ''' <summary>
    ''' Attachment stream supplied by the constructor and passed to FinalEMAILSend.
    ''' </summary>
    Dim PublicMEM As System.IO.MemoryStream = Nothing
    Private Function FinalEMAILSend(ByVal MEM As System.IO.MemoryStream) As DialogResult
        ' The recipient is read from the grid's current row on the UI thread and returned to this
        ' worker thread.
        Dim AlertEmail As Object = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))


        ' Both early exits show a message and leave the result at DialogResult.None.
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Function
        End If
        ' The text "0" in the row is taken to mean no business address is stored.
        If AlertEmail.ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Function
        End If
        Try

            Dim senderAddress As New System.Net.Mail.MailAddress(_From, _EmailDisplayName)
            Dim receiverAddress As New System.Net.Mail.MailAddress(AlertEmail)

            Using mailMessage As New System.Net.Mail.MailMessage(senderAddress, receiverAddress)
            ' When the option is set, a second fixed recipient is added next to the business
            ' address.
            If _SendInvoiceCopyToMe = True Then
                mailMessage.To.Add("reports@mailbox.example")
            End If

            mailMessage.Subject = "Sale Return Date Wise Report: " & _CompayName

            ' The caller's stream becomes a PDF attachment named after today's date in "dd MMM yy"
            ' form.
            Dim Att As New Net.Mail.Attachment(MEM, DateTime.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")
            mailMessage.Attachments.Add(Att)

            ' The exporter turns the filled rich-text document into the message body. Export runs
            ' through Invoke because richcontrol is a UI control.
            Dim emailExport As RichEditMailMessageExporter = New RichEditMailMessageExporter(richcontrol, mailMessage)
            Me.Invoke(New MethodInvoker(AddressOf emailExport.Export))
            Using smtpClient As New System.Net.Mail.SmtpClient(_EmailHost)
            ' Port 587 together with EnableSsl makes SmtpClient upgrade the connection with
            ' STARTTLS.
            smtpClient.Port = 587

            Dim Pwd As String
            Pwd = IIf(_EmailPassword = "123%Hidden%123", "<SMTP_PASSWORD>", _EmailPassword)
            smtpClient.Credentials = New System.Net.NetworkCredential(_From, Pwd)
            smtpClient.EnableSsl = True
            smtpClient.Send(mailMessage)
            End Using
            End Using
            ' OK is set only after Send returns. A bad address, a failed export or a send error
            ' leads to No and an error message instead.
            FinalEMAILSend = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            FinalEMAILSend = Windows.Forms.DialogResult.No
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try
    End Function
    ''' <summary>
    ''' Declared as Object, so calls on it are late-bound; Load assigns it before Shown uses it.
    ''' </summary>
    Dim richcontrol As Object
    Dim publicmode As NotifyMode
    ''' <summary>
    ''' Load runs before Shown, so the rich edit control exists before the worker thread starts.
    ''' </summary>
    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
        ' Left off as before; Senditnow reaches the controls only through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    
End Class
