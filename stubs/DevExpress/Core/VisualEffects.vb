' Stand-in for DevExpress (part 1, Core): DevExpress.Utils.VisualEffects (AdornerUIManager, Badge).
' The manager keeps its badges and their settings; badges on bar items are not painted.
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
    End Class

    Public Class AdornerUIManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _elements As New List(Of AdornerElement)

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

        Public Sub EndUpdate()
            If _updateCount > 0 Then _updateCount -= 1
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
