Imports WebSocket4Net

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ' frmMain holds the Recharge Grid message handler. On LOGIN_SUCCESS it saves its boxes, so its
    ' Load fills them from the registry first.
    Private RgOfflineForm As frmMain

    Private Sub RgOffline_MessageReceived(sender As Object, msg As MessageReceivedEventArgs)
        If RgOfflineForm Is Nothing Then
            RgOfflineForm = New frmMain
            RgOfflineForm.frmMain_Load(Nothing, Nothing)
        End If
        RgOfflineForm.RgOffline_MessageReceived(sender, msg)
    End Sub

    Private Sub PlayMusic()
        My.Computer.Audio.Play("Agore\message_alert.wav", AudioPlayMode.Background)
    End Sub

    Private Sub axs()
    End Sub
End Class
