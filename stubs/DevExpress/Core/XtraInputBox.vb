' Stand-in for DevExpress (Core): DevExpress.XtraEditors.XtraInputBox, a small WinForms dialog
' with a prompt, a text box and OK/Cancel. Returns the text on OK, Nothing on Cancel.
Namespace DevExpress.XtraEditors

    Public NotInheritable Class XtraInputBox
        Private Sub New()
        End Sub

        Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal defaultResponse As String) As String
            Using f As New XtraForm()
                f.Text = title
                f.FormBorderStyle = FormBorderStyle.FixedDialog
                f.StartPosition = FormStartPosition.CenterParent
                f.MinimizeBox = False
                f.MaximizeBox = False
                f.ShowInTaskbar = False
                f.ClientSize = New Size(360, 120)
                Dim lbl As New Label() With {.Text = prompt, .Location = New Point(12, 12), .Size = New Size(336, 20)}
                Dim txt As New TextBox() With {.Text = defaultResponse, .Location = New Point(12, 38), .Size = New Size(336, 22)}
                Dim ok As New Button() With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(192, 80), .Size = New Size(75, 26)}
                Dim cancel As New Button() With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(273, 80), .Size = New Size(75, 26)}
                f.Controls.AddRange(New Control() {lbl, txt, ok, cancel})
                f.AcceptButton = ok
                f.CancelButton = cancel
                If f.ShowDialog() = DialogResult.OK Then Return txt.Text
                Return Nothing
            End Using
        End Function
    End Class

End Namespace
