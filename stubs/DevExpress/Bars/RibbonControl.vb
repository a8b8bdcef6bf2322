' Stand-in for DevExpress (bars and ribbon): DevExpress.XtraBars.Ribbon.RibbonControl. The pages that
' are shown (the ribbon's own pages, then those of its visible categories) are tabs in a tool strip; the
' selected page's visible groups are shown side by side, each a tool strip of its item links with the group's
' caption under it. An application button opens the backstage view or menu set as its drop-down control.

Namespace DevExpress.XtraBars.Ribbon

    ' The manager a ribbon keeps for its items; its ItemClick is also the ribbon's.
    Public Class RibbonBarManager
        Inherits DevExpress.XtraBars.BarManager

        Private ReadOnly fRibbon As RibbonControl

        Friend Sub New(ribbon As RibbonControl)
            fRibbon = ribbon
            AddHandler ItemClick, Sub(s, e) ribbon.RaiseItemClick(e)
        End Sub

        Public ReadOnly Property Ribbon As RibbonControl
            Get
                Return fRibbon
            End Get
        End Property
    End Class

    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize, DevExpress.Utils.Menu.IDXMenuManager

        Private ReadOnly fManager As RibbonBarManager
        Private ReadOnly fTotalCategory As New RibbonPageCategory()
        Private ReadOnly fCategories As RibbonPageCategoryCollection
        Private ReadOnly fRepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        ''' <summary>
        ''' A bare button that is never shown or handled in this stub, whereas in DevExpress this
        ''' item collapses and restores the ribbon.
        ''' </summary>
        Private ReadOnly fExpandCollapseItem As New DevExpress.XtraBars.BarButtonItem()
        Private fSelectedPage As RibbonPage
        Private fColorScheme As RibbonControlColorScheme = RibbonControlColorScheme.Default
        Private fApplicationCaption As String = ""
        Private fApplicationDocumentCaption As String = ""

        Private ReadOnly fHeader As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden,
            .CanOverflow = True, .RenderMode = ToolStripRenderMode.System, .Padding = New Padding(2, 0, 2, 0), .ShowItemToolTips = False}
        Private ReadOnly fBody As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True,
            .BackColor = SystemColors.Control, .Padding = New Padding(2)}
        Private fHeaderShown As New List(Of Object)
        Private fBodyShown As New List(Of Object)
        Private fPending As Integer
        Private ReadOnly fHandler As EventHandler = AddressOf OnLayoutChanged
        Private fBackstage As BackstageViewControl
        Private fBackstageParent As Control

        Public Event ApplicationButtonClick As EventHandler
        Public Event ItemClick As DevExpress.XtraBars.ItemClickEventHandler

        Public Sub New()
            fManager = New RibbonBarManager(Me)
            fCategories = New RibbonPageCategoryCollection(Me)
            fTotalCategory.Ribbon = Me
            fTotalCategory.OwnerCollection = fCategories
            Dock = DockStyle.Top
            ' The height stays fixed here, while a DevExpress ribbon sizes itself from its style
            ' and content.
            Height = 128
            Controls.Add(fBody)
            Controls.Add(fHeader)
            ApplyColorScheme()
        End Sub

        Public ReadOnly Property Manager As RibbonBarManager
            Get
                Return fManager
            End Get
        End Property

        Public ReadOnly Property Items As DevExpress.XtraBars.BarItems
            Get
                Return fManager.Items
            End Get
        End Property

        Public Property MaxItemId As Integer
            Get
                Return fManager.MaxItemId
            End Get
            Set(value As Integer)
                fManager.MaxItemId = value
            End Set
        End Property

        ' The ribbon's own pages (those in no category).
        Public ReadOnly Property Pages As RibbonPageCollection
            Get
                Return fTotalCategory.Pages
            End Get
        End Property

        Public ReadOnly Property PageCategories As RibbonPageCategoryCollection
            Get
                Return fCategories
            End Get
        End Property

        ' The category that holds the ribbon's own pages; its Collection is PageCategories.
        Public ReadOnly Property TotalPageCategory As RibbonPageCategory
            Get
                Return fTotalCategory
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
            Get
                Return fRepositoryItems
            End Get
        End Property

        Public ReadOnly Property ExpandCollapseItem As DevExpress.XtraBars.BarButtonItem
            Get
                Return fExpandCollapseItem
            End Get
        End Property

        ''' <summary>
        ''' RibbonStyle and StatusBar are only stored in this stub and change nothing on screen,
        ''' unlike DevExpress, where the style sets the ribbon's layout and look.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle = RibbonControlStyle.Default
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property StatusBar As RibbonStatusBar

        ' A BackstageViewControl or a PopupMenu that the application button opens.
        Public Property ApplicationButtonDropDownControl As Object

        Public Property ApplicationCaption As String
            Get
                Return fApplicationCaption
            End Get
            Set(value As String)
                fApplicationCaption = If(value, "")
                ShowCaption()
            End Set
        End Property

        Public Property ApplicationDocumentCaption As String
            Get
                Return fApplicationDocumentCaption
            End Get
            Set(value As String)
                fApplicationDocumentCaption = If(value, "")
                ShowCaption()
            End Set
        End Property

        Public Property ColorScheme As RibbonControlColorScheme
            Get
                Return fColorScheme
            End Get
            Set(value As RibbonControlColorScheme)
                fColorScheme = value
                ApplyColorScheme()
            End Set
        End Property

        ' The page whose groups are shown. A page set here that is not shown yet (its category not added or
        ' hidden) is selected as soon as it is shown.
        Public Property SelectedPage As RibbonPage
            Get
                Dim shown As List(Of RibbonPage) = ShownPages()
                If fSelectedPage IsNot Nothing AndAlso shown.Contains(fSelectedPage) Then Return fSelectedPage
                If shown.Count > 0 Then Return shown(0)
                Return fSelectedPage
            End Get
            Set(value As RibbonPage)
                If value Is fSelectedPage Then Return
                fSelectedPage = value
                RibbonLayout.Changed()
            End Set
        End Property

        ' The pages that show as tabs: the ribbon's own visible pages, then the visible pages of its visible categories.
        Private Function ShownPages() As List(Of RibbonPage)
            Dim list As New List(Of RibbonPage)
            For Each p As RibbonPage In fTotalCategory.Pages.Cast(Of RibbonPage)().ToArray()
                If p.Visible Then list.Add(p)
            Next
            For Each c As RibbonPageCategory In fCategories.Cast(Of RibbonPageCategory)().ToArray()
                If Not c.Visible Then Continue For
                For Each p As RibbonPage In c.Pages.Cast(Of RibbonPage)().ToArray()
                    If p.Visible Then list.Add(p)
                Next
            Next
            Return list
        End Function

        Friend Sub RaiseItemClick(e As DevExpress.XtraBars.ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Private Sub ShowCaption()
            Dim f As Form = FindForm()
            If f Is Nothing Then Return
            Dim parts As New List(Of String)
            If fApplicationDocumentCaption.Length > 0 Then parts.Add(fApplicationDocumentCaption)
            If fApplicationCaption.Length > 0 Then parts.Add(fApplicationCaption)
            If parts.Count > 0 Then f.Text = String.Join(" - ", parts)
        End Sub

        Private Function SchemeColor() As Color
            Select Case fColorScheme
                Case RibbonControlColorScheme.Blue : Return Color.FromArgb(43, 87, 154)
                Case RibbonControlColorScheme.DarkBlue : Return Color.FromArgb(31, 56, 100)
                Case RibbonControlColorScheme.Green : Return Color.FromArgb(33, 115, 70)
                Case RibbonControlColorScheme.Orange : Return Color.FromArgb(210, 71, 38)
                Case RibbonControlColorScheme.Red : Return Color.FromArgb(164, 55, 58)
                Case RibbonControlColorScheme.Purple : Return Color.FromArgb(128, 57, 123)
                Case RibbonControlColorScheme.Magenta : Return Color.FromArgb(180, 0, 158)
                Case RibbonControlColorScheme.Teal : Return Color.FromArgb(7, 114, 101)
                Case RibbonControlColorScheme.Office : Return Color.FromArgb(183, 71, 42)
                Case RibbonControlColorScheme.Yellow : Return Color.FromArgb(228, 190, 0)
                Case Else : Return Color.FromArgb(43, 87, 154)
            End Select
        End Function

        Private Sub ApplyColorScheme()
            fHeader.BackColor = SchemeColor()
            fHeader.ForeColor = Color.White
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            AddHandler RibbonLayout.LayoutChanged, fHandler
            ShowPages()
            ShowCaption()
        End Sub

        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            RemoveHandler RibbonLayout.LayoutChanged, fHandler
            MyBase.OnHandleDestroyed(e)
        End Sub

        ' Changes may come from any thread and in bursts: they are shown once, on this control's thread.
        Private Sub OnLayoutChanged(sender As Object, e As EventArgs)
            If Threading.Interlocked.Exchange(fPending, 1) = 1 Then Return
            Try
                BeginInvoke(New Action(AddressOf ShowPages))
            Catch ex As InvalidOperationException
                fPending = 0
            End Try
        End Sub

        ' Shows the tabs and the selected page's groups as they are now.
        Friend Sub ShowPages()
            fPending = 0
            Dim shown As List(Of RibbonPage) = ShownPages()
            Dim selected As RibbonPage = SelectedPage
            If selected IsNot Nothing AndAlso Not shown.Contains(selected) Then selected = Nothing

            ' The tabs.
            Dim headerNow As New List(Of Object) From {ShowApplicationButton, fColorScheme, selected}
            For Each p As RibbonPage In shown
                headerNow.Add(p)
                headerNow.Add(p.Text)
                If p.Category IsNot Nothing Then headerNow.Add(p.Category.Color)
            Next
            If Not headerNow.SequenceEqual(fHeaderShown) Then
                fHeaderShown = headerNow
                fHeader.SuspendLayout()
                Dim old As ToolStripItem() = fHeader.Items.Cast(Of ToolStripItem)().ToArray()
                fHeader.Items.Clear()
                For Each t As ToolStripItem In old
                    t.Dispose()
                Next
                If ShowApplicationButton <> DevExpress.Utils.DefaultBoolean.False Then
                    Dim app As New ToolStripButton("File") With {.ForeColor = Color.White, .Font = New Font(Font, FontStyle.Bold)}
                    AddHandler app.Click, Sub() OnApplicationButtonClick(app)
                    fHeader.Items.Add(app)
                End If
                For Each p As RibbonPage In shown
                    Dim page As RibbonPage = p
                    Dim tab As New ToolStripButton(p.Text) With {.Checked = (p Is selected), .Tag = p}
                    If p.Appearance.Options.UseFont Then tab.Font = p.Appearance.Font
                    If p Is selected Then
                        tab.BackColor = fBody.BackColor
                        tab.ForeColor = Color.Black
                    ElseIf p.Category IsNot Nothing AndAlso p.Category IsNot fTotalCategory AndAlso Not p.Category.Color.IsEmpty Then
                        tab.BackColor = p.Category.Color
                        tab.ForeColor = Color.Black
                    Else
                        tab.ForeColor = Color.White
                    End If
                    AddHandler tab.Click, Sub() SelectedPage = page
                    fHeader.Items.Add(tab)
                Next
                fHeader.ResumeLayout()
            End If

            ' The groups of the selected page.
            Dim bodyNow As New List(Of Object) From {selected}
            If selected IsNot Nothing Then
                For Each g As RibbonPageGroup In selected.Groups.Cast(Of RibbonPageGroup)().ToArray()
                    If Not g.Visible Then Continue For
                    bodyNow.Add(g)
                    bodyNow.Add(g.Text)
                    bodyNow.Add(g.ShowCaptionButton)
                    For Each l As DevExpress.XtraBars.BarItemLink In g.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)().ToArray()
                        bodyNow.Add(l)
                    Next
                Next
            End If
            If bodyNow.SequenceEqual(fBodyShown) Then Return
            fBodyShown = bodyNow
            fBody.SuspendLayout()
            Dim oldGroups As Control() = fBody.Controls.Cast(Of Control)().ToArray()
            fBody.Controls.Clear()
            For Each c As Control In oldGroups
                c.Dispose()
            Next
            If selected IsNot Nothing Then
                For Each g As RibbonPageGroup In selected.Groups.Cast(Of RibbonPageGroup)().ToArray()
                    If g.Visible Then fBody.Controls.Add(New GroupPanel(g, fManager))
                Next
            End If
            fBody.ResumeLayout()
        End Sub

        Private Sub OnApplicationButtonClick(app As ToolStripButton)
            RaiseEvent ApplicationButtonClick(Me, EventArgs.Empty)
            Dim backstage As BackstageViewControl = TryCast(ApplicationButtonDropDownControl, BackstageViewControl)
            If backstage IsNot Nothing Then
                ShowBackstage(backstage)
                Return
            End If
            Dim menu As DevExpress.XtraBars.PopupMenu = TryCast(ApplicationButtonDropDownControl, DevExpress.XtraBars.PopupMenu)
            If menu IsNot Nothing Then menu.ShowPopup(fHeader.PointToScreen(New Point(app.Bounds.Left, app.Bounds.Bottom)))
        End Sub

        ' Puts the backstage view over the ribbon's form until it is closed.
        Private Sub ShowBackstage(backstage As BackstageViewControl)
            Dim f As Form = FindForm()
            If f Is Nothing Then Return
            fBackstage = backstage
            fBackstageParent = backstage.Parent
            If backstage.Parent IsNot f Then
                If backstage.Parent IsNot Nothing Then backstage.Parent.Controls.Remove(backstage)
                f.Controls.Add(backstage)
            End If
            backstage.Dock = DockStyle.Fill
            backstage.Visible = True
            backstage.BringToFront()
            backstage.ClosedBy = AddressOf HideBackstage
            backstage.RaiseShown()
        End Sub

        Private Sub HideBackstage()
            If fBackstage Is Nothing Then Return
            Dim b As BackstageViewControl = fBackstage
            fBackstage = Nothing
            b.Visible = False
            If fBackstageParent IsNot Nothing AndAlso b.Parent IsNot fBackstageParent AndAlso Not fBackstageParent.IsDisposed Then
                If b.Parent IsNot Nothing Then b.Parent.Controls.Remove(b)
                fBackstageParent.Controls.Add(b)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If IsHandleCreated Then ShowPages()
        End Sub

        ' One group: a tool strip of its links with the caption (and the caption button) under it.
        Private Class GroupPanel
            Inherits Panel

            Private ReadOnly fStrip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden,
                .CanOverflow = False, .AutoSize = False, .BackColor = SystemColors.Control, .RenderMode = ToolStripRenderMode.System,
                .LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow, .ShowItemToolTips = False}
            Private ReadOnly fCaption As New Label With {.Dock = DockStyle.Bottom, .Height = 16, .TextAlign = ContentAlignment.MiddleCenter,
                .ForeColor = SystemColors.GrayText}

            Public Sub New(group As RibbonPageGroup, manager As DevExpress.XtraBars.BarManager)
                Margin = New Padding(0, 0, 4, 0)
                Padding = New Padding(1)
                Height = 92
                fCaption.Text = group.Text
                Controls.Add(fStrip)
                Controls.Add(fCaption)
                If group.ShowCaptionButton Then
                    Dim b As New Label With {.Text = "↘", .Dock = DockStyle.Right, .Width = 14, .Cursor = Cursors.Hand}
                    AddHandler b.Click, Sub() group.RaiseCaptionButtonClick()
                    fCaption.Controls.Add(b)
                End If
                For Each l As DevExpress.XtraBars.BarItemLink In group.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)().ToArray()
                    If l.BeginGroup AndAlso fStrip.Items.Count > 0 Then fStrip.Items.Add(New ToolStripSeparator())
                    fStrip.Items.Add(l.Item.CreateToolStripItem(l, False, manager))
                Next
                AddHandler fStrip.LayoutCompleted, Sub() FitWidth()
                FitWidth()
            End Sub

            Private Sub FitWidth()
                Dim w As Integer = fStrip.GetPreferredSize(New Size(Integer.MaxValue, fStrip.Height)).Width
                Dim c As Integer = TextRenderer.MeasureText(fCaption.Text, fCaption.Font).Width + 20
                Dim wanted As Integer = Math.Max(Math.Max(w, c), 40) + Padding.Horizontal
                If Width <> wanted Then Width = wanted
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                Using p As New Pen(SystemColors.ControlDark)
                    e.Graphics.DrawLine(p, Width - 1, 4, Width - 1, Height - 4)
                End Using
            End Sub
        End Class
    End Class

End Namespace
