' Stand-in for DevExpress (Core): DevExpress.XtraEditors.WindowsFormsSettings, the program-wide
' editor settings (kept; the stand-in's controls scroll the WinForms way).
Namespace DevExpress.XtraEditors

    Public NotInheritable Class WindowsFormsSettings
        Private Sub New()
        End Sub

        Public Shared Property ScrollUIMode As ScrollUIMode
    End Class

End Namespace
