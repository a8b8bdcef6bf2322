' Stand-in for DevExpress (Core): DevExpress.Utils.Behaviors (BehaviorManager, Behavior,
' StubGlyphBehavior), the stub-glyph options and behavior sources. The manager keeps the behaviors
' set on each component; stub glyphs (letter images for items without one) are not drawn.
Namespace DevExpress.Utils.Behaviors

    Public Class Behavior
    End Class

    Public Class BehaviorManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _behaviors As New Dictionary(Of Object, Behavior())

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetBehaviors(ByVal target As Object, ByVal behaviors As Behavior())
            If target Is Nothing Then Return
            _behaviors(target) = behaviors
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Behaviors.Common

    Public NotInheritable Class StubGlyphBehavior
        Private Sub New()
        End Sub

        ''' <summary>
        ''' All three arguments are ignored and a bare Behavior comes back, so no letter glyph is
        ''' ever made, where DevExpress builds the glyph behavior from the source type, options and
        ''' size.
        ''' </summary>
        Public Shared Function Create(ByVal sourceType As Type, ByVal options As DevExpress.Utils.Drawing.StubGlyphOptions, ByVal glyphSize As Size) As DevExpress.Utils.Behaviors.Behavior
            Return New DevExpress.Utils.Behaviors.Behavior()
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    Public Enum GlyphBackgroundType
        Square = 0
        Circle = 1
        CircleFilled = 2
        Ellipse = 3
        Colored = 4
    End Enum

    Public Enum GlyphTextSymbolCount
        One = 1
        Two = 2
    End Enum

    Public Class StubGlyphOptions
        Public Property LetterCount As GlyphTextSymbolCount = GlyphTextSymbolCount.Two
        Public Property Type As GlyphBackgroundType = GlyphBackgroundType.Square
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Behaviors

    Public Class StubGlyphBehaviorSourceForImageComboBox
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.BehaviorSource

    Public Class StubGlyphBehaviorSourceForGridColumn
    End Class

End Namespace
