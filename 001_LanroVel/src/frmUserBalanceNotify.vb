Imports System.IO

''' <summary>
''' Each instance handles one business: its row is read in the constructor and sent on Shown.
''' </summary>
Public Class frmUserBalanceNotify

    Private dt As New DataTable
    Private publicmode As NotifyMode
    Private PublicMEM As MemoryStream = Nothing

    Public Sub New(ByVal id As Integer, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        InitializeComponent()
        ' From, To and Current Balance are read by the template but have no grid column. The first column names the mailed PDF.
        FillNotify(dt, "SELECT b.[Business Name], b.[User ID], b.[Mobile], b.[Email ID], b.[Address], c.[CompanyName], " & _
            "(SELECT MIN(l.[Date]) FROM [Business Balance Ledger] l WHERE l.[Identy] = b.[id]) AS [From], " & _
            "(SELECT MAX(l.[Date]) FROM [Business Balance Ledger] l WHERE l.[Identy] = b.[id]) AS [To], (SELECT TOP 1 " & _
            "l.[Closing Balance] FROM [Business Balance Ledger] l WHERE l.[Identy] = b.[id] AND l.[Company Code] = @CompanyCode " & _
            "ORDER BY l.[id] DESC) AS [Current Balance] " & _
            "FROM [Business] b LEFT JOIN [Company] c ON c.[id] = b.[Company Code] WHERE b.[id] = @id", id)
        GridControl1.DataSource = dt
        publicmode = mode
        PublicMEM = MEM
    End Sub

    Private Sub frmUserBalanceNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SendAndClose(Me, dt, publicmode, "Business Balance", PublicMEM)
    End Sub
End Class
