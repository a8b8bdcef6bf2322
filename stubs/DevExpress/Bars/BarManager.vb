' Stand-in for DevExpress (bars and ribbon): DevExpress.XtraBars BarManager (the items of a form and
' their ids), BarDockControl, StandaloneBarDockControl, PopupMenu (a WinForms context menu built from its
' links, opened at the point given) and PopupControlContainer (a panel shown as a drop-down).
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    ' The items a manager owns.
    Public Class BarItems
        Inherits CollectionBase
        Implements IEnumerable(Of BarItem)

        Private ReadOnly fManager As BarManager

        Friend Sub New(manager As BarManager)
            fManager = manager
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As BarItem
            Get
                Return CType(List(index), BarItem)
            End Get
        End Property

        Public Function Add(item As BarItem) As Integer
            If List.Contains(item) Then Return List.IndexOf(item)
            Return List.Add(item)
        End Function

        Public Sub AddRange(items As BarItem())
            For Each i As BarItem In items
                If i IsNot Nothing Then Add(i)
            Next
        End Sub

        Public Sub Remove(item As BarItem)
            If List.Contains(item) Then List.Remove(item)
        End Sub

        Public Function Contains(item As BarItem) As Boolean
            Return List.Contains(item)
        End Function

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            MyBase.OnInsertComplete(index, value)
            Dim item As BarItem = CType(value, BarItem)
            item.SetManagerQuiet(fManager)
            If item.Id >= fManager.MaxItemId Then fManager.MaxItemId = item.Id + 1
        End Sub

        Private Function GetTypedEnumerator() As IEnumerator(Of BarItem) Implements IEnumerable(Of BarItem).GetEnumerator
            Return InnerList.Cast(Of BarItem)().GetEnumerator()
        End Function
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize, DevExpress.Utils.Menu.IDXMenuManager

        Private ReadOnly fItems As BarItems
        Private ReadOnly fDockControls As New List(Of BarDockControl)
        Private ReadOnly fRepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            fItems = New BarItems(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property DockManager As DevExpress.XtraBars.Docking.DockManager

        Public ReadOnly Property Items As BarItems
            Get
                Return fItems
            End Get
        End Property

        Public ReadOnly Property DockControls As List(Of BarDockControl)
            Get
                Return fDockControls
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
            Get
                Return fRepositoryItems
            End Get
        End Property

        ' A new unique item id: the next free one, after which MaxItemId moves on.
        Public Function GetNewItemId() As Integer
            Dim id As Integer = MaxItemId
            MaxItemId = id + 1
            Return id
        End Function

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, while the DevExpress manager holds back
        ''' updates between them and applies them at EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' The place at a form's edge where a manager's bars dock. The code's forms have no bars, so it stays empty.
    Public Class BarDockControl
        Inherits Control

        Public Property Manager As BarManager

        Public Sub New()
            TabStop = False
        End Sub
    End Class

    Public Class StandaloneBarDockControl
        Inherits BarDockControl
    End Class

    ' A context menu of bar items.
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly fItemLinks As BarItemLinkCollection
        Private fMenu As ContextMenuStrip

        Public Sub New()
            fItemLinks = New BarItemLinkCollection(Nothing)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub New(manager As BarManager)
            Me.New()
            Me.Manager = manager
        End Sub

        Public Property Manager As BarManager
        Public Property Name As String = ""
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return fItemLinks
            End Get
        End Property

        Public ReadOnly Property LinksPersistInfo As LinksInfo
            Get
                Return New LinksInfo(fItemLinks)
            End Get
        End Property

        Public Function AddItem(item As BarItem) As BarItemLink
            Return fItemLinks.Add(item)
        End Function

        Public Sub AddItems(ParamArray items As BarItem())
            fItemLinks.AddRange(items)
        End Sub

        ' Opens the menu at a point on the screen.
        Public Overridable Sub ShowPopup(p As Point)
            HidePopup()
            fMenu = New ContextMenuStrip()
            FillMenu(fMenu.Items, Nothing)
            fMenu.Show(p)
        End Sub

        Public Sub HidePopup()
            If fMenu IsNot Nothing Then
                fMenu.Close()
                fMenu.Dispose()
                fMenu = Nothing
            End If
        End Sub

        ' Puts this menu's links into a WinForms menu.
        Friend Sub FillMenu(target As ToolStripItemCollection, fallbackManager As BarManager)
            FillMenu(fItemLinks, target, If(Manager, fallbackManager))
        End Sub

        Friend Shared Sub FillMenu(links As BarItemLinkCollection, target As ToolStripItemCollection, manager As BarManager)
            For Each link As BarItemLink In links
                If link.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(link.Item.CreateToolStripItem(link, True, manager))
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then HidePopup()
            MyBase.Dispose(disposing)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A panel of controls shown as a drop-down; it is hidden until shown.
    Public Class PopupControlContainer
        Inherits Panel
        Implements ISupportInitialize

        Private fHost As ToolStripDropDown

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Manager As BarManager
        ''' <summary>
        ''' Stored but never drawn in this stub, unlike DevExpress, where the container paints the
        ''' border this style names.
        ''' </summary>
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        ' Shows the panel in a drop-down at a point on the screen.
        Public Sub ShowPopup(p As Point)
            HidePopup()
            If Parent IsNot Nothing Then Parent.Controls.Remove(Me)
            ' The drop-down shows the panel from its top left corner, not where the form had it.
            Location = Point.Empty
            Visible = True
            fHost = New ToolStripDropDown With {.Padding = Padding.Empty}
            fHost.Items.Add(New ToolStripControlHost(Me) With {.AutoSize = False, .Size = Size, .Margin = Padding.Empty, .Padding = Padding.Empty})
            fHost.Show(p)
        End Sub

        Public Sub HidePopup()
            If fHost IsNot Nothing Then
                fHost.Close()
                fHost = Nothing
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
