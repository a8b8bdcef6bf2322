Imports System.IO

Public Class frmsaleinvoicenotify

    Private dt As New DataTable
    Private publicmode As NotifyMode
    Private PublicMEM As MemoryStream = Nothing

    Public Sub New(ByVal id As Integer, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        InitializeComponent()
        FillNotify(dt, "SELECT s.[Invoice ID], s.[Invoice Date], s.[Due Date], b.[Business Name], b.[Mobile], b.[Email ID], " & _
            "s.[Billing Address], s.[Total Taxable], s.[Total Tax], s.[Grand Total], c.[CompanyName] FROM [Sale " & _
            "Invoice] s LEFT JOIN [Business] b ON CONVERT(varchar(50), b.[id]) = s.[Business Name] LEFT JOIN [Company] c " & _
            "ON c.[id] = s.[Company Code] WHERE s.[id] = @id", id)
        GridControl1.DataSource = dt
        publicmode = mode
        PublicMEM = MEM
    End Sub

    Private Async Sub frmsaleinvoicenotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Sent on a background task so the marquee runs; messages are shown back on this thread.
            Dim Result As String = Await Task.Run(Function() SendNotify(dt, publicmode, "Sale Invoice", PublicMEM))
            If Result Is Nothing Then
                DialogResult = DialogResult.OK
            Else
                Msg(Result)
            End If
        Catch ex As Exception
            Me.DialogResult = DialogResult.No
            ErrorMessage(ex)
        End Try
        Me.Close()
    End Sub
End Class
