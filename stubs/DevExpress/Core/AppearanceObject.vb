' Stand-in for DevExpress (Core): DevExpress.Utils.AppearanceObject and its option objects
' (AppearanceOptions, TextOptions), SerializableAppearanceObject. Setting a value turns its Use flag on
' and raises Changed; the owning control applies the appearance (ApplyTo) to itself.
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Class AppearanceObject
        Public Event Changed As EventHandler

        Private _font As Font
        Private _foreColor As Color = Color.Empty
        Private _backColor As Color = Color.Empty
        Private _backColor2 As Color = Color.Empty
        Private _borderColor As Color = Color.Empty
        Private _gradientMode As LinearGradientMode = LinearGradientMode.Horizontal
        Private _image As Image
        Private _fontStyleDelta As FontStyle = FontStyle.Regular
        Private ReadOnly _options As AppearanceOptions
        Private ReadOnly _textOptions As TextOptions

        Private Shared _defaultFont As Font

        ''' <summary>The program-wide font of appearances that set none; setting it re-fonts the open
        ''' XtraForms that have no font of their own.</summary>
        Public Shared Property DefaultFont As Font
            Get
                Return If(_defaultFont, Control.DefaultFont)
            End Get
            Set(value As Font)
                _defaultFont = value
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Dim xf As DevExpress.XtraEditors.XtraForm = TryCast(f, DevExpress.XtraEditors.XtraForm)
                    If xf IsNot Nothing Then xf.ApplyDefaultFont()
                Next
            End Set
        End Property

        Friend Shared ReadOnly Property DefaultFontSet As Boolean
            Get
                Return _defaultFont IsNot Nothing
            End Get
        End Property

        Public Sub New()
            _options = New AppearanceOptions(Me)
            _textOptions = New TextOptions(Me)
        End Sub

        Public Property Font As Font
            Get
                If _font Is Nothing Then Return DefaultFont
                Return _font
            End Get
            Set(value As Font)
                _font = value
                _options.SetQuiet(NameOf(AppearanceOptions.UseFont), value IsNot Nothing)
                OnChanged()
            End Set
        End Property

        Public Property FontStyleDelta As FontStyle
            Get
                Return _fontStyleDelta
            End Get
            Set(value As FontStyle)
                _fontStyleDelta = value
                _options.SetQuiet(NameOf(AppearanceOptions.UseFont), True)
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                _options.SetQuiet(NameOf(AppearanceOptions.UseForeColor), Not value.IsEmpty)
                OnChanged()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                _options.SetQuiet(NameOf(AppearanceOptions.UseBackColor), Not value.IsEmpty)
                OnChanged()
            End Set
        End Property

        ''' <summary>
        ''' BackColor2 and GradientMode are only stored and raise Changed: neither ApplyTo nor
        ''' DrawString paints a gradient, unlike DevExpress, whose controls fill the background from
        ''' BackColor to BackColor2 along GradientMode.
        ''' </summary>
        Public Property BackColor2 As Color
            Get
                Return _backColor2
            End Get
            Set(value As Color)
                _backColor2 = value
                OnChanged()
            End Set
        End Property

        ''' <summary>
        ''' The border colour turns UseBorderColor on but is never put on a control or drawn in this
        ''' stub, whereas DevExpress editors paint their borders in it when UseBorderColor is on.
        ''' </summary>
        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                _options.SetQuiet(NameOf(AppearanceOptions.UseBorderColor), Not value.IsEmpty)
                OnChanged()
            End Set
        End Property

        Public Property GradientMode As LinearGradientMode
            Get
                Return _gradientMode
            End Get
            Set(value As LinearGradientMode)
                _gradientMode = value
                OnChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                _options.SetQuiet(NameOf(AppearanceOptions.UseImage), value IsNot Nothing)
                OnChanged()
            End Set
        End Property

        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _textOptions
            End Get
        End Property

        ''' <summary>The font with FontStyleDelta added (what a control shows when UseFont is on).</summary>
        Public Function GetFont() As Font
            Return GetFont(Font)
        End Function

        ''' <summary>This appearance's font, or the given one where none is set, with FontStyleDelta added.</summary>
        Public Function GetFont(ByVal baseFont As Font) As Font
            Dim f As Font = If(_font, baseFont)
            If f Is Nothing Then f = Control.DefaultFont
            If _fontStyleDelta <> FontStyle.Regular AndAlso (f.Style And _fontStyleDelta) <> _fontStyleDelta Then
                Return New Font(f, f.Style Or _fontStyleDelta)
            End If
            Return f
        End Function

        ''' <summary>Puts the used font and colours on the control (values never set leave the control's own).</summary>
        Public Sub ApplyTo(ByVal ctrl As Control)
            If ctrl Is Nothing Then Return
            If _options.UseFont AndAlso (_font IsNot Nothing OrElse _fontStyleDelta <> FontStyle.Regular) Then
                Dim f As Font = GetFont(ctrl.Font)
                If Not f.Equals(ctrl.Font) Then ctrl.Font = f
            End If
            If _options.UseForeColor AndAlso Not _foreColor.IsEmpty Then ctrl.ForeColor = _foreColor
            If _options.UseBackColor AndAlso Not _backColor.IsEmpty Then
                Try
                    ctrl.BackColor = _backColor
                Catch ex As ArgumentException
                    ' The control takes no transparent colour: the opaque colour stands.
                    ctrl.BackColor = Color.FromArgb(255, _backColor)
                End Try
            End If
        End Sub

        ''' <summary>The ContentAlignment the text options ask for (fallback where they say Default).</summary>
        Public Function GetContentAlignment(Optional ByVal fallback As ContentAlignment = ContentAlignment.MiddleLeft) As ContentAlignment
            Dim h As HorzAlignment = _textOptions.HAlignment
            Dim v As VertAlignment = _textOptions.VAlignment
            If Not _options.UseTextOptions Then
                h = HorzAlignment.Default
                v = VertAlignment.Default
            End If
            Dim col As Integer ' 0 left, 1 centre, 2 right
            Select Case fallback
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft : col = 0
                Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter : col = 1
                Case Else : col = 2
            End Select
            Dim row As Integer ' 0 top, 1 middle, 2 bottom
            Select Case fallback
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight : row = 0
                Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight : row = 1
                Case Else : row = 2
            End Select
            If h = HorzAlignment.Near Then col = 0
            If h = HorzAlignment.Center Then col = 1
            If h = HorzAlignment.Far Then col = 2
            If v = VertAlignment.Top Then row = 0
            If v = VertAlignment.Center Then row = 1
            If v = VertAlignment.Bottom Then row = 2
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function

        ''' <summary>A StringFormat that follows the text options (alignment, wrapping, trimming).</summary>
        Public Function GetStringFormat(Optional ByVal fallback As ContentAlignment = ContentAlignment.MiddleLeft) As StringFormat
            Dim sf As New StringFormat()
            Dim a As Integer = CInt(GetContentAlignment(fallback))
            Dim col As Integer = 0, row As Integer = 0
            For i As Integer = 0 To 11
                If a = (1 << i) Then row = i \ 4 : col = i Mod 4
            Next
            sf.Alignment = CType(col, StringAlignment)
            sf.LineAlignment = CType(row, StringAlignment)
            If _options.UseTextOptions AndAlso _textOptions.WordWrap = WordWrap.NoWrap Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
            If _options.UseTextOptions Then
                Select Case _textOptions.Trimming
                    Case Trimming.None : sf.Trimming = StringTrimming.None
                    Case Trimming.Character : sf.Trimming = StringTrimming.Character
                    Case Trimming.Word : sf.Trimming = StringTrimming.Word
                    Case Trimming.EllipsisCharacter : sf.Trimming = StringTrimming.EllipsisCharacter
                    Case Trimming.EllipsisWord : sf.Trimming = StringTrimming.EllipsisWord
                    Case Trimming.EllipsisPath : sf.Trimming = StringTrimming.EllipsisPath
                End Select
            End If
            Return sf
        End Function

        ''' <summary>Draws the text in the bounds with this appearance's font, fore colour and text options.</summary>
        Public Sub DrawString(ByVal cache As DevExpress.Utils.Drawing.GraphicsCache, ByVal text As String, ByVal bounds As Rectangle)
            Dim color As Color = If(_foreColor.IsEmpty, SystemColors.ControlText, _foreColor)
            Using brush As New SolidBrush(color), sf As StringFormat = GetStringFormat()
                cache.Graphics.DrawString(text, GetFont(), brush, bounds, sf)
            End Using
        End Sub

        Protected Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class AppearanceOptions
        Private ReadOnly _owner As AppearanceObject
        Private _useFont, _useForeColor, _useBackColor, _useBorderColor, _useTextOptions, _useImage As Boolean

        Public Sub New(ByVal owner As AppearanceObject)
            _owner = owner
        End Sub

        Friend Sub SetQuiet(ByVal name As String, ByVal value As Boolean)
            Select Case name
                Case NameOf(UseFont) : _useFont = value
                Case NameOf(UseForeColor) : _useForeColor = value
                Case NameOf(UseBackColor) : _useBackColor = value
                Case NameOf(UseBorderColor) : _useBorderColor = value
                Case NameOf(UseTextOptions) : _useTextOptions = value
                Case NameOf(UseImage) : _useImage = value
            End Select
        End Sub

        Private Sub Changed()
            If _owner IsNot Nothing Then _owner.OnChanged()
        End Sub

        Public Property UseFont As Boolean
            Get
                Return _useFont
            End Get
            Set(value As Boolean)
                _useFont = value : Changed()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return _useForeColor
            End Get
            Set(value As Boolean)
                _useForeColor = value : Changed()
            End Set
        End Property

        Public Property UseBackColor As Boolean
            Get
                Return _useBackColor
            End Get
            Set(value As Boolean)
                _useBackColor = value : Changed()
            End Set
        End Property

        Public Property UseBorderColor As Boolean
            Get
                Return _useBorderColor
            End Get
            Set(value As Boolean)
                _useBorderColor = value : Changed()
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return _useTextOptions
            End Get
            Set(value As Boolean)
                _useTextOptions = value : Changed()
            End Set
        End Property

        Public Property UseImage As Boolean
            Get
                Return _useImage
            End Get
            Set(value As Boolean)
                _useImage = value : Changed()
            End Set
        End Property
    End Class

    Public Class TextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _hAlignment As HorzAlignment = HorzAlignment.Default
        Private _vAlignment As VertAlignment = VertAlignment.Default
        Private _wordWrap As WordWrap = WordWrap.Default
        Private _trimming As Trimming = Trimming.Default

        Public Sub New(ByVal owner As AppearanceObject)
            _owner = owner
        End Sub

        Private Sub Changed()
            If _owner Is Nothing Then Return
            _owner.Options.SetQuiet(NameOf(AppearanceOptions.UseTextOptions), True)
            _owner.OnChanged()
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _hAlignment
            End Get
            Set(value As HorzAlignment)
                _hAlignment = value : Changed()
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return _vAlignment
            End Get
            Set(value As VertAlignment)
                _vAlignment = value : Changed()
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return _wordWrap
            End Get
            Set(value As WordWrap)
                _wordWrap = value : Changed()
            End Set
        End Property

        Public Property Trimming As Trimming
            Get
                Return _trimming
            End Get
            Set(value As Trimming)
                _trimming = value : Changed()
            End Set
        End Property
    End Class

End Namespace
