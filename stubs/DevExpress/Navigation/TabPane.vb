' Stand-in for DevExpress (navigation): DevExpress.XtraBars.Navigation.TabPane, TabNavigationPage and
' NavigationPageBase. The pane shows a strip of page captions above the selected page.
Namespace DevExpress.XtraBars.Navigation

    Public Class NavigationPageBase
        Inherits Panel

        Private _caption As String

        Public Sub New()
            Appearance = New DevExpress.Utils.AppearanceObject()
            AddHandler Appearance.Changed, Sub() If Appearance.Options.UseFont Then Me.Font = Appearance.Font
        End Sub

        Public Property Caption As String
            Get
                Return If(_caption, Text)
            End Get
            Set(value As String)
                _caption = value
                Parent?.Invalidate()
            End Set
        End Property

        Public Property AllowTouchScroll As Boolean
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class TransitionAnimationProperties
        Public Property FrameInterval As Integer = 5000
        Public Property FrameCount As Integer = 1000
    End Class

    Public Class TabPane
        Inherits Control
        Implements ISupportInitialize

        Private Const StripHeight As Integer = 28
        Private _selected As NavigationPageBase
        Private _regularSize As Size

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            Pages = New PageList(Me)
        End Sub

        Public ReadOnly Property Pages As PageList

        ' The designer adds each page to Controls and to Pages; a page is listed once and shown in the pane.
        Public Class PageList
            Inherits List(Of NavigationPageBase)
            Private ReadOnly _owner As TabPane
            Friend Sub New(owner As TabPane)
                _owner = owner
            End Sub
            Public Overloads Sub AddRange(pages As NavigationPageBase())
                For Each p In pages
                    If Not Contains(p) Then Add(p)
                    If p.Parent IsNot _owner Then _owner.Controls.Add(p)
                Next
            End Sub
        End Class
        ''' <summary>
        ''' AllowHtmlDraw is stored but ignored. Captions are drawn as plain text, while the library
        ''' renders HTML tags in them when it is set.
        ''' </summary>
        Public Property AllowHtmlDraw As Boolean
        ''' <summary>
        ''' AllowTransitionAnimation, TransitionType and TransitionAnimationProperties are only
        ''' stored. SelectedPage switches pages at once, without the transition the library can
        ''' animate.
        ''' </summary>
        Public Property AllowTransitionAnimation As DevExpress.Utils.DefaultBoolean
        Public Property TransitionType As DevExpress.Utils.Animation.Transitions
        Public ReadOnly Property TransitionAnimationProperties As New TransitionAnimationProperties()

        Public Property RegularSize As Size
            Get
                Return If(_regularSize.IsEmpty, Size, _regularSize)
            End Get
            Set(value As Size)
                _regularSize = value
            End Set
        End Property

        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                If _selected Is value Then Return
                _selected = value
                For Each p In Pages
                    p.Visible = p Is value
                Next
                If value IsNot Nothing Then value.BringToFront()
                LayoutPages()
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, NavigationPageBase)
            If page IsNot Nothing Then
                If Not Pages.Contains(page) Then Pages.Add(page)
                page.Visible = page Is _selected OrElse _selected Is Nothing
                If _selected Is Nothing Then _selected = page
                LayoutPages()
            End If
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            LayoutPages()
        End Sub

        Private Sub LayoutPages()
            For Each p In Pages
                p.Bounds = New Rectangle(0, StripHeight, Width, Math.Max(0, Height - StripHeight))
            Next
        End Sub

        Private Function TabRect(i As Integer) As Rectangle
            Dim x = 0
            Using g = CreateGraphics()
                For n = 0 To i
                    Dim w = CInt(g.MeasureString(If(Pages(n).Caption, ""), Font).Width) + 24
                    If n = i Then Return New Rectangle(x, 0, w, StripHeight)
                    x += w
                Next
            End Using
            Return Rectangle.Empty
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.Clear(BackColor)
            For i = 0 To Pages.Count - 1
                Dim r = TabRect(i)
                If Pages(i) Is _selected Then
                    e.Graphics.FillRectangle(SystemBrushes.ControlLightLight, r)
                    e.Graphics.FillRectangle(SystemBrushes.Highlight, r.Left, r.Bottom - 3, r.Width, 3)
                End If
                TextRenderer.DrawText(e.Graphics, Pages(i).Caption, Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For i = 0 To Pages.Count - 1
                If TabRect(i).Contains(e.Location) Then
                    SelectedPage = Pages(i)
                    Exit For
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
