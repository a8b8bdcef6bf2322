''' <summary>
''' Shows the product name, version, build, the current time and ErrorReport in the memo. The first
''' button saves that text to a chosen .txt file and closes; if no file name comes back, the form
''' stays open.
''' </summary>
Public Class Report

    Private Sub Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MemoEdit1.Text = _ProductName & " " & _verson & " build " & _Build & Environment.NewLine & Now.ToString & Environment.NewLine & ErrorReport
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim FileName As String = SaveFile(".txt", "Error Report " & Now.ToString("dd MMM yyyy HH mm"))
        If FileName <> "" Then
            IO.File.WriteAllText(FileName, MemoEdit1.Text)
            Me.Close()
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
