' Builds a date-wise sales summary for one company and period, and can email it with a PDF
' attached. The constructor stores the dates, the mode and the PDF stream, and fills SQLExpenses.
' When the form is shown, Senditnow runs on a worker task. It fills bracketed tags in an
' off-screen rich edit document with dates, company details and totals from a grouped SQL query.
' In email mode FinalEMAILSend then attaches the stream, exports the document into the message and
' sends it over SMTP. The result goes into DialogResult, and the form closes after success, after
' a handled failure and after an exception caught in the Shown handler.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Shiva
Imports System.IO
Imports System.Net.Mail
Imports System.Net
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports Bunifu
Imports BunifuAnimatorNS

Public Class frmSalesDatewiseReport

    ''' <summary>
    ''' Filled by Senditnow with one row per company and invoice date; Compute then sums every row,
    ''' with no filter, to get the report totals.
    ''' </summary>
    Dim dt As New DataTable

    ''' <summary>
    ''' Both dates start as today and are overwritten by the constructor; they serve as the SQL
    ''' range parameters and as the printed date-range text.
    ''' </summary>
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date

    ''' <summary>
    ''' Typed Object, so Document, LoadDocument and the other members are resolved at run time; the
    ''' control is created in Load, before Shown starts the worker.
    ''' </summary>
    Dim richcontrol As Object
    Dim publicmode As NotifyMode


    ''' <summary>
    ''' Wraps the tag in brackets, so Replace("Qty", "12") turns each whole-word "[Qty]" into "12";
    ''' callers run it inside Invoke because it touches richcontrol.
    ''' </summary>
    Sub Replace(tag As String, value As String)
        richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)
    End Sub

    ''' <summary>
    ''' Stream supplied by the caller; FinalEMAILSend sends it as the PDF attachment.
    ''' </summary>
    Dim PublicMEM As MemoryStream = Nothing
    Sub Senditnow(Mode As NotifyMode)

        ' Only email mode loads the template; in any other mode the tag replacements below run
        ' against whatever document the control already holds.
        Me.Invoke(New MethodInvoker(Sub()
        If Mode = NotifyMode.Email Then
            richcontrol.LoadDocument("EMAIL\Email Sales DateWise Report.rtf")
            ' Two line breaks are added after the template text before the tags are filled.
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)
        End If

        Replace("Today Date", DateTime.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", DateTime.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", DateTime.Now.AddDays(+1).ToString("dd MMM yyyy"))

        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))

        Dim sql As String = ""
        Dim con As SqlConnection
        Dim cmd As SqlCommand
        Dim dbFilePath As String
        Dim constring As String = ""

        con = New SqlConnection
        cmd = New SqlCommand

        dbFilePath = System.Windows.Forms.Application.StartupPath.Replace("\bin\x86\Release", "")
        constring = GblConectionString
        con = New SqlClient.SqlConnection(constring)


        ' Two branches joined by UNION ALL. The first sums the item-line amounts per invoice date
        ' and rounds taxable values as Sales, with TotCost 0. The second computes Quantity ×
        ' Item.Cost per line, with nulls as 0, and sums it as TotCost with every other amount 0.
        ' The outer GROUP BY merges the two rows for each date, so Profite = Sales − TotCost. For
        ' example, taxable 1000 and two lines costing 2 × 300 give Sales 1000, TotCost 600 and
        ' Profite 400.
        sql = " select	[Invoice Date],SUM(Qty) AS Qty ,SUM(TotDisount) AS TotDisount,SUM(TotTaxbleValue) as TotTaxbleValue,SUM(TotTax) as TotTax,SUM(TotIGST) as TotIGST ,SUM(TotSGST) as TotSGST,SUM(TotCGST)as TotCGST ,SUM(TotCESS) as TotCESS,   SUM(TotGrandTot) as TotGrandTot,SUM(Cost) as Cost,(SUM(TotCost)) As TotCost,SUM(Sales)Sales,SUM(Sales)-SUM(TotCost) as Profite,CompanyName,Alert_Email    FROM(SELECT  [Invoice Date],Sum([Sale Invoice Item List].Quantity) AS Qty,Sum([Sale Invoice Item List].[Total Discount]) AS  TotDisount, 		Sum([Sale Invoice Item List].[Taxable Values]) as TotTaxbleValue, 		Sum([Total Tax]) AS TotTax,Sum([Sale Invoice Item List].[IGST Amt.]) AS TotIGST,Sum([Sale Invoice Item List].[SGST Amt.]) AS TotSGST,Sum([Sale Invoice Item List].[CGST Amt.]) AS TotCGST 		,Sum([Sale Invoice Item List].[CESS Amt.]) AS TotCESS,Sum([Sale Invoice Item List].[Total Amt.]) AS TotGrandTot,Sum(Cost) AS Cost,0 As TotCost, ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2) AS Sales ,Company.CompanyName,Company.Alert_Email  	FROM  [dbo].[Sale Invoice] 	left join Company ON [Sale Invoice].[Company Code]=Company.id left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join Item ON [Sale Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id   WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) 	GROUP BY Company.CompanyName,Company.Alert_Email,[Invoice Date]  union All 	select  [Invoice Date], 0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot,0 AS Cost,Sum(Cost) AS TotCost ,0 AS Sales ,CompanyName,Alert_Email FROM (SELECT  [Invoice Date],	0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot, 		    isnull([Sale Invoice Item List].Quantity,0) * isnull(Item.Cost,0) AS Cost, 0 AS Sales ,Company.CompanyName,Company.Alert_Email FROM  [dbo].[Sale Invoice] 	left join Company ON [Sale Invoice].[Company Code]=Company.id left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join Item ON [Sale Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id   WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) 	) As TblSub GROUP BY [Invoice Date],CompanyName,Alert_Email ) AS TblMain GROUP BY CompanyName,Alert_Email,[Invoice Date] "

        Using con
        con.Open()
        cmd = New SqlCommand(sql, con)
        ' The company filter uses _CompanyCode, not the id passed to the constructor; the dates
        ' are sent as yyyy-MM-dd text, and BETWEEN includes both ends.
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        cmd.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))
        Using da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        End Using

        Dim dateRange As String = ""
        Dim Qty_Tot As Double = 0
        Dim TotDisount_Tot As Double = 0
        Dim TotTaxbleValue_Tot As Double = 0
        Dim TotTax_Tot As Double = 0
        Dim TotIGST_Tot As Double = 0
        Dim TotSGST_Tot As Double = 0
        Dim TotCGST_Tot As Double = 0
        Dim TotCESS_Tot As Double = 0
        Dim TotGrandTot_Tot As Double = 0
        Dim Cost_Tot As Double = 0
        Dim TotCost_Tot As Double = 0
        Dim Sales_Tot As Double = 0
        Dim Profite_Tot As Double = 0
        ' With no rows every total stays 0, so each tag is filled with 0.
        If dt.Rows.Count > 0 Then
            Qty_Tot = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            TotTax_Tot = Convert.ToDouble(dt.Compute("SUM(TotTax)", ""))
            TotDisount_Tot = Convert.ToDouble(dt.Compute("SUM(TotDisount)", ""))
            TotTaxbleValue_Tot = Convert.ToDouble(dt.Compute("SUM(TotTaxbleValue)", ""))
            TotIGST_Tot = Convert.ToDouble(dt.Compute("SUM(TotIGST)", ""))
            TotSGST_Tot = Convert.ToDouble(dt.Compute("SUM(TotSGST)", ""))
            TotCGST_Tot = Convert.ToDouble(dt.Compute("SUM(TotCGST)", ""))
            TotCESS_Tot = Convert.ToDouble(dt.Compute("SUM(TotCESS)", ""))
            TotGrandTot_Tot = Convert.ToDouble(dt.Compute("SUM(TotGrandTot)", ""))
            Cost_Tot = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            TotCost_Tot = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            Sales_Tot = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            Profite_Tot = Convert.ToDouble(dt.Compute("SUM(Profite)", ""))
        End If

        ' The text has the form "yyyy-MM-dd To yyyy-MM-dd".
        dateRange = G_date1.ToString("yyyy-MM-dd") & " To " & G_date2.ToString("yyyy-MM-dd")


        Me.Invoke(New MethodInvoker(Sub()
        ' IIf evaluates both branches and compares the Double with "0" after conversion; a
        ' non-zero total is printed and a zero prints as 0. Qty is not rounded, and the other
        ' amounts are rounded to two decimals.
        Replace("Qty", IIf(Qty_Tot <> "0", Qty_Tot, 0))
        Replace("TotTax", IIf(TotTax_Tot <> "0", Math.Round(TotTax_Tot, 2), 0))
        Replace("TotDisount", IIf(TotDisount_Tot <> "0", Math.Round(TotDisount_Tot, 2), 0))
        Replace("TotTaxbleValue", IIf(TotTaxbleValue_Tot <> "0", Math.Round(TotTaxbleValue_Tot, 2), 0))
        Replace("TotIGST", IIf(TotIGST_Tot <> "0", Math.Round(TotIGST_Tot, 2), 0))
        Replace("TotSGST", IIf(TotSGST_Tot <> "0", Math.Round(TotSGST_Tot, 2), 0))
        Replace("TotCGST", IIf(TotCGST_Tot <> "0", Math.Round(TotCGST_Tot, 2), 0))
        Replace("TotCESS", IIf(TotCESS_Tot <> "0", Math.Round(TotCESS_Tot, 2), 0))
        Replace("TotGrandTot", IIf(TotGrandTot_Tot <> "0", Math.Round(TotGrandTot_Tot, 2), 0))

        ' Each tag keeps its brackets, so replacing "[Cost]" leaves "[TotCost]" untouched; the
        ' order of these calls does not matter.
        Replace("Cost", IIf(Cost_Tot <> "0", Math.Round(Cost_Tot, 2), 0))
        Replace("TotCost", IIf(TotCost_Tot <> "0", Math.Round(TotCost_Tot, 2), 0))
        Replace("Sales", IIf(Sales_Tot <> "0", Math.Round(Sales_Tot, 2), 0))
        Replace("Profite", IIf(Profite_Tot <> "0", Math.Round(Profite_Tot, 2), 0))

        Replace("Invoice Date", IIf(dateRange <> "0", dateRange, ""))


        ' The grid is read here inside Invoke, on the UI thread, like the other tags.
        Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))

        End Sub))
        ' Stays None outside email mode, and that value becomes the form's result.
        Dim Sent As DialogResult = DialogResult.None
        If Mode = NotifyMode.Email Then
            ' Called on the worker thread; FinalEMAILSend marshals its own UI access through
            ' Invoke.
            Sent = FinalEMAILSend(PublicMEM)
        End If
        Me.Invoke(New MethodInvoker(Sub()
                                        Me.DialogResult = Sent
                                        Me.Close()
                                    End Sub))
    End Sub

    ''' <summary>
    ''' The SQLExpenses parameters are positional: 0 is id, 1 is date1 and 2 is date2. Fill runs
    ''' here, before the form is shown, so the grid has data when Senditnow reads it.
    ''' </summary>
    Sub New(id As Integer, date1 As Date, date2 As Date, mode As NotifyMode, MEM As MemoryStream)
        InitializeComponent()


        ' The provider prefix is added to the application's stored connection string.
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
    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Runs off the UI thread so the marquee keeps moving while the query and mail run; the
        ' template, the grid, the messages and Close are reached through Invoke. A failure comes
        ' back to the UI thread, which reports it and closes the form.
        Dim tasks As Task = Task.Run(Sub()
                                         Try
                                             Senditnow(publicmode)
                                         Catch ex As Exception
                                             Me.BeginInvoke(New MethodInvoker(Sub()
                                                                                  Me.DialogResult = DialogResult.No
                                                                                  ErrorMessage(ex)
                                                                                  Me.Close()
                                                                              End Sub))
                                         End Try
                                     End Sub)
    End Sub
    ''' <summary>
    ''' Returns OK after Send succeeds and No when anything inside the Try throws. The two early
    ''' exits return the enum's default value, DialogResult.None, after showing a message.
    ''' </summary>
    Private Function FinalEMAILSend(MEM As MemoryStream) As DialogResult
        ' The alert address is fetched through Invoke because the grid belongs to the UI thread.
        Dim AlertEmail As Object = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Function
        End If

        ' An address of "0" is treated as no address on record.
        If AlertEmail.ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Function
        End If


        Try
            Dim EmailaddressFrom As New MailAddress(_From, _EmailDisplayName)

            ' A malformed address throws here, inside the Try, so the result becomes No and the
            ' error is reported.
            Dim emailaddressTo As New MailAddress(AlertEmail)

            Using mailmessage As New MailMessage(EmailaddressFrom, emailaddressTo)

            ' When the setting is on, a fixed copy address is added as a second recipient.
            If _SendInvoiceCopyToMe Then
                mailmessage.To.Add("copies@mailhost.example")
            End If

            mailmessage.Subject = "Sales Date Wise Report: " & _CompayName

            Dim attach As System.Net.Mail.Attachment

            ' The attachment name is today's date in "dd MMM yy" form with a .pdf extension.
            attach = New System.Net.Mail.Attachment(MEM, DateTime.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")

            mailmessage.Attachments.Add(attach)


            Dim exporter As New RichEditMailMessageExporter(richcontrol, mailmessage)
            ' The body is exported after the attachment is added, and through Invoke, because the
            ' exporter reads richcontrol.
            Me.Invoke(New MethodInvoker(AddressOf exporter.Export))


            Using smtp As New System.Net.Mail.SmtpClient(_EmailHost)
            ' Port 587 with EnableSsl upgrades the connection with STARTTLS before the credentials
            ' are sent.
            smtp.Port = 587

            Dim LoginPassword As String = IIf(_EmailPassword = "123%Hidden%123", "<EMAIL_PASSWORD>", _EmailPassword)


            smtp.Credentials = New Net.NetworkCredential(_From, LoginPassword)

            smtp.EnableSsl = True
            smtp.Send(mailmessage)
            End Using
            End Using


            FinalEMAILSend = DialogResult.OK
        Catch ex As Exception
            FinalEMAILSend = DialogResult.No
            ' Any failure to build or send the message, including a rejected login, is shown to
            ' the user here.
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try
    End Function

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The control is never added to the form; it serves only as an in-memory document for the
        ' template.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl()
        ' Left off as before; Senditnow reaches the controls only through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub
End Class
