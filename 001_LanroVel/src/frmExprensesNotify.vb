Imports System.IO

Public Class frmExprensesNotify

    ''' <summary>
    ''' Holds the single expense row together with its business contact details and company name. It
    ''' is filled in the constructor, shown in GridControl1 and passed to SendAndClose.
    ''' </summary>
    Private dt As New DataTable
    Private publicmode As NotifyMode
    Private PublicMEM As MemoryStream = Nothing

    Public Sub New(ByVal id As Integer, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        InitializeComponent()
        FillNotify(dt, "SELECT e.[Expense ID], e.[Date], e.[Amount], e.[Payment Method], e.[Type], e.[Notes], b.[Business " & _
            "Name], b.[Mobile], b.[Email ID], c.[CompanyName] FROM [tblExpenses] e LEFT JOIN [Business] b ON " & _
            "b.[id] = e.[Business/Customer] LEFT JOIN [Company] c ON c.[id] = e.[Company Code] WHERE e.[id] = @id", id)
        GridControl1.DataSource = dt
        publicmode = mode
        PublicMEM = MEM
    End Sub

    ''' <summary>
    ''' Sending waits for Shown, so the form is on screen before SendAndClose runs with the mode and
    ''' stream kept by the constructor.
    ''' </summary>
    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SendAndClose(Me, dt, publicmode, "Expenses", PublicMEM)
    End Sub
End Class
