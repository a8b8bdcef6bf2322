' Stand-in for DevExpress (navigation): DevExpress.XtraBars.Navigation.OfficeNavigationBar with
' NavigationBarItem, and AccordionControl with its elements and content containers.
Namespace DevExpress.XtraBars.Navigation

    Public Class NavigationBarItem
        Inherits Component
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class NavigationBarItemEventArgs
        Inherits EventArgs
        Public Sub New(item As NavigationBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavigationBarItem
    End Class

    Public Class QueryPeekFormContentEventArgs
        Inherits EventArgs
        Public Sub New(item As NavigationBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavigationBarItem
        Public Property Control As Control
    End Class

    ' The items are a row of links; a click selects the item and raises ItemClick.
    Public Class OfficeNavigationBar
        Inherits Control
        Implements ISupportInitialize

        Private _selected As NavigationBarItem

        Public Event ItemClick(sender As Object, e As NavigationBarItemEventArgs)
        Public Event QueryPeekFormContent(sender As Object, e As QueryPeekFormContentEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            Height = 40
        End Sub

        Public ReadOnly Property Items As New List(Of NavigationBarItem)
        ''' <summary>
        ''' PeekFormShowDelay is stored but never read. The library shows the peek form when the
        ''' pointer hovers over an item, after this delay; this stub shows it only on a right click.
        ''' </summary>
        Public Property PeekFormShowDelay As Integer

        Public Property SelectedItem As NavigationBarItem
            Get
                Return _selected
            End Get
            Set(value As NavigationBarItem)
                _selected = value
                Invalidate()
            End Set
        End Property

        Private Function ItemRects(g As Graphics) As List(Of Rectangle)
            Dim list As New List(Of Rectangle)
            Dim x = 8
            For Each it In Items
                Dim w = CInt(g.MeasureString(If(it.Text, ""), Font).Width) + 20
                list.Add(New Rectangle(x, 0, w, Height))
                x += w
            Next
            Return list
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.Clear(BackColor)
            Dim rects = ItemRects(e.Graphics)
            For i = 0 To Items.Count - 1
                Dim color = If(Items(i) Is _selected, SystemColors.Highlight, ForeColor)
                TextRenderer.DrawText(e.Graphics, Items(i).Text, Font, rects(i), color, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Using g = CreateGraphics()
                Dim rects = ItemRects(g)
                For i = 0 To Items.Count - 1
                    If rects(i).Contains(e.Location) Then
                        SelectedItem = Items(i)
                        RaiseEvent ItemClick(Me, New NavigationBarItemEventArgs(Items(i)))
                        Exit For
                    End If
                Next
            End Using
        End Sub

        ' A right click shows the item's peek content, as the handlers of QueryPeekFormContent give it.
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Right Then Return
            Using g = CreateGraphics()
                Dim rects = ItemRects(g)
                For i = 0 To Items.Count - 1
                    If rects(i).Contains(e.Location) Then
                        Dim args As New QueryPeekFormContentEventArgs(Items(i))
                        RaiseEvent QueryPeekFormContent(Me, args)
                        If args.Control IsNot Nothing Then
                            Dim host As New ToolStripDropDown()
                            host.Items.Add(New ToolStripControlHost(args.Control))
                            host.Show(Me, New Point(rects(i).Left, 0), ToolStripDropDownDirection.AboveRight)
                        End If
                        Exit For
                    End If
                Next
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum AnimationType
        [Default]
        None
        Simple
    End Enum

    Public Enum ElementStyle
        Group
        Item
    End Enum

    Public Enum ExpandElementMode
        [Default]
        [Single]
        Multiple
    End Enum

    Public Enum ScrollBarMode
        [Default]
        Auto
        Hidden
        Touch
    End Enum

    Public Class AccordionContentContainer
        Inherits Panel

        Public Sub New()
            Appearance = New DevExpress.Utils.AppearanceObject()
            AddHandler Appearance.Changed, Sub() If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
    End Class

    Public Class AccordionControlElement
        Inherits Component

        Friend Owner As AccordionControl
        Private _expanded As Boolean

        Public Property Name As String
        Public Property Text As String
        Public Property Style As ElementStyle = ElementStyle.Group
        Public Property ContentContainer As AccordionContentContainer
        Public ReadOnly Property Elements As New List(Of AccordionControlElement)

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

    Public Class AccordionOptionsMinimizing
        Public Property AllowMinimizing As Boolean = True
        Public Property NormalWidth As Integer
    End Class

    ' Each element is a header button; an expanded element shows its sub-elements and its content container below.
    Public Class AccordionControl
        Inherits Control
        Implements ISupportInitialize

        Private _initializing As Boolean
        Private _rebuilding As Boolean
        Private _builtWidth As Integer = -1
        Private ReadOnly _body As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}

        Public Sub New()
            MyBase.Controls.Add(_body)
        End Sub

        Public ReadOnly Property Elements As New ElementList(Me)
        ''' <summary>
        ''' AnimationType is stored but ignored. Elements expand and collapse at once, without the
        ''' animation the library can play.
        ''' </summary>
        Public Property AnimationType As AnimationType
        ''' <summary>
        ''' ExpandElementMode is stored but never read, so any number of elements can stay expanded
        ''' at once. In the library, Single mode collapses the other elements when one expands.
        ''' </summary>
        Public Property ExpandElementMode As ExpandElementMode
        Public Property ScrollBarMode As ScrollBarMode
        Public ReadOnly Property OptionsMinimizing As New AccordionOptionsMinimizing()

        Public Class ElementList
            Inherits List(Of AccordionControlElement)
            Private ReadOnly _owner As AccordionControl
            Friend Sub New(owner As AccordionControl)
                _owner = owner
            End Sub
            Public Overloads Sub AddRange(items As AccordionControlElement())
                MyBase.AddRange(items)
                _owner.Rebuild()
            End Sub
        End Class

        Friend Sub Rebuild()
            ' A resize raised while the controls are rebuilt waits for the rebuild (Mono's z-order update fails inside it).
            If _initializing OrElse _rebuilding Then Return
            _rebuilding = True
            _builtWidth = ClientSize.Width
            _body.SuspendLayout()
            _body.Controls.Clear()
            For Each el In Elements
                Add(el, 0)
            Next
            _body.ResumeLayout()
            _rebuilding = False
        End Sub

        Private Sub Add(el As AccordionControlElement, level As Integer)
            el.Owner = Me
            Dim header As New Button With {.Text = el.Text, .TextAlign = ContentAlignment.MiddleLeft, .FlatStyle = FlatStyle.Flat, .Width = Math.Max(50, ClientSize.Width - 25), .Height = 30, .Margin = New Padding(level * 12, 1, 0, 1), .Font = If(el.Style = ElementStyle.Group, New Font(Font, FontStyle.Bold), Font)}
            header.FlatAppearance.BorderSize = 0
            AddHandler header.Click, Sub()
                                         If el.Elements.Count > 0 OrElse el.ContentContainer IsNot Nothing Then el.Expanded = Not el.Expanded
                                     End Sub
            _body.Controls.Add(header)
            If el.Expanded Then
                For Each child In el.Elements
                    Add(child, level + 1)
                Next
                If el.ContentContainer IsNot Nothing Then
                    el.ContentContainer.Margin = New Padding(level * 12, 0, 0, 0)
                    el.ContentContainer.Width = Math.Max(50, ClientSize.Width - 25 - level * 12)
                    _body.Controls.Add(el.ContentContainer)
                End If
            End If
        End Sub

        ' Content containers the designer adds are shown under their elements.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is AccordionContentContainer Then
                MyBase.Controls.Remove(e.Control)
                Rebuild()
            End If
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
