' Stand-in for DevExpress (Core): DevExpress.Skins.SkinManager and DevExpress.UserSkins.BonusSkins.
' No skins are painted here: the calls change nothing.
Namespace DevExpress.Skins

    Public NotInheritable Class SkinManager
        Private Sub New()
        End Sub

        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public NotInheritable Class BonusSkins
        Private Sub New()
        End Sub

        Public Shared Sub Register()
        End Sub
    End Class

End Namespace
