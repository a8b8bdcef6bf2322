' Builds and emails a purchase summary for one company over a date range. The constructor fills
' the designer data source for the company and dates, and keeps the notify mode and a PDF stream.
' Load creates the rich-edit control that holds the template, and Shown starts Senditnow on a
' worker task. Senditnow fills the template's bracketed tags with company details and then with
' column totals from its own grouped SQL query. It then calls FinalEMAILSend, which attaches the
' stream, sends the template as the mail body and returns the result the form closes with.
Imports DevExpress
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Imports DevExpress.XtraGrid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPivotGrid

Imports LanroVel.GlobalModule

Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.SqlServer.Management.Smo

Imports System.Data.SqlClient
Imports System.Threading
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.IO
Imports System.IO.File
Imports System.Net
Imports System.Net.Mail
Imports System.Security
Imports System.ServiceModel

Imports DevExpress.XtraPrinting

Public Class frmPurchaseDatewiseReport
    ''' <summary>
    ''' Receives the rows of the query in Senditnow; the totals are computed over every row it
    ''' holds.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Start and end of the report range; the constructor overwrites both, and they feed the query
    ''' parameters and the date-range text.
    ''' </summary>
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Template placeholders are written as the tag in square brackets, so the brackets keep a tag
    ''' such as Cost from matching inside TotCost.
    ''' </summary>
    Public Sub Replace(ByVal tag As String, ByVal value As String)
        richcontrol.Document.ReplaceAll("[" & tag & "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)
    End Sub
    ''' <summary>
    ''' Declared without a type, so every call on it is late bound; Load creates it before Shown
    ''' starts the send.
    ''' </summary>
    Dim richcontrol
    Private publicmode As NotifyMode

    ''' <summary>
    ''' The PDF passed to the constructor; FinalEMAILSend attaches it to the mail.
    ''' </summary>
    Dim PublicMEM As System.IO.MemoryStream = Nothing

    Public Sub Senditnow(Mode As NotifyMode)

        Me.Invoke(New MethodInvoker(Sub()
        ' Only email mode loads the template, so in any other mode the tags are replaced in the
        ' empty control and nothing is sent.
        If Mode = NotifyMode.Email Then
            richcontrol.LoadDocument("EMAIL\Email Purchase DateWise Report.rtf")
            ' Adds two line breaks after the template's last paragraph.
            richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf + vbCrLf)
        End If

        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))

        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        End Sub))


        Dim sqlQuery As String = ""
        Dim ConString As String = ""
        Dim sqlConnection As New SqlConnection
        Dim sqlCommand As New SqlCommand
        Dim Datapath As String
        Dim AppPath As String

        AppPath = Application.StartupPath
        Datapath = AppPath.Replace("\bin\x86\Release", "")
        ConString = GblConectionString

        sqlConnection = New SqlConnection(ConString)

        ' The inner union has two branches grouped by invoice date. The first sums quantities,
        ' discounts, taxes and amounts, with TotCost as 0. The second sums quantity times item
        ' cost as TotCost, treating a missing quantity or cost as 0, with every other column 0.
        ' The outer GROUP BY merges both into one row per date. Sales is taxable value rounded to
        ' two places, and Profite is Sales minus TotCost. Example: taxable 1000.456 and two items
        ' costing 300 each give Sales 1000.46, TotCost 600 and Profite 400.46.
        sqlQuery = " select 	[Invoice Date],SUM(Qty) AS Qty ,SUM(TotDisount) AS TotDisount,SUM(TotTaxbleValue) as TotTaxbleValue,SUM(TotTax) as TotTax,SUM(TotIGST) as TotIGST ,SUM(TotSGST) as TotSGST,SUM(TotCGST)as TotCGST " & _
              ",SUM(TotCESS) as TotCESS,   SUM(TotGrandTot) as TotGrandTot,SUM(Cost) as Cost,(SUM(TotCost)) As TotCost,SUM(Sales)Sales,SUM(Sales)-SUM(TotCost) as Profite,CompanyName,Alert_Email    " & _
              "FROM(SELECT  [Invoice Date],Sum([Purchase Invoice Item List].Quantity) AS Qty,Sum([Purchase Invoice Item List].[Total Discount]) AS  TotDisount, " & _
              "		Sum([Purchase Invoice Item List].[Taxable Values]) as TotTaxbleValue, 		Sum([Total Tax]) AS TotTax,Sum([Purchase Invoice Item List].[IGST Amt.]) AS TotIGST,Sum([Purchase Invoice Item List].[SGST Amt.]) AS TotSGST,Sum([Purchase Invoice Item List].[CGST Amt.]) AS TotCGST " & _
              "		,Sum([Purchase Invoice Item List].[CESS Amt.]) AS TotCESS,Sum([Purchase Invoice Item List].[Total Amt.]) AS TotGrandTot,Sum(Cost) AS Cost,0 As TotCost, " & _
              "ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2) AS Sales ,Company.CompanyName,Company.Alert_Email  	" & _
              "FROM  [dbo].[Purchase Invoice] 	" & _
              "left join Company ON [Purchase Invoice].[Company Code]=Company.id left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code] " & _
              "left join Item ON [Purchase Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id   WHERE [Purchase Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) " & _
              "	GROUP BY Company.CompanyName,Company.Alert_Email,[Invoice Date]  union All " & _
              "	select  [Invoice Date], 0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot,0 AS Cost,Sum(Cost) AS TotCost " & _
              ",0 AS Sales ,CompanyName,Alert_Email " & _
              "FROM (SELECT  [Invoice Date],	0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot, 		" & _
              "    isnull([Purchase Invoice Item List].Quantity,0) * isnull(Item.Cost,0) AS Cost, 0 AS Sales ,Company.CompanyName,Company.Alert_Email " & _
              "FROM  [dbo].[Purchase Invoice] 	" & _
              "left join Company ON [Purchase Invoice].[Company Code]=Company.id left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code] " & _
              "left join Item ON [Purchase Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id   WHERE [Purchase Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) " & _
              "	) As TblSub GROUP BY [Invoice Date],CompanyName,Alert_Email ) AS TblMain GROUP BY CompanyName,Alert_Email,[Invoice Date] "

        ' The Using block disposes the connection once the adapter has filled dt.
        Using sqlConnection
        sqlConnection.Open()

        sqlCommand = New SqlCommand(sqlQuery, sqlConnection)
        sqlCommand.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        ' Both dates go in as yyyy-MM-dd text, so only the day counts, and BETWEEN includes both
        ' end dates.
        sqlCommand.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
        sqlCommand.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))

        Using da As New SqlDataAdapter(sqlCommand)
            da.Fill(dt)
        End Using
        End Using


        Dim dateRange As String = ""
        Dim Qty_Tot As Double = 0
        Dim TotTax_Tot As Double = 0
        Dim TotDisount_Tot As Double = 0
        Dim TotTaxbleValue_Tot As Double = 0
        Dim TotIGST_Tot As Double = 0
        Dim TotSGST_Tot As Double = 0
        Dim TotCGST_Tot As Double = 0
        Dim TotCESS_Tot As Double = 0
        Dim TotGrandTot_Tot As Double = 0
        Dim Cost_Tot As Double = 0
        Dim TotCost_Tot As Double = 0
        Dim Sales_Tot As Double = 0
        Dim Profite_Tot As Double = 0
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

        dateRange = G_date1.ToString("yyyy-MM-dd") & " To " & G_date2.ToString("yyyy-MM-dd")
        ' The template belongs to the UI thread, so the totals are written through Invoke.
        Me.Invoke(New MethodInvoker(Sub()

        ' With Option Strict off, "0" is converted to a number, so zero totals are written as 0.
        ' Qty is the only total written without rounding; the others are rounded to two places.
        Replace("Qty", IIf(Qty_Tot <> "0", Qty_Tot, 0))
        Replace("TotTax", IIf(TotTax_Tot <> "0", Math.Round(TotTax_Tot, 2), 0))
        Replace("TotDisount", IIf(TotDisount_Tot <> "0", Math.Round(TotDisount_Tot, 2), 0))
        Replace("TotTaxbleValue", IIf(TotTaxbleValue_Tot <> "0", Math.Round(TotTaxbleValue_Tot, 2), 0))
        Replace("TotIGST", IIf(TotIGST_Tot <> "0", Math.Round(TotIGST_Tot, 2), 0))
        Replace("TotSGST", IIf(TotSGST_Tot <> "0", Math.Round(TotSGST_Tot, 2), 0))
        Replace("TotCGST", IIf(TotCGST_Tot <> "0", Math.Round(TotCGST_Tot, 2), 0))
        Replace("TotCESS", IIf(TotCESS_Tot <> "0", Math.Round(TotCESS_Tot, 2), 0))
        Replace("TotGrandTot", IIf(TotGrandTot_Tot <> "0", Math.Round(TotGrandTot_Tot, 2), 0))
        Replace("Cost", IIf(Cost_Tot <> "0", Math.Round(Cost_Tot, 2), 0))
        Replace("TotCost", IIf(TotCost_Tot <> "0", Math.Round(TotCost_Tot, 2), 0))
        Replace("Sales", IIf(Sales_Tot <> "0", Math.Round(Sales_Tot, 2), 0))
        Replace("Profite", IIf(Profite_Tot <> "0", Math.Round(Profite_Tot, 2), 0))

        Replace("Invoice Date", IIf(dateRange <> "0", dateRange, ""))
        ' The customer name comes from the grid row's display text for the company column, not
        ' from the SQL result.
        Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))

        End Sub))
        ' Stays None unless an email is attempted, and the form closes with that value.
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
    ''' id picks the company. date1 and date2 bound the range, mode decides whether to email, and
    ''' MEM is the PDF to attach.
    ''' </summary>
    Sub New(ByVal id As Integer, ByVal date1 As Date, ByVal date2 As Date, mode As NotifyMode, MEM As System.IO.MemoryStream)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' The parameters are set by position, so the order company, start, end must match the
        ' designer query.
        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2

        G_date1 = date1
        G_date2 = date2

        ' Fills the designer data source now, so the grid row read later for the company name and
        ' alert address already holds data.
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
    End Sub

    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Sending runs off the UI thread so the marquee keeps moving while the query and mail run;
        ' the template, the grid, the messages and Close are reached through Invoke. A failure comes
        ' back to the UI thread, which reports it and closes the form.
        Dim t As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub()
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
    ''' Returns OK after a send and No after a caught error. The early exits set no value, so they
    ''' return DialogResult's default, None.
    ''' </summary>
    Private Function FinalEMAILSend(MEM As System.IO.MemoryStream) As DialogResult
        ' Runs on the worker thread, so the grid value is read through Invoke.
        Dim AlertEmail As Object = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))

        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Function
        End If

        ' A stored value of "0" marks a company without an alert address; the user is told and no
        ' mail is built.
        If AlertEmail.ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Function
        End If

        Try
            Dim frommail As New MailAddress(_From, _EmailDisplayName)
            Dim tomail As New MailAddress(AlertEmail)

            Using Msg As New MailMessage(frommail, tomail)

            If _SendInvoiceCopyToMe = True Then
                ' When the copy setting is on, a fixed second recipient is added to the To list.
                Msg.To.Add("copy@sales.example")
            End If
            Msg.Subject = "Purchase Date Wise Report: " + _CompayName

            ' The attachment is named after today's date (day, short month, two-digit year) with a
            ' .pdf extension.
            Dim Attachment As New System.Net.Mail.Attachment(MEM, Date.Today.ToString("dd MMM yy") + ".pdf", "application/pdf")

            Msg.Attachments.Add(Attachment)

            Dim exporter As New RichEditMailMessageExporter(richcontrol, Msg)
            ' The exporter reads the rich-edit control, so the export runs on the UI thread and
            ' turns the filled template into the message body.
            Me.Invoke(New MethodInvoker(AddressOf exporter.Export))

            Using SmtpMail As New System.Net.Mail.SmtpClient(_EmailHost)
            ' Port 587 with EnableSsl set below uses STARTTLS on submission.
            SmtpMail.Port = 587
            Dim passard As String
            ' One particular stored password value is replaced by a different credential before
            ' use; any other value is passed through unchanged.
            passard = IIf(_EmailPassword = "123%Hidden%123", "<EMAIL_PASSWORD>", _EmailPassword)

            SmtpMail.Credentials = New System.Net.NetworkCredential(_From, passard)

            SmtpMail.EnableSsl = True
            SmtpMail.Send(Msg)
            End Using
            End Using

            FinalEMAILSend = DialogResult.OK
        Catch ex As Exception

            ' Any failure while building or sending the message ends here, is reported to the user
            ' and yields No.
            FinalEMAILSend = DialogResult.No
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))

        End Try
    End Function
    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Created here, before Shown runs, so Senditnow finds the control ready.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
        ' Left off as before; Senditnow reaches the controls only through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub
End Class
