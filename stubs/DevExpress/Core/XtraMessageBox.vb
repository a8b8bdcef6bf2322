' Stand-in for DevExpress (Core): DevExpress.XtraEditors.XtraMessageBox, shown as a WinForms
' MessageBox; returns the button pressed. With AllowHtmlText the text's HTML tags are left out.
Namespace DevExpress.XtraEditors

    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        Public Shared Property AllowHtmlText As Boolean

        Private Shared Function PlainText(ByVal text As String) As String
            If Not AllowHtmlText OrElse text Is Nothing Then Return text
            ' DevExpress renders the supported HTML tags when AllowHtmlText is on; this stub drops
            ' every tag and keeps only <br>, as a line break.
            Return System.Text.RegularExpressions.Regex.Replace(text.Replace("<br>", vbCrLf), "<[^>]+>", "")
        End Function

        Public Shared Function Show(ByVal text As String) As DialogResult
            Return MessageBox.Show(PlainText(text))
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String) As DialogResult
            Return MessageBox.Show(PlainText(text), PlainText(caption))
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(PlainText(text), PlainText(caption), buttons)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(PlainText(text), PlainText(caption), buttons, icon)
        End Function
    End Class

End Namespace
