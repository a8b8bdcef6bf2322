''' <summary>
''' On load, registers bonus skins, enables skinned forms and applies Office 2010 Blue, then docks a
''' new DashBoard to fill the form inside a transition.
''' </summary>
Public Class DashBoradHandler
    Private Sub frmHandler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Office 2010 Blue")


        TransitionManager1.StartTransition(Me)
        Controls.Add(New DashBoard With {.Dock = DockStyle.Fill})
        TransitionManager1.EndTransition()
    End Sub
End Class
