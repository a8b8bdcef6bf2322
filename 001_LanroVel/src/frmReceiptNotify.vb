Imports System.IO

''' <summary>
''' Each instance handles one receipt: its data is read in the constructor and sent when the form is
''' shown.
''' </summary>
Public Class frmReceiptNotify

    Private dt As New DataTable
    Private publicmode As NotifyMode
    Private PublicMEM As MemoryStream = Nothing

    Public Sub New(ByVal id As Integer, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        InitializeComponent()
        ' The LEFT JOINs keep the receipt row when no business or company matches, and those
        ' columns then come back as DBNull.
        FillNotify(dt, "SELECT r.[Receipt Number], r.[Date], r.[Amount], r.[Payment Method], r.[Note], b.[Business Name], " & _
            "b.[Mobile], b.[Email ID], c.[CompanyName] FROM [Receipt] r LEFT JOIN [Business] b ON b.[id] = " & _
            "r.[Business Name] LEFT JOIN [Company] c ON c.[id] = r.[Company Code] WHERE r.[id] = @id", id)
        GridControl1.DataSource = dt
        publicmode = mode
        PublicMEM = MEM
    End Sub

    Private Sub frmReceiptNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SendAndClose(Me, dt, publicmode, "Receipt", PublicMEM)
    End Sub
End Class
