' Stand-in for DevExpress WinForms (simple controls): PanelControl, GroupControl (a panel with a caption bar)
' and SeparatorControl (a line).
Imports System.Drawing.Drawing2D

Namespace DevExpress.XtraEditors

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly fAppearance As New DevExpress.Utils.AppearanceObject()
        ''' <summary>
        ''' LookAndFeel is kept but never read, and paint uses system colors or the Appearance
        ''' colors, not a skin as in DevExpress.
        ''' </summary>
        Private ReadOnly fLookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Private fBorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Public Sub New()
            AddHandler fAppearance.Changed, AddressOf OnAppearanceChanged
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overridable Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            fAppearance.ApplyTo(Me)
            Invalidate()
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return fLookAndFeel
            End Get
        End Property

        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return fBorderStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                fBorderStyle = value
                Invalidate()
            End Set
        End Property

        Protected ReadOnly Property HasBorder As Boolean
            Get
                Return fBorderStyle <> DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If HasBorder Then
                Dim c As Color = If(fAppearance.Options.UseBorderColor, fAppearance.BorderColor, SystemColors.ControlDark)
                Using pen As New Pen(c)
                    e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits PanelControl

        Private ReadOnly fAppearanceCaption As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fCaptionImageOptions As New GroupCaptionImageOptions()
        Private fCaptionImage As Image

        Public Sub New()
            AddHandler fAppearanceCaption.Changed, AddressOf OnAppearanceChanged
        End Sub

        Public ReadOnly Property AppearanceCaption As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearanceCaption
            End Get
        End Property

        Public ReadOnly Property CaptionImageOptions As GroupCaptionImageOptions
            Get
                Return fCaptionImageOptions
            End Get
        End Property

        Public Property CaptionImage As Image
            Get
                Return fCaptionImage
            End Get
            Set(value As Image)
                fCaptionImage = value
                Invalidate()
            End Set
        End Property

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Dim h As Integer = CaptionFont.Height + 8
                If fCaptionImage IsNot Nothing Then h = Math.Max(h, fCaptionImage.Height + 4)
                Return h
            End Get
        End Property

        Private ReadOnly Property CaptionFont As Font
            Get
                Return If(fAppearanceCaption.Options.UseFont, fAppearanceCaption.GetFont(), Font)
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r As Rectangle = MyBase.DisplayRectangle
                Dim h As Integer = CaptionHeight
                Return New Rectangle(r.X + 2, r.Y + h, Math.Max(0, r.Width - 4), Math.Max(0, r.Height - h - 2))
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim bar As New Rectangle(0, 0, Width, CaptionHeight)
            Using b As New SolidBrush(If(fAppearanceCaption.Options.UseBackColor, fAppearanceCaption.BackColor, SystemColors.ControlLight))
                e.Graphics.FillRectangle(b, bar)
            End Using
            Dim textRect As Rectangle = New Rectangle(6, 0, Width - 12, bar.Height)
            If fCaptionImage IsNot Nothing Then
                Dim iy As Integer = (bar.Height - fCaptionImage.Height) \ 2
                If fCaptionImageOptions.Alignment = ContentAlignment.MiddleRight OrElse fCaptionImageOptions.Alignment = ContentAlignment.TopRight Then
                    e.Graphics.DrawImage(fCaptionImage, Width - fCaptionImage.Width - 6, iy)
                Else
                    e.Graphics.DrawImage(fCaptionImage, 6, iy)
                    textRect = New Rectangle(fCaptionImage.Width + 10, 0, Width - fCaptionImage.Width - 16, bar.Height)
                End If
            End If
            Dim fore As Color = If(fAppearanceCaption.Options.UseForeColor, fAppearanceCaption.ForeColor, ForeColor)
            TextRenderer.DrawText(e.Graphics, Text, CaptionFont, textRect, fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    Public Class GroupCaptionImageOptions
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleLeft
    End Class

    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize

        Private fLineColor As Color = SystemColors.ControlDark
        Private fLineStyle As DashStyle = DashStyle.Solid
        Private ReadOnly fLookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer, True)
            Size = New Size(200, 20)
        End Sub

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return fLookAndFeel
            End Get
        End Property

        ''' <summary>
        ''' Only stored: the control's size never follows it here, unlike DevExpress, where it sizes
        ''' the separator to its line and padding.
        ''' </summary>
        Public Shadows Property AutoSizeMode As Boolean

        Public Property LineColor As Color
            Get
                Return fLineColor
            End Get
            Set(value As Color)
                fLineColor = value
                Invalidate()
            End Set
        End Property

        Public Property LineStyle As DashStyle
            Get
                Return fLineStyle
            End Get
            Set(value As DashStyle)
                fLineStyle = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pen As New Pen(fLineColor)
                pen.DashStyle = fLineStyle
                ' The line is always horizontal and one pixel thick, at half the height.
                ' DevExpress's SeparatorControl also has a vertical orientation and a thickness
                ' setting, which this stub lacks.
                Dim y As Integer = Height \ 2
                e.Graphics.DrawLine(pen, Padding.Left, y, Width - Padding.Right - 1, y)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
