' Stand-in for DevExpress (Core): DevExpress.Utils.VisualEffects (AdornerUIManager, Badge).
' The manager keeps its badges and their settings; at the end of an update its badges on bar items are drawn by
' the items' ribbon buttons.
Namespace DevExpress.Utils.VisualEffects

    Public Class AdornerElement
        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()

        Public Property TargetElement As Object
        Public Property Visible As Boolean = True

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
    End Class

    Public Class BadgeProperties
        Public Property Location As ContentAlignment = ContentAlignment.TopRight
        Public Property Offset As Point
        Public Property Text As String = ""
        Public Property TextMargin As Padding
        Public Property ImageStretchMargins As Padding
    End Class

    Public Class Badge
        Inherits AdornerElement

        Private ReadOnly _properties As New BadgeProperties()

        Public ReadOnly Property Properties As BadgeProperties
            Get
                Return _properties
            End Get
        End Property

        ' Draws the badge at its corner of the target's bounds: its text on a filled box (coral on white by default).
        Friend Sub Paint(g As Graphics, bounds As Rectangle)
            If Not Visible OrElse _properties.Text = "" Then Return
            Dim font As Font = Appearance.GetFont()
            Dim m As Padding = _properties.TextMargin
            Dim t As Size = TextRenderer.MeasureText(_properties.Text, font, Size.Empty, TextFormatFlags.NoPadding)
            Dim box As New Rectangle(0, 0, Math.Max(t.Width + m.Horizontal + 4, t.Height + m.Vertical), t.Height + m.Vertical)
            Select Case _properties.Location
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    box.X = bounds.Left
                Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                    box.X = bounds.Left + (bounds.Width - box.Width) \ 2
                Case Else
                    box.X = bounds.Right - box.Width
            End Select
            Select Case _properties.Location
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                    box.Y = bounds.Top
                Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight
                    box.Y = bounds.Top + (bounds.Height - box.Height) \ 2
                Case Else
                    box.Y = bounds.Bottom - box.Height
            End Select
            box.Offset(_properties.Offset)
            Using b As New SolidBrush(If(Appearance.Options.UseBackColor, Appearance.BackColor, Color.Coral))
                g.FillRectangle(b, box)
            End Using
            TextRenderer.DrawText(g, _properties.Text, font, box, If(Appearance.Options.UseForeColor, Appearance.ForeColor, Color.White),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
        End Sub
    End Class

    Public Class AdornerUIManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _elements As New List(Of AdornerElement)

        ''' <summary>
        ''' Owner is kept but never read here; DevExpress draws the adorner layer over this control.
        ''' </summary>
        Public Property Owner As Control
        Private _updateCount As Integer

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Elements As List(Of AdornerElement)
            Get
                Return _elements
            End Get
        End Property

        Public Sub BeginUpdate()
            _updateCount += 1
        End Sub

        ' The bar items this manager's badges are on.
        Private ReadOnly _badged As New List(Of DevExpress.XtraBars.BarItem)

        Public Sub EndUpdate()
            If _updateCount > 0 Then _updateCount -= 1
            If _updateCount > 0 Then Return
            For Each item As DevExpress.XtraBars.BarItem In _badged
                item.Badge = Nothing
            Next
            _badged.Clear()
            For Each badge As Badge In _elements.OfType(Of Badge)()
                ' Only bar items get their badge here, so a badge whose target is a control or any
                ' other object is kept but never drawn, while DevExpress draws badges over
                ' controls too.
                Dim item As DevExpress.XtraBars.BarItem = TryCast(badge.TargetElement, DevExpress.XtraBars.BarItem)
                If item Is Nothing Then Continue For
                item.Badge = badge
                _badged.Add(item)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
