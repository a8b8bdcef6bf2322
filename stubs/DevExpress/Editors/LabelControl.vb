' Stand-in for DevExpress WinForms (simple controls): LabelControl and HyperlinkLabelControl, labels that show
' their text with the Appearance settings (HTML tags shown plainly, without the tags).
Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Derives here from the WinForms Label, unlike DevExpress, whose LabelControl is a DevExpress
    ''' base control rather than a Label, so in this stub it carries every Label member as well.
    ''' </summary>
    Public Class LabelControl
        Inherits Label

        Private ReadOnly fAppearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fAppearanceHovered As New DevExpress.Utils.AppearanceObject()
        Private fAutoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Private fAllowHtmlString As Boolean
        Private fHovered As Boolean

        Public Sub New()
            AutoSize = True
            AddHandler fAppearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            fAppearance.ApplyTo(Me)
            TextAlign = fAppearance.GetContentAlignment(ContentAlignment.TopLeft)
            If fAppearance.Options.UseImage Then Image = fAppearance.Image
            Invalidate()
        End Sub

        ' The updater sets its labels from a worker thread (CheckForIllegalCrossThreadCalls off), which
        ' WinForms on Windows tolerates and Mono's does not: the text goes through the UI thread.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If InvokeRequired AndAlso IsHandleCreated Then
                    BeginInvoke(New Action(Of String)(AddressOf SetText), value)
                Else
                    SetText(value)
                End If
            End Set
        End Property

        Private Sub SetText(value As String)
            MyBase.Text = value
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        Public ReadOnly Property AppearanceHovered As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearanceHovered
            End Get
        End Property

        ''' <summary>
        ''' These three are only stored in this stub and change nothing in how the label looks,
        ''' unlike DevExpress, where they tint the image, place it against the text and apply the
        ''' style controller's appearance.
        ''' </summary>
        Public Property AllowGlyphSkinning As DevExpress.Utils.DefaultBoolean
        Public Property ImageAlignToText As ImageAlignToText
        Public Property StyleController As IStyleController

        ''' <summary>
        ''' With this on, the stub strips the tags and draws plain text, where only a br tag turns
        ''' into a line break, unlike DevExpress, which renders formatting tags such as bold, italic
        ''' and colour.
        ''' </summary>
        Public Property AllowHtmlString As Boolean
            Get
                Return fAllowHtmlString
            End Get
            Set(value As Boolean)
                fAllowHtmlString = value
                Invalidate()
            End Set
        End Property

        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return fAutoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                fAutoSizeMode = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
                FitHeight()
            End Set
        End Property

        ' Vertical: the text wraps at the label's width and the height follows it.
        Private Sub FitHeight()
            If fAutoSizeMode <> LabelAutoSizeMode.Vertical Then Return
            Dim sz As Size = TextRenderer.MeasureText(If(fAllowHtmlString, StripHtml(Text), Text), Font, New Size(Math.Max(1, Width - Padding.Horizontal), Integer.MaxValue), TextFormatFlags.WordBreak)
            Height = Math.Max(sz.Height, FontHeight) + Padding.Vertical
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FitHeight()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            FitHeight()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            FitHeight()
        End Sub

        ' The text without its HTML tags.
        Friend Shared Function StripHtml(text As String) As String
            If String.IsNullOrEmpty(text) Then Return ""
            Dim s As String = System.Text.RegularExpressions.Regex.Replace(text, "<br\s*/?>", vbCrLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            s = System.Text.RegularExpressions.Regex.Replace(s, "</?[a-zA-Z][^>]*>", "")
            Return s.Replace("&lt;", "<").Replace("&gt;", ">").Replace("&amp;", "&")
        End Function

        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            If Not fAllowHtmlString Then Return MyBase.GetPreferredSize(proposedSize)
            Dim sz As Size = TextRenderer.MeasureText(StripHtml(Text), Font)
            Return New Size(sz.Width + Padding.Horizontal, sz.Height + Padding.Vertical)
        End Function

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            fHovered = True
            If fAppearanceHovered.Options.UseForeColor OrElse fAppearanceHovered.Options.UseBackColor Then Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            fHovered = False
            If fAppearanceHovered.Options.UseForeColor OrElse fAppearanceHovered.Options.UseBackColor Then Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim hoverFore As Boolean = fHovered AndAlso fAppearanceHovered.Options.UseForeColor
            Dim hoverBack As Boolean = fHovered AndAlso fAppearanceHovered.Options.UseBackColor
            If Not fAllowHtmlString AndAlso Not hoverFore AndAlso Not hoverBack Then
                MyBase.OnPaint(e)
                Return
            End If
            If hoverBack Then
                Using b As New SolidBrush(fAppearanceHovered.BackColor)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
            Dim t As String = If(fAllowHtmlString, StripHtml(Text), Text)
            Dim fore As Color = If(hoverFore, fAppearanceHovered.ForeColor, ForeColor)
            TextRenderer.DrawText(e.Graphics, t, Font, ClientRectangle, fore, ToTextFormat(TextAlign) Or TextFormatFlags.WordBreak)
        End Sub

        Private Shared Function ToTextFormat(a As ContentAlignment) As TextFormatFlags
            Dim f As TextFormatFlags = TextFormatFlags.Left
            Select Case a
                Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                    f = TextFormatFlags.HorizontalCenter
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    f = TextFormatFlags.Right
            End Select
            Select Case a
                Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight
                    f = f Or TextFormatFlags.VerticalCenter
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    f = f Or TextFormatFlags.Bottom
            End Select
            Return f
        End Function
    End Class

    ''' <summary>
    ''' Only sets a hand cursor and the hot-track colour in this stub, with no HyperlinkClick event
    ''' and no link handling, unlike DevExpress.
    ''' </summary>
    Public Class HyperlinkLabelControl
        Inherits LabelControl

        Public Sub New()
            Cursor = Cursors.Hand
            ForeColor = SystemColors.HotTrack
        End Sub
    End Class

End Namespace
