' Stand-in for DevExpress (Core): DevExpress.LookAndFeel (UserLookAndFeel, LookAndFeelStyle,
' DefaultLookAndFeel). Skins are not drawn: the objects keep the skin name and style they are given.
Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    Public Class UserLookAndFeel
        Private Shared ReadOnly _default As New UserLookAndFeel()
        Private _skinName As String = "DevExpress Style"
        Private _style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Private _useDefaultLookAndFeel As Boolean = True
        Private _useWindowsXPTheme As Boolean

        ''' <summary>The program-wide look and feel.</summary>
        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return _default
            End Get
        End Property

        Public Property SkinName As String
            Get
                If _useDefaultLookAndFeel AndAlso Me IsNot _default Then Return _default.SkinName
                Return _skinName
            End Get
            Set(value As String)
                _skinName = value
            End Set
        End Property

        Public Property Style As LookAndFeelStyle
            Get
                Return _style
            End Get
            Set(value As LookAndFeelStyle)
                _style = value
            End Set
        End Property

        Public Property UseDefaultLookAndFeel As Boolean
            Get
                Return _useDefaultLookAndFeel
            End Get
            Set(value As Boolean)
                _useDefaultLookAndFeel = value
            End Set
        End Property

        Public Property UseWindowsXPTheme As Boolean
            Get
                Return _useWindowsXPTheme
            End Get
            Set(value As Boolean)
                _useWindowsXPTheme = value
            End Set
        End Property

        ''' <summary>Selects the skin by name (kept as SkinName; nothing else changes).</summary>
        Public Sub SetSkinStyle(ByVal skinName As String)
            ' Only the style and the name are stored here, so an instance other than Default whose
            ' UseDefaultLookAndFeel is still True goes on reporting Default's SkinName; in
            ' DevExpress, SetSkinStyle also turns UseDefaultLookAndFeel off.
            _style = LookAndFeelStyle.Skin
            Me.SkinName = skinName
        End Sub
    End Class

    ''' <summary>Component that holds the program-wide look and feel (UserLookAndFeel.Default).</summary>
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class

End Namespace
