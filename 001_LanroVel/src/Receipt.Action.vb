Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon

Partial Class Receipt

    ' The receipt list's "Look & Feel" group: the themes that Startup offers (Startup.Constructors.vb), one item each.
    Private Class Action
        ''' <summary>
        ''' Each skin name gets a button in a new group. The item goes into Startup.RibbonControl1's
        ''' Items before the group links it.
        ''' </summary>
        Public Shared Sub PopulateCustomizationGroup(page As RibbonPage, caption As String)
            Dim group As New RibbonPageGroup(caption)
            For Each skin As String In {"Office 2013 Light", "Office 2010 Blue", "Office 2016 Colorful", "DevExpress Style"}
                Dim item As New BarButtonItem() With {.Caption = skin}
                ' A VB For Each variable is new on each pass, so every handler keeps its own skin
                ' name.
                AddHandler item.ItemClick, Sub() DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(skin)
                Startup.RibbonControl1.Items.Add(item)
                group.ItemLinks.Add(item)
            Next
            page.Groups.Add(group)
        End Sub
    End Class
End Class
