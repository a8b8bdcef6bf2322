Imports System.IO

Public Class frmReceiptNotify

    Private dt As New DataTable
    Private publicmode As NotifyMode
    Private PublicMEM As MemoryStream = Nothing

    Public Sub New(ByVal id As Integer, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        InitializeComponent()
        FillNotify(dt, "SELECT r.[Receipt Number], r.[Date], r.[Amount], r.[Payment Method], r.[Note], b.[Business Name], " & _
            "b.[Mobile], b.[Email ID], c.[CompanyName] FROM [Receipt] r LEFT JOIN [Business] b ON b.[id] = " & _
            "r.[Business Name] LEFT JOIN [Company] c ON c.[id] = r.[Company Code] WHERE r.[id] = @id", id)
        GridControl1.DataSource = dt
        publicmode = mode
        PublicMEM = MEM
    End Sub

    Private Async Sub frmReceiptNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Sent on a background task so the marquee runs; messages are shown back on this thread.
            Dim Result As String = Await Task.Run(Function() SendNotify(dt, publicmode, "Receipt", PublicMEM))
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
