' Stand-in for DevExpress (bars and ribbon): DevExpress.XtraBars bar items (BarItem, BarButtonItem,
' BarLargeButtonItem, BarCheckItem, BarEditItem, BarStaticItem, BarSubItem, BarHeaderItem, BarListItem,
' BarButtonGroup, RibbonGalleryBarItem), their links, ItemClickEventArgs and the bar enums.
' Each link of an item is shown as a WinForms ToolStripItem (in a ribbon group's tool strip or in a menu);
' the item keeps its shown ToolStripItems up to date when Caption, Glyph, Enabled, Visibility, Checked or
' EditValue change, and a click raises the item's ItemClick and then its manager's.
Imports System.Text.RegularExpressions
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    ''' <summary>
    ''' Each link of an item is turned into a tool strip item by CreateToolStripItem, which records
    ''' it in the item's list of shown items and drops it from that list when it is disposed. Every
    ''' property setter then calls UpdateLinks. UpdateLinks posts UpdateShownItem to the owning
    ''' strip's thread when that strip needs it, and otherwise runs it directly. Subclasses change
    ''' how a link looks or reacts by overriding CreateShownItem and UpdateShownItem, and they
    ''' override PerformClick to change what a click raises.
    ''' </summary>
    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Public Enum BarButtonStyle
        [Default] = 0
        Check = 1
        DropDown = 2
        CheckDropDown = 3
        None = 4
    End Enum

    Public Enum BarItemPaintStyle
        Standard = 0
        Caption = 1
        CaptionInMenu = 2
        CaptionGlyph = 3
    End Enum

    Public Enum CheckBoxVisibility
        None = 0
        BeforeText = 1
        AfterText = 2
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Private ReadOnly fItem As BarItem
        Private ReadOnly fLink As BarItemLink

        Public Sub New(item As BarItem, link As BarItemLink)
            fItem = item
            fLink = link
        End Sub

        Public ReadOnly Property Item As BarItem
            Get
                Return fItem
            End Get
        End Property

        Public ReadOnly Property Link As BarItemLink
            Get
                Return fLink
            End Get
        End Property
    End Class

    Public Class ListItemClickEventArgs
        Inherits EventArgs
    End Class

    ' The four appearances of an item (normal, hovered, pressed, disabled); Normal's font is used when shown.
    Public Class BarItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
    End Class

    Public Class BarItemImageOptions
        Private ReadOnly fOwner As BarItem
        Private fImage As Image
        Private fSvgImage As DevExpress.Utils.Svg.SvgImage

        Friend Sub New(owner As BarItem)
            fOwner = owner
        End Sub

        Public Property Image As Image
            Get
                Return fImage
            End Get
            Set(value As Image)
                fImage = value
                fOwner.UpdateLinks()
            End Set
        End Property

        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
            Get
                Return fSvgImage
            End Get
            Set(value As DevExpress.Utils.Svg.SvgImage)
                fSvgImage = value
                fOwner.UpdateLinks()
            End Set
        End Property

        Public Property AllowStubGlyph As DefaultBoolean = DefaultBoolean.Default
    End Class

    ' One appearance of an item in a container (a ribbon group, a popup menu, a sub item).
    Public Class BarItemLink
        Private ReadOnly fItem As BarItem
        Friend Owner As BarItemLinkCollection

        Friend Sub New(item As BarItem)
            fItem = item
        End Sub

        Public ReadOnly Property Item As BarItem
            Get
                Return fItem
            End Get
        End Property

        Public ReadOnly Property Caption As String
            Get
                Return fItem.Caption
            End Get
        End Property

        Friend Property BeginGroup As Boolean
    End Class

    ' The links of a container; a change tells the container's owner to show it again.
    Public Class BarItemLinkCollection
        Inherits CollectionBase

        Private ReadOnly fChanged As Action

        Friend Sub New(changed As Action)
            fChanged = changed
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As BarItemLink
            Get
                Return CType(List(index), BarItemLink)
            End Get
        End Property

        Public Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item) With {.BeginGroup = beginGroup, .Owner = Me}
            List.Add(link)
            Return link
        End Function

        Public Sub AddRange(items As BarItem())
            For Each i As BarItem In items
                If i IsNot Nothing Then Add(i)
            Next
        End Sub

        Public Sub Remove(link As BarItemLink)
            If List.Contains(link) Then List.Remove(link)
        End Sub

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            MyBase.OnInsertComplete(index, value)
            Changed()
        End Sub

        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            MyBase.OnRemoveComplete(index, value)
            Changed()
        End Sub

        Protected Overrides Sub OnClearComplete()
            MyBase.OnClearComplete()
            Changed()
        End Sub

        Private Sub Changed()
            If fChanged IsNot Nothing Then fChanged()
        End Sub
    End Class

    ' How a link was saved by the designer: the item and whether a separator comes before it.
    Public Class LinkPersistInfo
        Public Sub New()
        End Sub

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    ' LinksPersistInfo of a menu: adding saved links puts them into the menu's ItemLinks.
    Public Class LinksInfo
        Inherits CollectionBase

        Private ReadOnly fLinks As BarItemLinkCollection

        Friend Sub New(links As BarItemLinkCollection)
            fLinks = links
        End Sub

        Public Sub Add(info As LinkPersistInfo)
            List.Add(info)
            If info.Item IsNot Nothing Then fLinks.Add(info.Item, info.BeginGroup)
        End Sub

        Public Sub AddRange(infos As LinkPersistInfo())
            For Each i As LinkPersistInfo In infos
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarItem
        Inherits Component

        Private fCaption As String = ""
        Private fEnabled As Boolean = True
        Private fVisibility As BarItemVisibility = BarItemVisibility.Always
        Private fGlyph As Image
        Private fLargeGlyph As Image
        Private fManager As BarManager
        Private ReadOnly fImageOptions As BarItemImageOptions
        ' The tool strip items that show this item now.
        Private ReadOnly fShown As New List(Of ToolStripItem)

        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemPress As ItemClickEventHandler

        Public Sub New()
            fImageOptions = New BarItemImageOptions(Me)
        End Sub

        Public Sub New(manager As BarManager, caption As String)
            Me.New()
            fCaption = caption
            Me.Manager = manager
        End Sub

        Public Property Name As String = ""
        Public Property Width As Integer
        Public Property Id As Integer = -1
        Public Property Tag As Object
        ''' <summary>
        ''' The super tip is only stored and is never shown in this stub, unlike DevExpress, which
        ''' shows it as a tooltip when the pointer rests on the item.
        ''' </summary>
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        Public Property PaintStyle As BarItemPaintStyle = BarItemPaintStyle.Standard
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property LargeImageIndex As Integer = -1
        Public ReadOnly Property ItemAppearance As New BarItemAppearances()
        Public ReadOnly Property ItemInMenuAppearance As New BarItemAppearances()

        Public Property AllowStubGlyph As DefaultBoolean
            Get
                Return fImageOptions.AllowStubGlyph
            End Get
            Set(value As DefaultBoolean)
                fImageOptions.AllowStubGlyph = value
            End Set
        End Property

        Public ReadOnly Property ImageOptions As BarItemImageOptions
            Get
                Return fImageOptions
            End Get
        End Property

        Friend Property Manager As BarManager
            Get
                Return fManager
            End Get
            Set(value As BarManager)
                If value Is fManager Then Return
                If fManager IsNot Nothing Then fManager.Items.Remove(Me)
                fManager = value
                If value IsNot Nothing AndAlso Not value.Items.Contains(Me) Then value.Items.Add(Me)
            End Set
        End Property

        Friend Sub SetManagerQuiet(value As BarManager)
            fManager = value
        End Sub

        ' The badge an AdornerUIManager puts on this item, which its ribbon buttons draw.
        Private fBadge As DevExpress.Utils.VisualEffects.Badge

        Friend Property Badge As DevExpress.Utils.VisualEffects.Badge
            Get
                Return fBadge
            End Get
            Set(value As DevExpress.Utils.VisualEffects.Badge)
                fBadge = value
                UpdateLinks()
            End Set
        End Property

        Public Overridable Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = If(value, "")
                UpdateLinks()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return fEnabled
            End Get
            Set(value As Boolean)
                fEnabled = value
                UpdateLinks()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return fVisibility
            End Get
            Set(value As BarItemVisibility)
                fVisibility = value
                UpdateLinks()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return fGlyph
            End Get
            Set(value As Image)
                fGlyph = value
                UpdateLinks()
            End Set
        End Property

        Public Property LargeGlyph As Image
            Get
                Return fLargeGlyph
            End Get
            Set(value As Image)
                fLargeGlyph = value
                UpdateLinks()
            End Set
        End Property

        ' Raises ItemClick (the item's, then its manager's) as a click on the given link does.
        Friend Overridable Sub PerformClick(link As BarItemLink, fallbackManager As BarManager)
            If Not fEnabled Then Return
            Dim e As New ItemClickEventArgs(Me, If(link, New BarItemLink(Me)))
            RaiseEvent ItemPress(Me, e)
            RaiseEvent ItemClick(Me, e)
            Dim m As BarManager = If(fManager, fallbackManager)
            If m IsNot Nothing Then m.RaiseItemClick(e)
        End Sub

        ' Text to show: the caption without the HTML-like tags (<b>, <size=13>, <br> ...) the code puts in.
        Friend ReadOnly Property ShownCaption As String
            Get
                Dim s As String = If(fCaption, "")
                ' This stub strips the tags whatever AllowHtmlText says, so formatting such as
                ' bold or font size is lost. DevExpress draws that formatting when HTML text is
                ' allowed.
                If s.IndexOf("<"c) < 0 Then Return s
                s = Regex.Replace(s, "<br\s*/?>", vbLf, RegexOptions.IgnoreCase)
                Return Regex.Replace(s, "</?(b|i|u|s|size|color|backcolor|href|image|nbsp)\b[^>]*>", "", RegexOptions.IgnoreCase)
            End Get
        End Property

        Friend Function ShownImage(large As Boolean) As Image
            Dim img As Image = Nothing
            If large Then img = fLargeGlyph
            If img Is Nothing Then img = If(fGlyph, fImageOptions.Image)
            If img Is Nothing AndAlso Not large Then img = fLargeGlyph
            If img Is Nothing Then Return Nothing
            Dim side As Integer = If(large, 32, 16)
            If img.Width = side AndAlso img.Height = side Then Return img
            Return New Bitmap(img, New Size(side, side))
        End Function

        Friend ReadOnly Property IsLarge As Boolean
            Get
                Return fLargeGlyph IsNot Nothing OrElse RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
            End Get
        End Property

        ' Makes the tool strip item that shows a link of this item (inMenu: in a drop-down menu).
        Friend Function CreateToolStripItem(link As BarItemLink, inMenu As Boolean, fallbackManager As BarManager) As ToolStripItem
            Dim t As ToolStripItem = CreateShownItem(link, inMenu, fallbackManager)
            t.Tag = link
            SyncLock fShown
                fShown.Add(t)
            End SyncLock
            AddHandler t.Disposed, Sub()
                                       SyncLock fShown
                                           fShown.Remove(t)
                                       End SyncLock
                                   End Sub
            UpdateShownItem(t)
            Return t
        End Function

        Protected Friend Overridable Function CreateShownItem(link As BarItemLink, inMenu As Boolean, fallbackManager As BarManager) As ToolStripItem
            Dim t As ToolStripItem
            If inMenu Then
                t = New ToolStripMenuItem()
            Else
                Dim b As New BadgedButton(Me)
                If IsLarge Then
                    b.TextImageRelation = TextImageRelation.ImageAboveText
                    b.ImageAlign = ContentAlignment.TopCenter
                    b.AutoSize = True
                Else
                    b.TextImageRelation = TextImageRelation.ImageBeforeText
                End If
                b.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                t = b
            End If
            AddHandler t.Click, Sub() PerformClick(link, fallbackManager)
            Return t
        End Function

        ' Shows the item's current state on one of its tool strip items.
        Protected Friend Overridable Sub UpdateShownItem(t As ToolStripItem)
            t.Text = ShownCaption
            t.ImageScaling = ToolStripItemImageScaling.None
            t.Image = ShownImage(IsLarge AndAlso Not TypeOf t Is ToolStripMenuItem AndAlso Not (TypeOf t.Owner Is ToolStripDropDown))
            t.Enabled = fEnabled
            ' OnlyInCustomizing counts as visible here, so such an item shows at run time in this
            ' stub. DevExpress hides it outside customization mode.
            t.Visible = fVisibility <> BarItemVisibility.Never
            ' Only a font from Normal is applied; colors and the Hovered, Pressed and Disabled
            ' appearances have no effect in this stub, whereas DevExpress paints items with them.
            Dim f As AppearanceObject = If(TypeOf t Is ToolStripMenuItem, ItemInMenuAppearance.Normal, ItemAppearance.Normal)
            If f.Options.UseFont Then t.Font = f.Font
            t.Invalidate()
        End Sub

        ' Puts the current state on every shown tool strip item (on its own thread).
        Friend Sub UpdateLinks()
            Dim items As ToolStripItem()
            SyncLock fShown
                items = fShown.ToArray()
            End SyncLock
            For Each t As ToolStripItem In items
                Dim owner As ToolStrip = t.Owner
                If owner IsNot Nothing AndAlso owner.IsHandleCreated AndAlso owner.InvokeRequired Then
                    owner.BeginInvoke(New Action(Sub() UpdateShownItem(t)))
                Else
                    UpdateShownItem(t)
                End If
            Next
        End Sub

        ' Empties a drop-down menu before it is filled again.
        Friend Shared Sub ClearMenu(items As ToolStripItemCollection)
            Dim old As ToolStripItem() = items.Cast(Of ToolStripItem)().ToArray()
            items.Clear()
            For Each t As ToolStripItem In old
                t.Dispose()
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso fManager IsNot Nothing Then fManager.Items.Remove(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' A button that shows an item on a ribbon: its item's badge is drawn over it.
    Friend Class BadgedButton
        Inherits ToolStripButton

        Private ReadOnly fItem As BarItem

        Friend Sub New(item As BarItem)
            fItem = item
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If fItem.Badge IsNot Nothing Then fItem.Badge.Paint(e.Graphics, New Rectangle(Point.Empty, Size))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Private fDown As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(manager As BarManager, caption As String)
            MyBase.New(manager, caption)
        End Sub

        Public Property ButtonStyle As BarButtonStyle = BarButtonStyle.Default
        Public Property ActAsDropDown As Boolean
        ' The menu a drop-down button opens (a PopupMenu).
        Public Property DropDownControl As Object
        Public Property DropDownEnabled As Boolean = True

        ' Pressed state of a check-style button.
        Friend Property Down As Boolean
            Get
                Return fDown
            End Get
            Set(value As Boolean)
                fDown = value
                UpdateLinks()
            End Set
        End Property

        Protected Friend Overrides Function CreateShownItem(link As BarItemLink, inMenu As Boolean, fallbackManager As BarManager) As ToolStripItem
            Dim menu As PopupMenu = TryCast(DropDownControl, PopupMenu)
            If (ButtonStyle = BarButtonStyle.DropDown OrElse ButtonStyle = BarButtonStyle.CheckDropDown) AndAlso Not inMenu Then
                Dim d As ToolStripDropDownItem
                If ActAsDropDown Then
                    d = New ToolStripDropDownButton()
                Else
                    Dim sb As New ToolStripSplitButton()
                    AddHandler sb.ButtonClick, Sub() PerformClick(link, fallbackManager)
                    d = sb
                End If
                If IsLarge Then
                    d.TextImageRelation = TextImageRelation.ImageAboveText
                    d.ImageAlign = ContentAlignment.TopCenter
                End If
                ' The menu is built when it opens, so links added later show too.
                d.DropDown = New ToolStripDropDownMenu()
                d.DropDownItems.Add(New ToolStripMenuItem(""))
                AddHandler d.DropDownOpening, Sub()
                                                  ClearMenu(d.DropDownItems)
                                                  Dim m As PopupMenu = TryCast(DropDownControl, PopupMenu)
                                                  If m IsNot Nothing AndAlso DropDownEnabled Then m.FillMenu(d.DropDownItems, fallbackManager)
                                              End Sub
                Return d
            End If
            Dim t As ToolStripItem = MyBase.CreateShownItem(link, inMenu, fallbackManager)
            If ButtonStyle = BarButtonStyle.Check Then
                AddHandler t.Click, Sub() Down = Not Down
            End If
            Return t
        End Function

        Protected Friend Overrides Sub UpdateShownItem(t As ToolStripItem)
            MyBase.UpdateShownItem(t)
            If TypeOf t Is ToolStripButton Then CType(t, ToolStripButton).Checked = fDown
            If TypeOf t Is ToolStripMenuItem Then CType(t, ToolStripMenuItem).Checked = fDown
        End Sub
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem

        Public Property ActAsDropDownGlyphDisplayMode As Object
        Public Property AllowDrawArrow As DefaultBoolean = DefaultBoolean.Default
        Public Property DropDownArrowStyle As Object
    End Class

    Public Class BarCheckItem
        Inherits BarItem

        Private fChecked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(manager As BarManager, caption As String)
            MyBase.New(manager, caption)
        End Sub

        Public Sub New(manager As BarManager, caption As String, checked As Boolean)
            MyBase.New(manager, caption)
            fChecked = checked
        End Sub

        Public Property CheckBoxVisibility As CheckBoxVisibility = CheckBoxVisibility.None

        Public Property Checked As Boolean
            Get
                Return fChecked
            End Get
            Set(value As Boolean)
                If value = fChecked Then Return
                fChecked = value
                UpdateLinks()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        ' A click turns the check over and then raises ItemClick.
        Friend Overrides Sub PerformClick(link As BarItemLink, fallbackManager As BarManager)
            If Not Enabled Then Return
            Checked = Not Checked
            MyBase.PerformClick(link, fallbackManager)
        End Sub

        Protected Friend Overrides Function CreateShownItem(link As BarItemLink, inMenu As Boolean, fallbackManager As BarManager) As ToolStripItem
            If inMenu OrElse CheckBoxVisibility = CheckBoxVisibility.None Then
                Return MyBase.CreateShownItem(link, inMenu, fallbackManager)
            End If
            Dim box As New CheckBox With {.AutoSize = True, .AutoCheck = False}
            If CheckBoxVisibility = CheckBoxVisibility.AfterText Then box.CheckAlign = ContentAlignment.MiddleRight
            AddHandler box.Click, Sub() PerformClick(link, fallbackManager)
            Return New ToolStripControlHost(box)
        End Function

        Protected Friend Overrides Sub UpdateShownItem(t As ToolStripItem)
            MyBase.UpdateShownItem(t)
            If TypeOf t Is ToolStripControlHost Then
                Dim box As CheckBox = TryCast(CType(t, ToolStripControlHost).Control, CheckBox)
                If box IsNot Nothing Then
                    box.Text = ShownCaption
                    box.Checked = fChecked
                    box.Enabled = Enabled
                End If
            ElseIf TypeOf t Is ToolStripButton Then
                CType(t, ToolStripButton).Checked = fChecked
            ElseIf TypeOf t Is ToolStripMenuItem Then
                CType(t, ToolStripMenuItem).Checked = fChecked
            End If
        End Sub
    End Class

    ' An item that shows an editor made from its repository item (Edit) and holds the edited value.
    Public Class BarEditItem
        Inherits BarItem

        Private fEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Private fEditValue As Object
        Private ReadOnly fEditors As New List(Of DevExpress.XtraEditors.BaseEdit)

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(manager As BarManager, edit As DevExpress.XtraEditors.Repository.RepositoryItem)
            MyBase.New(manager, "")
            fEdit = edit
        End Sub

        Public Property EditWidth As Integer = -1

        Public ReadOnly Property AllowFocused As Boolean
            Get
                Return fEdit Is Nothing OrElse fEdit.AllowFocused
            End Get
        End Property

        Public ReadOnly Property GlyphAlignment As HorzAlignment
            Get
                Return HorzAlignment.Default
            End Get
        End Property

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return fEdit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                fEdit = value
                UpdateLinks()
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return fEditValue
            End Get
            Set(value As Object)
                If Object.Equals(value, fEditValue) Then Return
                fEditValue = value
                For Each ed As DevExpress.XtraEditors.BaseEdit In fEditors.ToArray()
                    If ed.IsHandleCreated AndAlso ed.InvokeRequired Then
                        ed.BeginInvoke(New Action(Sub() ed.SetEditValueQuietly(value)))
                    Else
                        ed.SetEditValueQuietly(value)
                    End If
                Next
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Friend Overrides Function CreateShownItem(link As BarItemLink, inMenu As Boolean, fallbackManager As BarManager) As ToolStripItem
            Dim panel As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False,
                .Margin = Padding.Empty, .Padding = Padding.Empty}
            Dim lbl As New Label With {.AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft, .Anchor = AnchorStyles.Left, .Margin = New Padding(2, 4, 2, 0)}
            panel.Controls.Add(lbl)
            If fEdit IsNot Nothing Then
                Dim ed As DevExpress.XtraEditors.BaseEdit = fEdit.CreateEditor()
                ed.SetEditValueQuietly(fEditValue)
                If EditWidth > 0 Then ed.Width = EditWidth
                ed.Margin = New Padding(2, 1, 2, 1)
                fEditors.Add(ed)
                ' The item's value follows the editor after the repository item's own handlers have run.
                Dim handler As EventHandler = Sub(sender As Object, e As EventArgs)
                                                  If sender IsNot ed Then Return
                                                  EditValue = ed.EditValue
                                              End Sub
                AddHandler fEdit.EditValueChanged, handler
                Dim item As DevExpress.XtraEditors.Repository.RepositoryItem = fEdit
                AddHandler ed.Disposed, Sub()
                                            fEditors.Remove(ed)
                                            RemoveHandler item.EditValueChanged, handler
                                        End Sub
                AddHandler ed.Click, Sub() PerformClick(link, fallbackManager)
                panel.Controls.Add(ed)
            Else
                ' Without an editor the item is clicked like a button.
                AddHandler lbl.Click, Sub() PerformClick(link, fallbackManager)
                AddHandler panel.Click, Sub() PerformClick(link, fallbackManager)
            End If
            Return New ToolStripControlHost(panel) With {.AutoSize = True}
        End Function

        Protected Friend Overrides Sub UpdateShownItem(t As ToolStripItem)
            t.Enabled = Enabled
            t.Visible = Visibility <> BarItemVisibility.Never
            Dim host As ToolStripControlHost = TryCast(t, ToolStripControlHost)
            If host Is Nothing OrElse host.Control.Controls.Count = 0 Then Return
            Dim lbl As Control = host.Control.Controls(0)
            lbl.Text = ShownCaption
            lbl.Visible = ShownCaption.Length > 0
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem


        Protected Friend Overrides Function CreateShownItem(link As BarItemLink, inMenu As Boolean, fallbackManager As BarManager) As ToolStripItem
            Dim l As New ToolStripLabel()
            AddHandler l.Click, Sub() PerformClick(link, fallbackManager)
            Return l
        End Function
    End Class

    Public Class BarHeaderItem
        Inherits BarStaticItem

        Protected Friend Overrides Sub UpdateShownItem(t As ToolStripItem)
            MyBase.UpdateShownItem(t)
            t.Font = New Font(t.Font, FontStyle.Bold)
        End Sub
    End Class

    ' An item that shows its own links in a drop-down menu.
    Public Class BarSubItem
        Inherits BarItem

        Private ReadOnly fItemLinks As BarItemLinkCollection

        Public Sub New()
            MyBase.New()
            fItemLinks = New BarItemLinkCollection(Nothing)
        End Sub

        Public Sub New(manager As BarManager, caption As String)
            MyBase.New(manager, caption)
            fItemLinks = New BarItemLinkCollection(Nothing)
        End Sub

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

        Public Sub AddItem(item As BarItem)
            fItemLinks.Add(item)
        End Sub

        Public Sub AddItems(ParamArray items As BarItem())
            fItemLinks.AddRange(items)
        End Sub

        Protected Friend Overrides Function CreateShownItem(link As BarItemLink, inMenu As Boolean, fallbackManager As BarManager) As ToolStripItem
            Dim d As ToolStripDropDownItem
            If inMenu Then
                d = New ToolStripMenuItem()
            Else
                d = New ToolStripDropDownButton()
                If IsLarge Then
                    d.TextImageRelation = TextImageRelation.ImageAboveText
                    d.ImageAlign = ContentAlignment.TopCenter
                End If
            End If
            d.DropDownItems.Add(New ToolStripMenuItem(""))
            AddHandler d.DropDownOpening, Sub()
                                              PerformPress(link, fallbackManager)
                                              ClearMenu(d.DropDownItems)
                                              PopupMenu.FillMenu(fItemLinks, d.DropDownItems, If(Manager, fallbackManager))
                                          End Sub
            Return d
        End Function

        ' Opening the sub menu raises ItemPress and ItemClick.
        Private Sub PerformPress(link As BarItemLink, fallbackManager As BarManager)
            MyBase.PerformClick(link, fallbackManager)
        End Sub

        Friend Overrides Sub PerformClick(link As BarItemLink, fallbackManager As BarManager)
        End Sub
    End Class

    ' An item whose picks raise ListItemClick; it shows as a plain item.
    Public Class BarListItem
        Inherits BarItem

        ''' <summary>
        ''' Nothing in this stub raises ListItemClick and the item has no list to pick from, unlike
        ''' DevExpress, where picking one of the item's strings raises this event.
        ''' </summary>
        Public Event ListItemClick As EventHandler(Of ListItemClickEventArgs)
    End Class

    ' A group of buttons shown side by side; its links show as the group's own items.
    Public Class BarButtonGroup
        Inherits BarSubItem
    End Class

    ''' <summary>
    ''' In this stub the item has no gallery and shows as a plain button, unlike DevExpress, where
    ''' it shows an in-ribbon gallery.
    ''' </summary>
    Public Class RibbonGalleryBarItem
        Inherits BarItem
    End Class

    ' The helper component that the designer drops on forms with bars; it does nothing at run time.
    Public Class FormAssistant
        Inherits Component
    End Class

End Namespace
