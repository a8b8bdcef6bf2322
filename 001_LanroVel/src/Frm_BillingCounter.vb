Imports System.IO
Public Class Frm_BillingCounter
    ' The counter name lives in the first line of BillingCounter.txt, which the POS screens and
    ' Sign_in read.
    Dim FILE_NAME As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"

    Public Sub New(ByVal Mode As String)
        ' This call is required by the designer.
        InitializeComponent()
        If Mode = "Edit" AndAlso File.Exists(FILE_NAME) Then
            Using reader As New StreamReader(FILE_NAME)
                TextEdit1.Text = reader.ReadLine()
            End Using
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If DxValidationProvider1.Validate() Then
            Try
                File.WriteAllText(FILE_NAME, TextEdit1.Text)
                GblCounterName = TextEdit1.Text
                Me.Close()
            Catch ex As Exception
                ErrorMessage(ex)
            End Try
        End If
    End Sub
End Class
