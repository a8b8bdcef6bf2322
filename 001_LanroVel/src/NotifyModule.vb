Imports System.IO
Imports System.Net
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.Web

''' <summary>
''' The sending shared by frmsaleinvoicenotify, frmReceiptNotify, frmUserBalanceNotify and
''' frmExprensesNotify: each fills a one-row table, and its template (SMS\SMS name.rtf or
''' EMAIL\Email name.rtf, written in SMS_WorkShop / Email_WorkShop) gets every "[column]" replaced
''' by that row's value.
''' </summary>
Module NotifyModule

    Sub FillNotify(ByVal dt As DataTable, ByVal Query As String, ByVal id As Integer)
        Using Conn As New SqlConnection(GblConectionString)
            Dim Comm As New SqlCommand(Query, Conn)
            Comm.Parameters.AddWithValue("@id", id)
            Comm.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            Using sda As New SqlDataAdapter(Comm)
                sda.Fill(dt)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Sends on a background task so the form's marquee runs; the outcome comes back to the form's
    ''' own thread (OK when sent, No on a failure), which shows what went wrong and closes the form.
    ''' </summary>
    Sub SendAndClose(ByVal f As Form, ByVal dt As DataTable, ByVal Mode As NotifyMode, ByVal Name As String, ByVal MEM As MemoryStream)
        Task.Run(Sub()
                     Dim Result As String = Nothing
                     Dim Failure As Exception = Nothing
                     Try
                         Result = SendNotify(dt, Mode, Name, MEM)
                     Catch ex As Exception
                         Failure = ex
                     End Try
                     f.BeginInvoke(Sub()
                                       If Failure IsNot Nothing Then
                                           f.DialogResult = DialogResult.No
                                           ErrorMessage(Failure)
                                       ElseIf Result Is Nothing Then
                                           f.DialogResult = DialogResult.OK
                                       Else
                                           Msg(Result)
                                       End If
                                       f.Close()
                                   End Sub)
                 End Sub)
    End Sub

    ''' <summary>Sends the row's message; returns the text to show when nothing could be sent.</summary>
    Function SendNotify(ByVal dt As DataTable, ByVal Mode As NotifyMode, ByVal Name As String, ByVal MEM As MemoryStream) As String
        If Not My.Computer.Network.IsAvailable Then Return "Internet not connected, Try after connect internet"
        If dt.Rows.Count = 0 Then Return "Record not available"
        Dim row As DataRow = dt.Rows(0)

        Dim richcontrol As New DevExpress.XtraRichEdit.RichEditControl
        If Mode = NotifyMode.Email Then
            richcontrol.LoadDocument("EMAIL\Email " & Name & ".rtf")
        Else
            richcontrol.LoadDocument("SMS\SMS " & Name & ".rtf")
        End If
        For Each col As DataColumn In dt.Columns
            Dim value As Object = row(col)
            Dim text As String = If(TypeOf value Is Date, CDate(value).ToString("dd MMM yyyy"), value.ToString)
            richcontrol.Document.ReplaceAll("[" & col.ColumnName & "]", text, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)
        Next

        If Mode = NotifyMode.SMS Then
            If row("Mobile").ToString = "" Then Return "Mobile Number not available"
            ' One request per comma-separated number, as the POS balance alerts send them.
            For Each u As String In row("Mobile").ToString.Split(",")
                Dim UrlToSend As String = _SMSAPI.Replace("<MOBNO>", u.Replace("(", "").Replace(")", "").Replace("-", "")).Replace("<MSG>", HttpUtility.UrlEncode(richcontrol.Document.Text))
                Dim objWebRequest As HttpWebRequest = CType(WebRequest.Create(UrlToSend), HttpWebRequest)
                objWebRequest.Timeout = 20000
                objWebRequest.KeepAlive = False
                objWebRequest.GetResponse().Close()
            Next
            Return Nothing
        End If

        If row("Email ID").ToString = "" Then Return "Email address not available."
        Using _msg As New MailMessage(New MailAddress(_From, _EmailDisplayName), New MailAddress(row("Email ID").ToString, row("Business Name").ToString))
        If _SendInvoiceCopyToMe Then
            _msg.Bcc.Add(_From)
        End If
        _msg.Subject = Name & ": " & _CompayName
        If MEM IsNot Nothing Then
            ' The first column holds the document's number (a balance notice's: the contact's name), which names the PDF.
            _msg.Attachments.Add(New Attachment(MEM, row(0).ToString & ".pdf", System.Net.Mime.MediaTypeNames.Application.Pdf))
        End If
        Dim EmailExporter As New RichEditMailMessageExporter(richcontrol, _msg)
        EmailExporter.Export()

        Using emailClient As New SmtpClient(_EmailHost)
        emailClient.Port = 587
        emailClient.Credentials = New NetworkCredential(_From, _EmailPassword)
        emailClient.EnableSsl = True
        emailClient.Send(_msg)
        End Using
        End Using
        Return Nothing
    End Function

End Module
