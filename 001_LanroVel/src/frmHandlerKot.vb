' On load, applies the DevExpress skin, then fills this form with a new FrmKotMain under an
' animated transition.
Imports System.Windows.Forms
Public Class frmHandlerKot
    Private Sub frmHandler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Office 2010 Blue")

        ' StartTransition captures the current look first, so the control must be added between
        ' StartTransition and EndTransition for the animation to show it.
        TransitionManager1.StartTransition(Me)
        Me.Controls.Add(New FrmKotMain() With {
            .Dock = DockStyle.Fill
        })
        TransitionManager1.EndTransition()
    End Sub
End Class
