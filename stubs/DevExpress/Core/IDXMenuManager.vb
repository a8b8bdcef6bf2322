' Stand-in for DevExpress (Core): DevExpress.Utils.Menu.IDXMenuManager, the marker interface
' that BarManager and RibbonControl implement and that editors hold as MenuManager.
Namespace DevExpress.Utils.Menu

    Public Interface IDXMenuManager
    End Interface

End Namespace
