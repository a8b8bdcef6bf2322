' Starts axs in the background on load, applies a DevExpress skin, and logs any failure to
' Setting\log.txt.
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.LookAndFeel

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub Startup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Not awaited: axs runs alongside the skin setup, and its exceptions never reach this
            ' Catch.
            Dim blscript = Task.Run(Sub() axs())

            BonusSkins.Register()

            SkinManager.EnableFormSkins()

            UserLookAndFeel.Default.SetSkinStyle("Office 2010 Blue")
        Catch ex As Exception
            ' Appends the message and the stack trace from its last "c" onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
