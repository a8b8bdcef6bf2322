' Stand-in for DevExpress (bars and ribbon): DevExpress.XtraBars.Ribbon pages, page groups, page
' categories and their collections, the ribbon enums and event args, RibbonForm, RibbonStatusBar, the gallery
' and radial menus. A change here tells every ribbon to show itself again (RibbonLayout.Changed).

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Enum RibbonControlColorScheme
        [Default] = 0
        Yellow = 1
        Blue = 2
        Green = 3
        Orange = 4
        Red = 5
        Purple = 6
        Magenta = 7
        Teal = 8
        DarkBlue = 9
        Office = 10
    End Enum

    Public Enum RibbonControlStyle
        [Default] = 0
        Office2007 = 1
        Office2010 = 2
        Office2013 = 3
        TabletOffice = 4
        OfficeUniversal = 5
        Office2019 = 6
    End Enum

    ' Tells the ribbons and status bars that pages, groups, categories or links changed.
    Friend NotInheritable Class RibbonLayout
        Private Sub New()
        End Sub

        Public Shared Event LayoutChanged As EventHandler

        Public Shared Sub Changed()
            RaiseEvent LayoutChanged(Nothing, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonPageGroupEventArgs
        Inherits EventArgs

        Public Sub New(group As RibbonPageGroup)
            Me.Group = group
        End Sub

        Friend ReadOnly Property Group As RibbonPageGroup
    End Class

    ''' <summary>
    ''' In this stub the arguments carry nothing, whereas DevExpress's GalleryItemClickEventArgs
    ''' gives the clicked Item and the Gallery it belongs to.
    ''' </summary>
    Public Class GalleryItemClickEventArgs
        Inherits EventArgs
    End Class

    Public Class GalleryDropDown
        Inherits DevExpress.XtraBars.PopupMenu

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ' A menu of the same items shown around a point; shown here as a context menu at that point.
    Public Class RadialMenu
        Inherits DevExpress.XtraBars.PopupMenu

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Private fText As String = ""
        Private fVisible As Boolean = True
        Private ReadOnly fItemLinks As New DevExpress.XtraBars.BarItemLinkCollection(AddressOf RibbonLayout.Changed)

        Public Event CaptionButtonClick As EventHandler(Of RibbonPageGroupEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            fText = If(text, "")
        End Sub

        Public Property Name As String = ""
        Public Property AllowTextClipping As Boolean = True
        Public Property ShowCaptionButton As Boolean = True
        Friend Property Page As RibbonPage

        Public Property Text As String
            Get
                Return fText
            End Get
            Set(value As String)
                fText = If(value, "")
                RibbonLayout.Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return fVisible
            End Get
            Set(value As Boolean)
                fVisible = value
                RibbonLayout.Changed()
            End Set
        End Property

        Public ReadOnly Property ItemLinks As DevExpress.XtraBars.BarItemLinkCollection
            Get
                Return fItemLinks
            End Get
        End Property

        Friend Sub RaiseCaptionButtonClick()
            RaiseEvent CaptionButtonClick(Me, New RibbonPageGroupEventArgs(Me))
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits CollectionBase
        Implements IEnumerable(Of RibbonPageGroup)

        Private ReadOnly fPage As RibbonPage

        Friend Sub New(page As RibbonPage)
            fPage = page
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As RibbonPageGroup
            Get
                Return CType(List(index), RibbonPageGroup)
            End Get
        End Property

        Public Function Add(group As RibbonPageGroup) As Integer
            Return List.Add(group)
        End Function

        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g As RibbonPageGroup In groups
                If g IsNot Nothing Then Add(g)
            Next
        End Sub

        Public Sub Remove(group As RibbonPageGroup)
            If List.Contains(group) Then List.Remove(group)
        End Sub

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            MyBase.OnInsertComplete(index, value)
            CType(value, RibbonPageGroup).Page = fPage
            RibbonLayout.Changed()
        End Sub

        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            MyBase.OnRemoveComplete(index, value)
            RibbonLayout.Changed()
        End Sub

        Protected Overrides Sub OnClearComplete()
            MyBase.OnClearComplete()
            RibbonLayout.Changed()
        End Sub

        Private Function GetTypedEnumerator() As IEnumerator(Of RibbonPageGroup) Implements IEnumerable(Of RibbonPageGroup).GetEnumerator
            Return InnerList.Cast(Of RibbonPageGroup)().GetEnumerator()
        End Function
    End Class

    Public Class RibbonPage
        Inherits Component

        Private fText As String = ""
        Private fVisible As Boolean = True
        Private ReadOnly fGroups As RibbonPageGroupCollection

        Public Sub New()
            fGroups = New RibbonPageGroupCollection(Me)
        End Sub

        Public Sub New(text As String)
            Me.New()
            fText = If(text, "")
        End Sub

        Public Property Name As String = ""
        Public Property Image As Image
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()

        ' The category that holds the page (the ribbon's TotalPageCategory for its own pages).
        Public Property Category As RibbonPageCategory
            Get
                Return fCategory
            End Get
            Friend Set(value As RibbonPageCategory)
                fCategory = value
            End Set
        End Property
        Private fCategory As RibbonPageCategory

        Public Property Text As String
            Get
                Return fText
            End Get
            Set(value As String)
                fText = If(value, "")
                RibbonLayout.Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return fVisible
            End Get
            Set(value As Boolean)
                fVisible = value
                RibbonLayout.Changed()
            End Set
        End Property

        Public ReadOnly Property Groups As RibbonPageGroupCollection
            Get
                Return fGroups
            End Get
        End Property

        Public ReadOnly Property Ribbon As RibbonControl
            Get
                If fCategory Is Nothing Then Return Nothing
                Return fCategory.Ribbon
            End Get
        End Property
    End Class

    Public Class RibbonPageCollection
        Inherits CollectionBase
        Implements IEnumerable(Of RibbonPage)

        Private ReadOnly fCategory As RibbonPageCategory

        Friend Sub New(category As RibbonPageCategory)
            fCategory = category
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As RibbonPage
            Get
                Return CType(List(index), RibbonPage)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As RibbonPage
            Get
                For Each p As RibbonPage In List
                    If p.Name = name Then Return p
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(page As RibbonPage) As Integer
            Return List.Add(page)
        End Function

        Public Sub AddRange(pages As RibbonPage())
            For Each p As RibbonPage In pages
                If p IsNot Nothing Then Add(p)
            Next
        End Sub

        Public Sub Remove(page As RibbonPage)
            If List.Contains(page) Then List.Remove(page)
        End Sub

        Public Sub CopyTo(array As RibbonPage(), index As Integer)
            InnerList.CopyTo(array, index)
        End Sub

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            MyBase.OnInsertComplete(index, value)
            CType(value, RibbonPage).Category = fCategory
            RibbonLayout.Changed()
        End Sub

        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            MyBase.OnRemoveComplete(index, value)
            Dim p As RibbonPage = CType(value, RibbonPage)
            If p.Category Is fCategory Then p.Category = Nothing
            RibbonLayout.Changed()
        End Sub

        Protected Overrides Sub OnClearComplete()
            MyBase.OnClearComplete()
            RibbonLayout.Changed()
        End Sub

        Private Function GetTypedEnumerator() As IEnumerator(Of RibbonPage) Implements IEnumerable(Of RibbonPage).GetEnumerator
            Return InnerList.Cast(Of RibbonPage)().GetEnumerator()
        End Function
    End Class

    ' A coloured set of pages (a contextual tab group). Enumerating a category goes over the categories of
    ' the collection it belongs to, as its Collection does.
    Public Class RibbonPageCategory
        Inherits Component
        Implements IEnumerable

        Private fText As String = ""
        Private fVisible As Boolean = True
        Private fColor As Color = Color.Empty
        Private ReadOnly fPages As RibbonPageCollection

        Public Sub New()
            fPages = New RibbonPageCollection(Me)
        End Sub

        Public Sub New(text As String, color As Color)
            Me.New()
            fText = If(text, "")
            fColor = color
        End Sub

        Public Sub New(text As String, color As Color, visible As Boolean)
            Me.New(text, color)
            fVisible = visible
        End Sub

        Public Property Name As String = ""
        Public Property AutoStretchPageHeaders As Boolean
        Friend Property Ribbon As RibbonControl
        Friend Property OwnerCollection As RibbonPageCategoryCollection

        Public Property Text As String
            Get
                Return fText
            End Get
            Set(value As String)
                fText = If(value, "")
                RibbonLayout.Changed()
            End Set
        End Property

        Public Property Color As Color
            Get
                Return fColor
            End Get
            Set(value As Color)
                fColor = value
                RibbonLayout.Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return fVisible
            End Get
            Set(value As Boolean)
                fVisible = value
                RibbonLayout.Changed()
            End Set
        End Property

        Public ReadOnly Property Pages As RibbonPageCollection
            Get
                Return fPages
            End Get
        End Property

        ' The collection of categories this category belongs to.
        Public ReadOnly Property Collection As RibbonPageCategoryCollection
            Get
                If OwnerCollection Is Nothing AndAlso Ribbon IsNot Nothing Then Return Ribbon.PageCategories
                Return OwnerCollection
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim c As RibbonPageCategoryCollection = Collection
            If c Is Nothing Then Return New RibbonPageCategory() {}.GetEnumerator()
            Return c.GetEnumerator()
        End Function
    End Class

    Public Class RibbonPageCategoryCollection
        Inherits CollectionBase
        Implements IEnumerable(Of RibbonPageCategory)

        Private ReadOnly fRibbon As RibbonControl

        Friend Sub New(ribbon As RibbonControl)
            fRibbon = ribbon
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As RibbonPageCategory
            Get
                Return CType(List(index), RibbonPageCategory)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As RibbonPageCategory
            Get
                For Each c As RibbonPageCategory In InnerList.ToArray()
                    If c.Name = name Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(category As RibbonPageCategory) As Integer
            Return List.Add(category)
        End Function

        Public Sub Remove(category As RibbonPageCategory)
            If List.Contains(category) Then List.Remove(category)
        End Sub

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            MyBase.OnInsertComplete(index, value)
            Dim c As RibbonPageCategory = CType(value, RibbonPageCategory)
            c.Ribbon = fRibbon
            c.OwnerCollection = Me
            RibbonLayout.Changed()
        End Sub

        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            MyBase.OnRemoveComplete(index, value)
            Dim c As RibbonPageCategory = CType(value, RibbonPageCategory)
            c.Ribbon = Nothing
            c.OwnerCollection = Nothing
            RibbonLayout.Changed()
        End Sub

        Protected Overrides Sub OnClearComplete()
            MyBase.OnClearComplete()
            RibbonLayout.Changed()
        End Sub

        Private Function GetTypedEnumerator() As IEnumerator(Of RibbonPageCategory) Implements IEnumerable(Of RibbonPageCategory).GetEnumerator
            Return InnerList.Cast(Of RibbonPageCategory)().GetEnumerator()
        End Function
    End Class

    ' A form with a ribbon at its top.
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Public Property Ribbon As RibbonControl
    End Class

    ' The bar at the bottom of a ribbon form; its links show in a status strip.
    Public Class RibbonStatusBar
        Inherits Control

        Private ReadOnly fItemLinks As New DevExpress.XtraBars.BarItemLinkCollection(AddressOf RibbonLayout.Changed)
        Private ReadOnly fStrip As New StatusStrip With {.Dock = DockStyle.Fill, .SizingGrip = False}
        Private fPending As Integer
        Private ReadOnly fHandler As EventHandler = AddressOf OnLayoutChanged

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 24
            Controls.Add(fStrip)
        End Sub

        Public Property Ribbon As RibbonControl

        Public ReadOnly Property ItemLinks As DevExpress.XtraBars.BarItemLinkCollection
            Get
                Return fItemLinks
            End Get
        End Property

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            AddHandler RibbonLayout.LayoutChanged, fHandler
            ShowLinks()
        End Sub

        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            RemoveHandler RibbonLayout.LayoutChanged, fHandler
            MyBase.OnHandleDestroyed(e)
        End Sub

        Private Sub OnLayoutChanged(sender As Object, e As EventArgs)
            If Threading.Interlocked.Exchange(fPending, 1) = 1 Then Return
            Try
                BeginInvoke(New Action(AddressOf ShowLinks))
            Catch ex As InvalidOperationException
                fPending = 0
            End Try
        End Sub

        Private fShown As New List(Of Object)

        ''' <summary>
        ''' DevExpress's RibbonStatusBar paints its links itself in the ribbon's skin. Here each
        ''' link becomes a ToolStripItem in the inner StatusStrip instead. The strip is rebuilt only
        ''' when the list of links differs from the last one shown, so a layout change that keeps
        ''' the same links leaves the strip as it is.
        ''' </summary>
        Private Sub ShowLinks()
            fPending = 0
            Dim now As New List(Of Object)
            For Each l As DevExpress.XtraBars.BarItemLink In fItemLinks
                now.Add(l)
            Next
            If now.SequenceEqual(fShown) Then Return
            fShown = now
            Dim old As ToolStripItem() = fStrip.Items.Cast(Of ToolStripItem)().ToArray()
            fStrip.Items.Clear()
            For Each t As ToolStripItem In old
                t.Dispose()
            Next
            Dim manager As DevExpress.XtraBars.BarManager = If(Ribbon Is Nothing, Nothing, Ribbon.Manager)
            For Each l As DevExpress.XtraBars.BarItemLink In fItemLinks
                fStrip.Items.Add(l.Item.CreateToolStripItem(l, False, manager))
            Next
        End Sub
    End Class

End Namespace
