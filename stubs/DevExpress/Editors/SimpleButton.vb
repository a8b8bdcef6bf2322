' Stand-in for DevExpress WinForms (simple controls): SimpleButton and DropDownButton, buttons that show
' the Appearance settings; a DropDownButton opens its DropDownControl (a popup menu) from its arrow.
Namespace DevExpress.XtraEditors

    Public Class SimpleButton
        Inherits Button

        Private ReadOnly fAppearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fAppearanceHovered As New DevExpress.Utils.AppearanceObject()
        ''' <summary>
        ''' Nothing here reads AppearancePressed, so a pressed button keeps its normal look, while
        ''' DevExpress paints the pressed state with these settings.
        ''' </summary>
        Private ReadOnly fAppearancePressed As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fLookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Private fAllowFocus As Boolean = True
        Private fImageLocation As ImageLocation
        Private fImageToTextAlignment As ImageAlignToText

        Public Sub New()
            UseVisualStyleBackColor = True
            AddHandler fAppearance.Changed, AddressOf OnAppearanceChanged
            AddHandler fAppearanceHovered.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            fAppearance.ApplyTo(Me)
            If fAppearance.Options.UseBackColor Then UseVisualStyleBackColor = False
            If fAppearance.Options.UseBorderColor Then
                FlatStyle = FlatStyle.Flat
                FlatAppearance.BorderColor = fAppearance.BorderColor
            End If
            If fAppearanceHovered.Options.UseBackColor Then FlatAppearance.MouseOverBackColor = fAppearanceHovered.BackColor
            If fAppearance.Options.UseImage AndAlso fAppearance.Image IsNot Nothing Then Image = fAppearance.Image
            If fAppearance.Options.UseTextOptions Then TextAlign = fAppearance.GetContentAlignment(ContentAlignment.MiddleCenter)
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        ' DevExpress draws the image beside the caption, to its left, unless told where (Mono's overlay layout
        ' also leaves no room for the caption in a button of a text line's height).
        Public Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                MyBase.Image = value
                PlaceImage()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            PlaceImage()
        End Sub

        Private Sub PlaceImage()
            If fImageToTextAlignment <> ImageAlignToText.None OrElse fImageLocation <> ImageLocation.Default Then Return
            TextImageRelation = If(MyBase.Image IsNot Nothing AndAlso Text <> "", TextImageRelation.ImageBeforeText, TextImageRelation.Overlay)
        End Sub

        Public ReadOnly Property AppearanceHovered As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearanceHovered
            End Get
        End Property

        Public ReadOnly Property AppearancePressed As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearancePressed
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return fLookAndFeel
            End Get
        End Property

        Public Property AllowGlyphSkinning As DevExpress.Utils.DefaultBoolean
        ''' <summary>
        ''' Nothing here reads AllowHtmlDraw, so HTML tags in Text are drawn as plain characters;
        ''' DevExpress renders those tags when the option is True.
        ''' </summary>
        Public Property AllowHtmlDraw As DevExpress.Utils.DefaultBoolean
        Public Property ImageToTextIndent As Integer
        Public Property StyleController As IStyleController
        Public Property MenuManager As DevExpress.Utils.Menu.IDXMenuManager

        Public Property ButtonStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return fButtonStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                fButtonStyle = value
                Select Case value
                    Case DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
                        FlatStyle = FlatStyle.Flat
                        FlatAppearance.BorderSize = 0
                    Case DevExpress.XtraEditors.Controls.BorderStyles.HotFlat, DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat, DevExpress.XtraEditors.Controls.BorderStyles.Flat, DevExpress.XtraEditors.Controls.BorderStyles.Simple
                        FlatStyle = FlatStyle.Flat
                End Select
            End Set
        End Property
        Private fButtonStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Public Property AllowFocus As Boolean
            Get
                Return fAllowFocus
            End Get
            Set(value As Boolean)
                fAllowFocus = value
                SetStyle(ControlStyles.Selectable, value)
                TabStop = value
            End Set
        End Property

        Public Property ImageLocation As ImageLocation
            Get
                Return fImageLocation
            End Get
            Set(value As ImageLocation)
                fImageLocation = value
                Select Case value
                    Case ImageLocation.MiddleLeft
                        ImageAlign = ContentAlignment.MiddleLeft
                    Case ImageLocation.MiddleRight
                        ImageAlign = ContentAlignment.MiddleRight
                    Case ImageLocation.TopCenter
                        ImageAlign = ContentAlignment.TopCenter
                    Case ImageLocation.TopLeft
                        ImageAlign = ContentAlignment.TopLeft
                    Case ImageLocation.MiddleCenter
                        ImageAlign = ContentAlignment.MiddleCenter
                End Select
            End Set
        End Property

        Public Property ImageToTextAlignment As ImageAlignToText
            Get
                Return fImageToTextAlignment
            End Get
            Set(value As ImageAlignToText)
                fImageToTextAlignment = value
                Select Case value
                    Case ImageAlignToText.LeftCenter, ImageAlignToText.LeftTop, ImageAlignToText.LeftBottom
                        TextImageRelation = TextImageRelation.ImageBeforeText
                    Case ImageAlignToText.RightCenter, ImageAlignToText.RightTop, ImageAlignToText.RightBottom
                        TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageAlignToText.TopCenter, ImageAlignToText.TopLeft, ImageAlignToText.TopRight
                        TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageAlignToText.BottomCenter, ImageAlignToText.BottomLeft, ImageAlignToText.BottomRight
                        TextImageRelation = TextImageRelation.TextAboveImage
                    Case Else
                        TextImageRelation = TextImageRelation.Overlay
                End Select
            End Set
        End Property
    End Class

    Public Class DropDownButton
        Inherits SimpleButton

        Private fArrowStyle As DropDownArrowStyle

        Public Property DropDownControl As Object

        Public Property DropDownArrowStyle As DropDownArrowStyle
            Get
                Return fArrowStyle
            End Get
            Set(value As DropDownArrowStyle)
                fArrowStyle = value
                Invalidate()
            End Set
        End Property

        Private ReadOnly Property ArrowWidth As Integer
            Get
                If fArrowStyle = DropDownArrowStyle.Hide Then Return 0
                Return 16
            End Get
        End Property

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            If ArrowWidth = 0 Then Return
            Dim x As Integer = Width - ArrowWidth
            Dim cy As Integer = Height \ 2
            Using b As New SolidBrush(ForeColor)
                pevent.Graphics.FillPolygon(b, New Point() {New Point(x + 4, cy - 2), New Point(x + 12, cy - 2), New Point(x + 8, cy + 2)})
            End Using
        End Sub

        ' A click on the arrow (or anywhere when the arrow is not split off or hidden) shows the drop-down control.
        Protected Overrides Sub OnMouseUp(mevent As MouseEventArgs)
            If DropDownControl IsNot Nothing AndAlso mevent.Button = MouseButtons.Left AndAlso
               (fArrowStyle = DropDownArrowStyle.Show OrElse fArrowStyle = DropDownArrowStyle.Hide OrElse mevent.X >= Width - ArrowWidth) Then
                ShowDropDown()
                Return
            End If
            MyBase.OnMouseUp(mevent)
        End Sub

        Friend Sub ShowDropDown()
            Dim p As Point = PointToScreen(New Point(0, Height))
            Dim c As Object = DropDownControl
            If TypeOf c Is ContextMenuStrip Then
                CType(c, ContextMenuStrip).Show(p)
            ElseIf c IsNot Nothing Then
                Try
                    c.ShowPopup(p)
                Catch ex As MissingMemberException
                    If TypeOf c Is Control Then
                        Dim host As New ToolStripDropDown()
                        host.Items.Add(New ToolStripControlHost(CType(c, Control)))
                        host.Show(p)
                    End If
                End Try
            End If
        End Sub
    End Class

End Namespace
