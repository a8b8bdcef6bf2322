Imports System.IO

Public Class frmsaleinvoicenotify

    Private dt As New DataTable
    Private publicmode As NotifyMode
    Private PublicMEM As MemoryStream = Nothing

    ''' <summary>
    ''' The business join compares the id, converted to varchar(50) text, with s.[Business Name].
    ''' When no id matches, the invoice row still comes back, with DBNull business columns.
    ''' </summary>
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

    ''' <summary>
    ''' The send waits for Shown, so it runs once, after the form and its bound grid are on screen.
    ''' </summary>
    Private Sub frmsaleinvoicenotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SendAndClose(Me, dt, publicmode, "Sale Invoice", PublicMEM)
    End Sub
End Class
