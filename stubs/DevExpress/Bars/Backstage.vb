' Stand-in for DevExpress (bars and ribbon): the DevExpress.XtraBars.Ribbon backstage view
' (BackstageViewControl with its tab items, button items and separators, BackstageViewClientControl).
' Its items are a column of buttons on the left; the selected tab's content control fills the rest.
' Pressing an item raises ItemClick and ItemPressed; pressing a tab also selects it.

Namespace DevExpress.XtraBars.Ribbon

    Public Enum BackstageViewStyle
        [Default] = 0
        Office2010 = 1
        Office2013 = 2
    End Enum

    Public Class BackstageViewItemEventArgs
        Inherits EventArgs

        Public Sub New(item As BackstageViewItemBase)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BackstageViewItemBase
    End Class

    Public Class BackstageViewItemBase
        Inherits Component

        Private fCaption As String = ""
        Private fGlyph As Image

        Public Property Name As String = ""
        ''' <summary>
        ''' Of the appearance objects, only Appearance.Font is read, in BuildItems.
        ''' AppearanceDisabled, AppearanceHover, AppearancePressed and AppearanceSelected are stored
        ''' but ignored, and the selected tab gets a fixed colour, whereas DevExpress paints items
        ''' with these appearances.
        ''' </summary>
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceHover As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearancePressed As New DevExpress.Utils.AppearanceObject()
        Friend Owner As BackstageViewControl

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = If(value, "")
                If Owner IsNot Nothing Then Owner.ShowItems()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return fGlyph
            End Get
            Set(value As Image)
                fGlyph = value
                If Owner IsNot Nothing Then Owner.ShowItems()
            End Set
        End Property
    End Class

    Public Class BackstageViewButtonItem
        Inherits BackstageViewItemBase

        Public Event ItemClick As EventHandler(Of BackstageViewItemEventArgs)

        Friend Sub RaiseItemClick(e As BackstageViewItemEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub
    End Class

    Public Class BackstageViewItemSeparator
        Inherits BackstageViewItemBase
    End Class

    Public Class BackstageViewTabItem
        Inherits BackstageViewItemBase

        Private fSelected As Boolean
        Private fContent As BackstageViewClientControl

        Public Event SelectedChanged As EventHandler(Of BackstageViewItemEventArgs)

        Public ReadOnly Property AppearanceSelected As New DevExpress.Utils.AppearanceObject()

        Public Property ContentControl As BackstageViewClientControl
            Get
                Return fContent
            End Get
            Set(value As BackstageViewClientControl)
                fContent = value
                If Owner IsNot Nothing Then Owner.ShowItems()
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return fSelected
            End Get
            Set(value As Boolean)
                If value = fSelected Then Return
                fSelected = value
                If value AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
                RaiseEvent SelectedChanged(Me, New BackstageViewItemEventArgs(Me))
                If Owner IsNot Nothing Then Owner.ShowItems()
            End Set
        End Property
    End Class

    ' The area of a tab's content.
    Public Class BackstageViewClientControl
        Inherits Panel
    End Class

    Public Class BackstageViewItemCollection
        Inherits CollectionBase

        Private ReadOnly fOwner As BackstageViewControl

        Friend Sub New(owner As BackstageViewControl)
            fOwner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As BackstageViewItemBase
            Get
                Return CType(List(index), BackstageViewItemBase)
            End Get
        End Property

        Public Function Add(item As BackstageViewItemBase) As Integer
            Return List.Add(item)
        End Function

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            MyBase.OnInsertComplete(index, value)
            Dim item As BackstageViewItemBase = CType(value, BackstageViewItemBase)
            item.Owner = fOwner
            If TypeOf item Is BackstageViewTabItem AndAlso CType(item, BackstageViewTabItem).Selected Then fOwner.SelectedTab = CType(item, BackstageViewTabItem)
            fOwner.ShowItems()
        End Sub

        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            MyBase.OnRemoveComplete(index, value)
            CType(value, BackstageViewItemBase).Owner = Nothing
            fOwner.ShowItems()
        End Sub
    End Class

    Public Class BackstageViewControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly fItems As BackstageViewItemCollection
        Private ReadOnly fMenu As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 140, .FlowDirection = FlowDirection.TopDown,
            .WrapContents = False, .BackColor = Color.FromArgb(43, 87, 154), .Padding = New Padding(0, 8, 0, 0)}
        Private fSelectedTab As BackstageViewTabItem
        Private fInit As Boolean

        Public Event ItemClick As EventHandler(Of BackstageViewItemEventArgs)
        Public Event ItemPressed As EventHandler(Of BackstageViewItemEventArgs)
        Public Event Shown As EventHandler

        ' Set by the ribbon that shows this view: how Close hides it again.
        Friend ClosedBy As Action

        Public Sub New()
            fItems = New BackstageViewItemCollection(Me)
            Controls.Add(fMenu)
            BackColor = Color.White
        End Sub

        ''' <summary>
        ''' Style is stored but never read, so every style draws the same blue item column, while
        ''' DevExpress changes the view's look between its Office2010 and Office2013 styles.
        ''' </summary>
        Public Property Style As BackstageViewStyle = BackstageViewStyle.Default

        Public ReadOnly Property Items As BackstageViewItemCollection
            Get
                Return fItems
            End Get
        End Property

        Public Property SelectedTab As BackstageViewTabItem
            Get
                Return fSelectedTab
            End Get
            Set(value As BackstageViewTabItem)
                If value Is fSelectedTab Then Return
                Dim old As BackstageViewTabItem = fSelectedTab
                fSelectedTab = value
                If old IsNot Nothing Then old.Selected = False
                If value IsNot Nothing Then value.Selected = True
                ShowItems()
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                If fSelectedTab Is Nothing Then Return -1
                Return fItems.Cast(Of BackstageViewItemBase)().Where(Function(i) TypeOf i Is BackstageViewTabItem).ToList().IndexOf(fSelectedTab)
            End Get
            Set(value As Integer)
                Dim tabs As List(Of BackstageViewItemBase) = fItems.Cast(Of BackstageViewItemBase)().Where(Function(i) TypeOf i Is BackstageViewTabItem).ToList()
                If value >= 0 AndAlso value < tabs.Count Then SelectedTab = CType(tabs(value), BackstageViewTabItem)
            End Set
        End Property

        ' Hides the view (when a ribbon shows it) .
        Public Sub Close()
            If ClosedBy IsNot Nothing Then
                Dim a As Action = ClosedBy
                ClosedBy = Nothing
                a()
            Else
                Visible = False
            End If
        End Sub

        Friend Sub RaiseShown()
            BuildItems()
            RaiseEvent Shown(Me, EventArgs.Empty)
        End Sub

        ' Shows the item buttons and the selected tab's content (after the click that changed them has ended).
        Friend Sub ShowItems()
            If fInit Then Return
            If IsHandleCreated Then
                If Threading.Interlocked.Exchange(fPending, 1) = 1 Then Return
                BeginInvoke(New Action(AddressOf BuildItems))
            Else
                BuildItems()
            End If
        End Sub

        Private fPending As Integer

        Private Sub BuildItems()
            fPending = 0
            fMenu.SuspendLayout()
            Dim old As Control() = fMenu.Controls.Cast(Of Control)().ToArray()
            fMenu.Controls.Clear()
            For Each c As Control In old
                c.Dispose()
            Next
            If ClosedBy IsNot Nothing Then
                Dim back As New Button With {.Text = "←", .FlatStyle = FlatStyle.Flat, .ForeColor = Color.White, .Width = 40, .Height = 32}
                back.FlatAppearance.BorderSize = 0
                AddHandler back.Click, Sub() Close()
                fMenu.Controls.Add(back)
            End If
            For Each it As BackstageViewItemBase In fItems
                If TypeOf it Is BackstageViewItemSeparator Then
                    fMenu.Controls.Add(New Label With {.Height = 1, .Width = 120, .BackColor = Color.White, .Margin = New Padding(10, 6, 10, 6)})
                    Continue For
                End If
                Dim item As BackstageViewItemBase = it
                Dim b As New Button With {.Text = it.Caption, .FlatStyle = FlatStyle.Flat, .ForeColor = Color.White, .Width = 140, .Height = 36,
                    .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText,
                    .Margin = Padding.Empty}
                b.FlatAppearance.BorderSize = 0
                If it.Glyph IsNot Nothing Then b.Image = New Bitmap(it.Glyph, New Size(24, 24))
                If it.Appearance.Options.UseFont Then b.Font = it.Appearance.Font
                If it Is fSelectedTab Then b.BackColor = Color.FromArgb(25, 71, 138)
                AddHandler b.Click, Sub() Press(item)
                fMenu.Controls.Add(b)
            Next
            fMenu.ResumeLayout()
            For Each it As BackstageViewItemBase In fItems
                Dim tab As BackstageViewTabItem = TryCast(it, BackstageViewTabItem)
                If tab Is Nothing OrElse tab.ContentControl Is Nothing Then Continue For
                Dim content As BackstageViewClientControl = tab.ContentControl
                If content.Parent IsNot Me Then Controls.Add(content)
                content.Dock = DockStyle.Fill
                content.Visible = (tab Is fSelectedTab)
                If content.Visible Then content.BringToFront()
            Next
        End Sub

        Private Sub Press(item As BackstageViewItemBase)
            Dim e As New BackstageViewItemEventArgs(item)
            If TypeOf item Is BackstageViewTabItem Then SelectedTab = CType(item, BackstageViewTabItem)
            If TypeOf item Is BackstageViewButtonItem Then CType(item, BackstageViewButtonItem).RaiseItemClick(e)
            RaiseEvent ItemClick(Me, e)
            RaiseEvent ItemPressed(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            fInit = False
            ShowItems()
        End Sub
    End Class

End Namespace
