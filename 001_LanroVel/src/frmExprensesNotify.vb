Imports System.IO

Public Class frmExprensesNotify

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

    Private Async Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Sent on a background task so the marquee runs; messages are shown back on this thread.
            Dim Result As String = Await Task.Run(Function() SendNotify(dt, publicmode, "Expenses", PublicMEM))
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
