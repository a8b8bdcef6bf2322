Imports System.Net.Mail

''' <summary>
''' Turns the text of a rich edit control into the body of a mail message.
''' </summary>
Public Class RichEditMailMessageExporter
    Private ReadOnly control As DevExpress.XtraRichEdit.RichEditControl
    Private ReadOnly message As MailMessage

    Public Sub New(ByVal control As DevExpress.XtraRichEdit.RichEditControl, ByVal message As MailMessage)
        Me.control = control
        Me.message = message
    End Sub

    Public Sub Export()
        message.Body = control.Document.Text
        message.IsBodyHtml = False
    End Sub
End Class
