' Stand-in for DevExpress WinForms (basic editors): the buttons of a ButtonEdit (Properties.Buttons)
' and the ButtonClick event's arguments.
Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Redo
        Undo
        Combo
        Ellipsis
        Delete
        DropDown
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
        Search
        Clear
        Separator
    End Enum

    Public Class EditorButton
        Private fKind As ButtonPredefines
        Private fCaption As String = ""
        Private fVisible As Boolean = True
        Private fEnabled As Boolean = True
        Private fImage As Image

        Friend Event Changed As EventHandler

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            fKind = kind
        End Sub

        Public Sub New(image As Image)
            Me.New(ButtonPredefines.Glyph)
            fImage = image
        End Sub

        ''' <summary>
        ''' This stub takes superTip and enableImageTransparency but drops them, while DevExpress
        ''' keeps them on the button.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As DevExpress.XtraEditors.ImageLocation, image As Image, shortcut As Object, appearance As Object,
                       toolTip As String, tag As Object, superTip As Object, enableImageTransparency As Boolean)
            fKind = kind
            fCaption = If(caption, "")
            Me.Width = width
            fEnabled = enabled
            fVisible = visible
            Me.IsLeft = isLeft
            Me.ImageLocation = imageLocation
            fImage = image
            Me.Shortcut = shortcut
            Me.Appearance = appearance
            Me.ToolTip = toolTip
            Me.Tag = tag
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As DevExpress.XtraEditors.ImageLocation, image As Image, shortcut As Object, appearance As Object,
                       appearanceHovered As Object, appearancePressed As Object, appearanceDisabled As Object,
                       toolTip As String, tag As Object, superTip As Object, enableImageTransparency As Boolean)
            ' This stub drops the hovered, pressed and disabled appearances, while DevExpress
            ' keeps a separate appearance for each button state.
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image, shortcut, appearance, toolTip, tag, superTip, enableImageTransparency)
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As DevExpress.XtraEditors.ImageLocation, image As Image, imageUri As String, shortcut As Object, appearance As Object,
                       appearanceHovered As Object, appearancePressed As Object, appearanceDisabled As Object,
                       toolTip As String, tag As Object, superTip As Object, enableImageTransparency As Boolean)
            ' This stub also drops imageUri, so no image is ever loaded from it.
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image, shortcut, appearance, toolTip, tag, superTip, enableImageTransparency)
        End Sub

        Public Property Kind As ButtonPredefines
            Get
                Return fKind
            End Get
            Set(value As ButtonPredefines)
                fKind = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return fVisible
            End Get
            Set(value As Boolean)
                fVisible = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return fEnabled
            End Get
            Set(value As Boolean)
                fEnabled = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Image As Image
            Get
                Return fImage
            End Get
            Set(value As Image)
                fImage = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' These are public on a DevExpress EditorButton but Friend in this stub. Code outside the
        ''' stub can set them only through the long constructors and cannot read them back.
        ''' </summary>
        Friend Property Width As Integer = -1
        Friend Property IsLeft As Boolean
        Friend Property ImageLocation As DevExpress.XtraEditors.ImageLocation
        Friend Property Shortcut As Object
        Friend Property Appearance As Object
        Friend Property ToolTip As String
        Friend Property Tag As Object

        ' The text the button shows for its kind.
        Friend ReadOnly Property Glyph As String
            Get
                Select Case fKind
                    Case ButtonPredefines.Glyph
                        Return fCaption
                    Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down, ButtonPredefines.SpinDown
                        Return "▼"
                    Case ButtonPredefines.Up, ButtonPredefines.SpinUp
                        Return "▲"
                    Case ButtonPredefines.Left, ButtonPredefines.SpinLeft
                        Return "◄"
                    Case ButtonPredefines.Right, ButtonPredefines.SpinRight
                        Return "►"
                    Case ButtonPredefines.Ellipsis
                        Return "..."
                    Case ButtonPredefines.Delete, ButtonPredefines.Close, ButtonPredefines.Clear
                        Return "×"
                    Case ButtonPredefines.Plus
                        Return "+"
                    Case ButtonPredefines.Minus
                        Return "-"
                    Case ButtonPredefines.OK
                        Return "OK"
                    Case ButtonPredefines.Search
                        Return "?"
                    Case Else
                        Return ""
                End Select
            End Get
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits ObjectModel.Collection(Of EditorButton)

        Friend Event Changed As EventHandler

        Public Sub AddRange(buttons As EditorButton())
            For Each b As EditorButton In buttons
                Add(b)
            Next
        End Sub

        Private Sub OnButtonChanged(sender As Object, e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            AddHandler item.Changed, AddressOf OnButtonChanged
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            RemoveHandler Me(index).Changed, AddressOf OnButtonChanged
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each b As EditorButton In Me
                RemoveHandler b.Changed, AddressOf OnButtonChanged
            Next
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Private ReadOnly fButton As EditorButton

        Public Sub New(button As EditorButton)
            fButton = button
        End Sub

        Public ReadOnly Property Button As EditorButton
            Get
                Return fButton
            End Get
        End Property
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

End Namespace
