''' <summary>
''' Closes this form when Ctrl+X is pressed, and appends any exception raised while closing to a log
''' file under the startup folder.
''' </summary>
Public Class frmAdd_Expanses
    Private Sub frmAdd_Expanses_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Both Ctrl and X are required, so X alone leaves the form open.
            If e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "AddExpanses MyBase.KeyDown " & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
