' Stand-in for DevExpress (navigation bar): DevExpress.XtraNavBar.NavBarControl with NavBarGroup, NavBarItem,
' NavBarItemLink and NavBarLinkEventArgs. Each group is a header; the active group lists its links, and a click
' on a link raises LinkClicked with it.
Namespace DevExpress.XtraNavBar

    Public Enum NavBarViewKind
        [Default]
        ExplorerBar
        NavigationPane
        SideBar
    End Enum

    Public Class NavBarItem
        Inherits Component

        Public Property Name As String
        Public Property Caption As String
        Public Property SmallImage As Image
        ''' <summary>
        ''' This stub ignores AllowHtmlString and puts captions into a LinkLabel as plain text, so
        ''' any tags show literally, unlike DevExpress, which renders HTML-formatted captions when
        ''' it is enabled.
        ''' </summary>
        Public Property AllowHtmlString As DevExpress.Utils.DefaultBoolean
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class NavBarItemLink
        Public Sub New()
        End Sub

        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Public Property Item As NavBarItem
        Friend Group As NavBarGroup

        Public ReadOnly Property Caption As String
            Get
                Return If(Item Is Nothing, Nothing, Item.Caption)
            End Get
        End Property
    End Class

    Public Class NavBarItemLinkCollection
        Inherits List(Of NavBarItemLink)

        Private ReadOnly _group As NavBarGroup

        Friend Sub New(group As NavBarGroup)
            _group = group
        End Sub

        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim link As New NavBarItemLink(item)
            Add(link)
            Return link
        End Function

        Public Overloads Sub Add(link As NavBarItemLink)
            link.Group = _group
            MyBase.Add(link)
            _group.Owner?.Rebuild()
        End Sub

        Public Overloads Sub AddRange(links As NavBarItemLink())
            For Each l In links
                Add(l)
            Next
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits Component

        Friend Owner As NavBarControl
        Private _expanded As Boolean

        Public Sub New()
            ItemLinks = New NavBarItemLinkCollection(Me)
        End Sub

        Public Property Name As String
        Public Property Caption As String
        Public Property LargeImage As Image
        Public ReadOnly Property ItemLinks As NavBarItemLinkCollection
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        ''' <summary>
        ''' AppearanceBackground, AppearanceHotTracked and AppearancePressed are stored but never
        ''' read by this stub's Rebuild, unlike DevExpress, which uses them to paint the group's
        ''' background, hot and pressed states.
        ''' </summary>
        Public ReadOnly Property AppearanceBackground As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceHotTracked As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearancePressed As New DevExpress.Utils.AppearanceObject()

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Owner?.Rebuild()
            End Set
        End Property
    End Class

    Public Class NavBarGroupCollection
        Inherits List(Of NavBarGroup)

        Private ReadOnly _owner As NavBarControl

        Friend Sub New(owner As NavBarControl)
            _owner = owner
        End Sub

        Public Overloads Function Add() As NavBarGroup
            Dim g As New NavBarGroup()
            Add(g)
            Return g
        End Function

        Public Overloads Sub Add(group As NavBarGroup)
            If Contains(group) Then Return
            group.Owner = _owner
            MyBase.Add(group)
            If _owner.ActiveGroup Is Nothing Then _owner.ActiveGroup = group
            _owner.Rebuild()
        End Sub

        Public Overloads Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class NavBarItemCollection
        Inherits List(Of NavBarItem)

        Public Overloads Function Add() As NavBarItem
            Dim item As New NavBarItem()
            MyBase.Add(item)
            Return item
        End Function

        Public Overloads Sub Add(item As NavBarItem)
            MyBase.Add(item)
        End Sub

        Public Overloads Sub AddRange(items As NavBarItem())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarOptionsNavPane
        ''' <summary>
        ''' This stub never reads either option, whereas the DevExpress navigation pane uses them
        ''' for its expanded width and for showing the group image in its header.
        ''' </summary>
        Public Property ExpandedWidth As Integer
        Public Property ShowGroupImageInHeader As Boolean
    End Class

    Public Class NavBarControl
        Inherits Control
        Implements ISupportInitialize

        Private _active As NavBarGroup
        Private _initializing As Boolean
        Private _rebuilding As Boolean
        Private _builtWidth As Integer = -1
        Private ReadOnly _body As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}

        Public Event LinkClicked As NavBarLinkEventHandler

        Public Sub New()
            Groups = New NavBarGroupCollection(Me)
            Controls.Add(_body)
        End Sub

        Public ReadOnly Property Groups As NavBarGroupCollection
        Public ReadOnly Property Items As New NavBarItemCollection()
        Public ReadOnly Property OptionsNavPane As New NavBarOptionsNavPane()
        Public Property PaintStyleKind As NavBarViewKind

        Public Property ActiveGroup As NavBarGroup
            Get
                Return _active
            End Get
            Set(value As NavBarGroup)
                _active = value
                Rebuild()
            End Set
        End Property

        ' Headers for every group; the links of the active group (and of expanded groups in an explorer bar).
        Friend Sub Rebuild()
            ' A resize raised while the controls are rebuilt waits for the rebuild (Mono's z-order update fails inside it).
            If _initializing OrElse _rebuilding Then Return
            _rebuilding = True
            _builtWidth = ClientSize.Width
            _body.SuspendLayout()
            _body.Controls.Clear()
            Dim w = Math.Max(60, ClientSize.Width - 22)
            For Each g In Groups
                Dim grp = g
                Dim header As New Button With {.Text = grp.Caption, .Image = If(grp.LargeImage IsNot Nothing AndAlso grp.LargeImage.Height <= 32, grp.LargeImage, Nothing),
                                               .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText, .TextAlign = ContentAlignment.MiddleLeft,
                                               .FlatStyle = FlatStyle.Flat, .Width = w, .Height = 30, .Font = New Font(If(grp.Appearance.Options.UseFont, grp.Appearance.Font, Font), FontStyle.Bold)}
                header.FlatAppearance.BorderSize = 0
                If grp Is _active Then header.BackColor = SystemColors.ControlLight
                AddHandler header.Click, Sub()
                                             If PaintStyleKind = NavBarViewKind.ExplorerBar Then grp.Expanded = Not grp.Expanded
                                             ActiveGroup = grp
                                         End Sub
                _body.Controls.Add(header)
                ' In this stub, NavigationPane and SideBar lay out like the default view, and only
                ' ExplorerBar differs by also listing the links of expanded groups, whereas
                ' DevExpress draws each view kind in its own style.
                If grp Is _active OrElse (PaintStyleKind = NavBarViewKind.ExplorerBar AndAlso grp.Expanded) Then
                    For Each l In grp.ItemLinks
                        Dim link = l
                        Dim lbl As New LinkLabel With {.Text = link.Caption, .AutoSize = False, .Width = w - 12, .Height = 22, .Margin = New Padding(12, 0, 0, 0),
                                                       .Image = link.Item?.SmallImage, .ImageAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(If(link.Item?.SmallImage Is Nothing, 0, 20), 0, 0, 0),
                                                       .LinkBehavior = LinkBehavior.HoverUnderline, .TextAlign = ContentAlignment.MiddleLeft}
                        If link.Item IsNot Nothing AndAlso link.Item.Appearance.Options.UseFont Then lbl.Font = link.Item.Appearance.Font
                        AddHandler lbl.LinkClicked, Sub()
                                                        _active = link.Group
                                                        RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
                                                    End Sub
                        _body.Controls.Add(lbl)
                    Next
                End If
            Next
            _body.ResumeLayout()
            _rebuilding = False
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            If ClientSize.Width <> _builtWidth Then Rebuild()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebuild()
        End Sub
    End Class

End Namespace
