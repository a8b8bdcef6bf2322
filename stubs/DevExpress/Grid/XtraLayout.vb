' Stand-in for DevExpress (layout control): LayoutControl and DataLayoutControl place the
' controls of their items (LayoutControlItem) at the items' places in their groups, with a caption
' label beside each; groups with borders are framed, tabbed groups are real tab pages.
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils

    Public Structure Padding
        Public Sub New(all As Integer)
            Me.New(all, all, all, all)
        End Sub

        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub

        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Structure

    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum

End Namespace

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default]
        SupportHorzAlignment
        Custom
    End Enum

    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
        AlignInGroups
    End Enum

    Public Class OptionsItemText
        Public Property TextToControlDistance As Integer = 5
    End Class

    Public Class TabPageAppearances
        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property HeaderActive As New AppearanceObject()
        Public ReadOnly Property HeaderDisabled As New AppearanceObject()
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject()
        Public ReadOnly Property PageClient As New AppearanceObject()
    End Class

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Private _visibility As DevExpress.XtraLayout.Utils.LayoutVisibility
        Private _text As String = ""
        Friend Owner As LayoutControl

        Public Property Name As String = ""
        Public Property CustomizationFormText As String = ""
        ''' <summary>
        ''' Items are placed at their stored Location and Size relative to their group, and they are
        ''' never stretched or moved when the control is resized. DevExpress's layout control
        ''' computes item bounds itself, so that its items fill the control.
        ''' </summary>
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property AllowHotTrack As Boolean = True
        Public Property AllowHtmlStringInCaption As Boolean
        Public Property Padding As DevExpress.XtraLayout.Utils.Padding = New DevExpress.XtraLayout.Utils.Padding(2)
        Public Property Spacing As DevExpress.XtraLayout.Utils.Padding
        Public Property Tag As Object
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject()

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Owner?.Arrange()
            End Set
        End Property

        Public Property Visibility As DevExpress.XtraLayout.Utils.LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As DevExpress.XtraLayout.Utils.LayoutVisibility)
                _visibility = value
                Owner?.Arrange()
            End Set
        End Property

        Friend ReadOnly Property IsShown As Boolean
            Get
                Return _visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always OrElse _visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.OnlyInRuntime
            End Get
        End Property

        Public ReadOnly Property Bounds As Rectangle
            Get
                Return New Rectangle(Location, Size)
            End Get
        End Property

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Private _control As Control
        Private _enabled As Boolean = True

        ''' <summary>
        ''' MinSize, MaxSize and SizeConstraintsType are never read in this stub, so an item's size
        ''' is never clamped. In DevExpress, they limit how far the layout can shrink or grow the
        ''' item.
        ''' </summary>
        Public Property MaxSize As Size
        Public Property MinSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property StartNewLine As Boolean
        ''' <summary>
        ''' TextAlignMode is ignored here: each caption is as wide as its TextSize or its measured
        ''' text. DevExpress can align caption widths across items and groups according to this
        ''' mode.
        ''' </summary>
        Public Property TextAlignMode As TextAlignModeItem
        Public Property TextToControlDistance As Integer = 5

        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                Owner?.Arrange()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If _control IsNot Nothing Then _control.Enabled = value
            End Set
        End Property
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    ''' <summary>
    ''' EmptySpaceItem and SimpleSeparator items are skipped by ArrangeGroup, so a separator draws
    ''' nothing here. DevExpress draws a line for a separator.
    ''' </summary>
    Public Class SimpleSeparator
        Inherits BaseLayoutItem
    End Class

    Public Class BaseLayoutItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseLayoutItem)

        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Private _expanded As Boolean = True

        Public ReadOnly Property Items As New BaseLayoutItemCollection()
        Public Property AllowDrawBackground As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean = DefaultBoolean.Default
        Public Property ExpandButtonVisible As Boolean
        Public Property GroupBordersVisible As Boolean = True
        Public Property HeaderButtonsLocation As GroupElementLocation
        Public ReadOnly Property AppearanceGroup As New AppearanceObject()
        Public ReadOnly Property AppearanceTabPage As New TabPageAppearances()
        ''' <summary>
        ''' A group's OptionsItemText.TextToControlDistance is never read in this stub. PlaceItem
        ''' uses only each item's own TextToControlDistance.
        ''' </summary>
        Public ReadOnly Property OptionsItemText As New OptionsItemText()

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Owner?.Arrange()
            End Set
        End Property

        Public Function AddItem(caption As String, control As Control) As LayoutControlItem
            Dim item As New LayoutControlItem() With {.Text = caption, .Control = control}
            Items.Add(item)
            Owner?.Arrange()
            Return item
        End Function
    End Class

    Public Class TabbedControlGroup
        Inherits BaseLayoutItem

        Private _selectedIndex As Integer
        Friend TabControl As TabControl

        Public ReadOnly Property TabPages As New BaseLayoutItemCollection()
        Public ReadOnly Property AppearanceGroup As New AppearanceObject()
        Public ReadOnly Property AppearanceTabPage As New TabPageAppearances()

        Public Property SelectedTabPageIndex As Integer
            Get
                If TabControl IsNot Nothing Then Return TabControl.SelectedIndex
                Return _selectedIndex
            End Get
            Set(value As Integer)
                _selectedIndex = value
                If TabControl IsNot Nothing AndAlso value >= 0 AndAlso value < TabControl.TabCount Then TabControl.SelectedIndex = value
            End Set
        End Property

        Public Property SelectedTabPage As LayoutControlGroup
            Get
                Dim i = SelectedTabPageIndex
                If i >= 0 AndAlso i < TabPages.Count Then Return TryCast(TabPages(i), LayoutControlGroup)
                Return Nothing
            End Get
            Set(value As LayoutControlGroup)
                Dim i = TabPages.IndexOf(value)
                If i >= 0 Then SelectedTabPageIndex = i
            End Set
        End Property

        Public Event SelectedPageChanged As EventHandler

        Friend Sub RaiseSelectedPageChanged()
            RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    ''' <summary>Places its items' controls, with their captions, at the items' places.</summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize, DevExpress.XtraEditors.IStyleController

        Private _root As LayoutControlGroup
        Private _initCount As Integer
        Private _arranging As Boolean
        Private ReadOnly _labels As New Dictionary(Of LayoutControlItem, Label)
        Private ReadOnly _frames As New Dictionary(Of Control, List(Of KeyValuePair(Of String, Rectangle)))
        Private ReadOnly _tabs As New Dictionary(Of TabbedControlGroup, TabControl)

        Public Sub New()
            AutoScroll = True
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject() Implements DevExpress.XtraEditors.IStyleController.Appearance
        Public ReadOnly Property HiddenItems As New BaseLayoutItemCollection()
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()

        Public Property Root As LayoutControlGroup
            Get
                If _root Is Nothing Then _root = New LayoutControlGroup() With {.Name = "Root", .TextVisible = False, .GroupBordersVisible = False}
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                Arrange()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then Arrange()
        End Sub

        Public Sub BeginUpdate()
            _initCount += 1
        End Sub

        Public Sub EndUpdate()
            EndInit()
        End Sub

        ' Every item's control is made and bound with the form, whichever tab shows it: a control on a page not shown
        ' yet gets its handle once the form's bindings are set, which reads its bound value (as showing the page would).
        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            If Not IsHandleCreated Then Return
            For Each c In _tabs.Values.SelectMany(Function(t) t.TabPages.Cast(Of TabPage)).SelectMany(Function(p) p.Controls.Cast(Of Control))
                If Not c.IsHandleCreated Then c.Handle.ToString()
            Next
        End Sub

        ''' <summary>Places every item's control and caption; hidden items' controls are hidden.</summary>
        Friend Sub Arrange()
            If _initCount > 0 OrElse _arranging OrElse _root Is Nothing Then Return
            _arranging = True
            SuspendLayout()
            Try
                For Each f In _frames.Values
                    f.Clear()
                Next
                For Each h In HiddenItems
                    h.Owner = Me
                    HideItem(h)
                Next
                _root.Owner = Me
                Dim pad = If(_root.GroupBordersVisible, 0, 10)
                ArrangeGroup(_root, Me, New Point(pad, pad), True)
                For Each c In _frames.Keys
                    c.Invalidate()
                Next
            Finally
                ResumeLayout()
                _arranging = False
            End Try
        End Sub

        Private Sub HideItem(item As BaseLayoutItem)
            If TypeOf item Is LayoutControlItem Then
                Dim ci = CType(item, LayoutControlItem)
                If ci.Control IsNot Nothing Then ci.Control.Visible = False
                If _labels.ContainsKey(ci) Then _labels(ci).Visible = False
            ElseIf TypeOf item Is LayoutControlGroup Then
                For Each i In CType(item, LayoutControlGroup).Items
                    i.Owner = Me
                    HideItem(i)
                Next
            ElseIf TypeOf item Is TabbedControlGroup Then
                Dim tg = CType(item, TabbedControlGroup)
                If _tabs.ContainsKey(tg) Then _tabs(tg).Visible = False
                For Each p In tg.TabPages
                    p.Owner = Me
                    HideItem(p)
                Next
            End If
        End Sub

        Private Sub AddFrame(container As Control, text As String, r As Rectangle)
            If Not _frames.ContainsKey(container) Then
                _frames(container) = New List(Of KeyValuePair(Of String, Rectangle))
                AddHandler container.Paint, AddressOf Container_Paint
            End If
            _frames(container).Add(New KeyValuePair(Of String, Rectangle)(text, r))
        End Sub

        Private Sub Container_Paint(sender As Object, e As PaintEventArgs)
            Dim c = CType(sender, Control)
            If Not _frames.ContainsKey(c) Then Return
            Dim offset = If(TypeOf c Is ScrollableControl, CType(c, ScrollableControl).AutoScrollPosition, Point.Empty)
            For Each f In _frames(c)
                Dim r = f.Value
                r.Offset(offset)
                ControlPaint.DrawBorder(e.Graphics, r, SystemColors.ControlDark, ButtonBorderStyle.Solid)
                If Not String.IsNullOrEmpty(f.Key) Then
                    Dim head As New Rectangle(r.X + 1, r.Y + 1, r.Width - 2, 20)
                    e.Graphics.FillRectangle(SystemBrushes.ControlLight, head)
                    TextRenderer.DrawText(e.Graphics, f.Key, Font, New Rectangle(head.X + 4, head.Y, head.Width - 8, head.Height), SystemColors.ControlText, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                End If
            Next
        End Sub

        Private Sub ArrangeGroup(g As LayoutControlGroup, container As Control, origin As Point, isRoot As Boolean)
            For Each item In g.Items
                item.Owner = Me
                Dim r As New Rectangle(origin.X + item.Location.X, origin.Y + item.Location.Y, item.Size.Width, item.Size.Height)
                If Not item.IsShown OrElse HiddenItems.Contains(item) Then
                    HideItem(item)
                    Continue For
                End If
                If TypeOf item Is LayoutControlItem Then
                    PlaceItem(CType(item, LayoutControlItem), container, r)
                ElseIf TypeOf item Is LayoutControlGroup Then
                    Dim sub1 = CType(item, LayoutControlGroup)
                    Dim inner = origin
                    If sub1.GroupBordersVisible Then
                        AddFrame(container, If(sub1.TextVisible, sub1.Text, ""), r)
                        inner = New Point(r.X + 7, r.Y + If(sub1.TextVisible, 27, 7))
                    Else
                        inner = r.Location
                    End If
                    If sub1.Expanded Then
                        ArrangeGroup(sub1, container, inner, False)
                    Else
                        HideItem(sub1)
                    End If
                ElseIf TypeOf item Is TabbedControlGroup Then
                    PlaceTabs(CType(item, TabbedControlGroup), container, r)
                End If
            Next
        End Sub

        Private Sub PlaceTabs(tg As TabbedControlGroup, container As Control, r As Rectangle)
            Dim tc As TabControl = Nothing
            ' The tab control and its pages are built only the first time the group is arranged.
            ' Pages added to TabPages after that get no tab here and are skipped by the i >=
            ' tc.TabCount test, whereas DevExpress shows them.
            If Not _tabs.TryGetValue(tg, tc) Then
                tc = New TabControl()
                _tabs(tg) = tc
                tg.TabControl = tc
                Dim first = tg.SelectedTabPageIndex
                For Each p In tg.TabPages
                    tc.TabPages.Add(New TabPage(If(p.Text, p.Name)) With {.AutoScroll = True, .UseVisualStyleBackColor = True})
                Next
                If first >= 0 AndAlso first < tc.TabCount Then tc.SelectedIndex = first
                AddHandler tc.SelectedIndexChanged, Sub() tg.RaiseSelectedPageChanged()
            End If
            If tc.Parent IsNot container Then container.Controls.Add(tc)
            tc.Bounds = r
            tc.Visible = True
            For i = 0 To tg.TabPages.Count - 1
                Dim pg = TryCast(tg.TabPages(i), LayoutControlGroup)
                If pg Is Nothing OrElse i >= tc.TabCount Then Continue For
                pg.Owner = Me
                tc.TabPages(i).Text = If(String.IsNullOrEmpty(pg.Text), pg.Name, pg.Text)
                If pg.IsShown Then
                    ArrangeGroup(pg, tc.TabPages(i), New Point(4, 4), False)
                Else
                    HideItem(pg)
                End If
            Next
        End Sub

        Private Sub PlaceItem(item As LayoutControlItem, container As Control, r As Rectangle)
            Dim c = item.Control
            Dim pad = item.Padding
            Dim inner As New Rectangle(r.X + pad.Left, r.Y + pad.Top, Math.Max(1, r.Width - pad.Left - pad.Right), Math.Max(1, r.Height - pad.Top - pad.Bottom))
            Dim lbl As Label = Nothing
            _labels.TryGetValue(item, lbl)
            If item.TextVisible AndAlso Not String.IsNullOrEmpty(item.Text) Then
                If lbl Is Nothing Then
                    lbl = New Label() With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft, .AutoEllipsis = True}
                    _labels(item) = lbl
                End If
                lbl.Text = item.Text
                If item.AppearanceItemCaption.Font IsNot Nothing Then lbl.Font = item.AppearanceItemCaption.Font
                Dim tw = If(item.TextSize.Width > 0, item.TextSize.Width, TextRenderer.MeasureText(item.Text, lbl.Font).Width + 2)
                Dim th = Math.Min(inner.Height, Math.Max(lbl.PreferredHeight, 20))
                If item.AppearanceItemCaption.TextOptions.VAlignment = VertAlignment.Top OrElse c Is Nothing Then
                    lbl.Bounds = New Rectangle(inner.X, inner.Y, tw, th)
                Else
                    lbl.Bounds = New Rectangle(inner.X, inner.Y + Math.Max(0, (Math.Min(inner.Height, If(c IsNot Nothing, Math.Max(c.Height, th), th)) - th) \ 2), tw, th)
                End If
                If lbl.Parent IsNot container Then container.Controls.Add(lbl)
                lbl.Visible = True
                Dim dist = Math.Max(item.TextToControlDistance, 0)
                inner = New Rectangle(inner.X + tw + dist, inner.Y, Math.Max(1, inner.Width - tw - dist), inner.Height)
            ElseIf lbl IsNot Nothing Then
                lbl.Visible = False
            End If
            If c Is Nothing Then Return
            If c.Parent IsNot container Then container.Controls.Add(c)
            c.Bounds = inner
            c.Visible = True
            c.Enabled = item.Enabled
        End Sub

    End Class

End Namespace

Namespace DevExpress.XtraDataLayout

    ''' <summary>A layout control bound to a data source: its items' controls carry the bindings.</summary>
    Public Class DataLayoutControl
        Inherits DevExpress.XtraLayout.LayoutControl

        Public Property DataSource As Object
        Public Property DataMember As String = ""
        ''' <summary>
        ''' DataSource, DataMember and AutoRetrieveFields are only stored here: no items or editors
        ''' are generated. In DevExpress, AutoRetrieveFields makes the control create a bound item
        ''' for each field of the data source.
        ''' </summary>
        Public Property AutoRetrieveFields As Boolean
    End Class

End Namespace
