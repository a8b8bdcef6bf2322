' Stand-in for DevExpress WinForms (basic editors): ButtonEdit, a TextEdit with buttons at its side
' (Properties.Buttons); a click raises ButtonClick with the button pressed.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ButtonEdit
        Inherits TextEdit

        Private fButtonPanel As Panel
        Private fBuilt As Boolean

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            Dim box As Control = MyBase.CreateInnerControl()
            Dim host As New Panel()
            fButtonPanel = New Panel With {.Dock = DockStyle.Right, .Width = 0}
            box.Dock = DockStyle.Fill
            host.Controls.Add(box)
            host.Controls.Add(fButtonPanel)
            Return host
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        ' The focus goes on to the text box, not only to the panel that holds it beside the buttons (typed keys would be lost).
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If TextBox.CanFocus AndAlso Not TextBox.Focused Then TextBox.Focus()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Not fBuilt Then BuildButtons()
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            If fBuilt Then BuildButtons()
        End Sub

        ' Shows one native button for each visible editor button.
        Private Sub BuildButtons()
            Dim item As RepositoryItemButtonEdit = Properties
            If item Is Nothing Then Return
            fBuilt = True
            item.EnsureDefaultButton()
            For Each c As Control In fButtonPanel.Controls
                c.Dispose()
            Next
            fButtonPanel.Controls.Clear()
            Dim total As Integer = 0
            For Each b As EditorButton In item.Buttons
                If Not b.Visible Then Continue For
                ' DevExpress paints editor buttons inside the editor itself; here each visible
                ' button is a separate native Button docked in a side panel, with TabStop off so
                ' Tab skips it.
                Dim nb As New EditorButtonControl With {.Dock = DockStyle.Right, .TabStop = False,
                                                        .Enabled = b.Enabled, .Tag = b, .Glyph = GlyphFor(b), .GlyphImage = b.Image}
                nb.Width = ButtonWidth(b, nb.Glyph, nb.Font)
                AddHandler nb.MouseDown, AddressOf NativeButtonMouseDown
                AddHandler nb.Click, AddressOf NativeButtonClick
                fButtonPanel.Controls.Add(nb)
                nb.SendToBack()
                total += nb.Width
            Next
            fButtonPanel.Width = total
            Dim box As TextBox = TextBox
            Select Case item.TextEditStyle
                Case TextEditStyles.HideTextEditor
                    box.Visible = False
                Case TextEditStyles.DisableTextEditor
                    box.Visible = True
                    box.ReadOnly = True
                Case Else
                    box.Visible = True
                    box.ReadOnly = item.ReadOnly
            End Select
        End Sub

        Private Shared Function ButtonWidth(b As EditorButton, glyph As String, font As Font) As Integer
            Return If(b.Width > 0, b.Width, Math.Max(20, If(b.Image IsNot Nothing, b.Image.Width + 6, TextRenderer.MeasureText(glyph, font).Width + 8)))
        End Function

        ' Draws the visible buttons at the right of a grid cell as this editor shows them (the grid's focused cell);
        ' gives where the buttons begin.
        Friend Function DrawButtons(g As Graphics, cell As Rectangle) As Integer
            Properties.EnsureDefaultButton()
            Dim x As Integer = cell.Right
            For Each b As EditorButton In Properties.Buttons.Reverse()
                If Not b.Visible Then Continue For
                Dim glyph As String = GlyphFor(b)
                Dim w As Integer = Math.Min(ButtonWidth(b, glyph, Font), x - cell.X)
                x -= w
                Dim r As New Rectangle(x, cell.Y, w, cell.Height)
                ControlPaint.DrawButton(g, r, If(b.Enabled, ButtonState.Normal, ButtonState.Inactive))
                If b.Image IsNot Nothing Then
                    g.DrawImage(b.Image, r.X + (r.Width - b.Image.Width) \ 2, r.Y + (r.Height - b.Image.Height) \ 2, b.Image.Width, b.Image.Height)
                ElseIf glyph <> "" Then
                    TextRenderer.DrawText(g, glyph, Font, r, If(b.Enabled, SystemColors.ControlText, SystemColors.GrayText),
                                          TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
                End If
            Next
            Return x
        End Function

        Private Sub NativeButtonMouseDown(sender As Object, e As MouseEventArgs)
            Dim native As Control = CType(sender, Control)
            OnNativeButtonMouseDown(CType(native.Tag, EditorButton), native, e)
        End Sub

        Friend Overridable Sub OnNativeButtonMouseDown(b As EditorButton, native As Control, e As MouseEventArgs)
        End Sub

        ' The text a native button shows for an editor button.
        Friend Overridable Function GlyphFor(b As EditorButton) As String
            Return b.Glyph
        End Function

        Private Sub NativeButtonClick(sender As Object, e As EventArgs)
            Dim b As EditorButton = CType(CType(sender, Control).Tag, EditorButton)
            PerformClick(b)
        End Sub

        Friend Sub PerformClick(button As EditorButton)
            OnClickButton(New ButtonPressedEventArgs(button))
        End Sub

        ''' <summary>
        ''' DevExpress also raises ButtonPressed when a button goes down; this stub raises only
        ''' ButtonClick, first on the editor and then on its repository item.
        ''' </summary>
        Protected Overridable Sub OnClickButton(e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
    End Class

    ' The native button that shows an editor button: its glyph or image drawn in the middle.
    Friend Class EditorButtonControl
        Inherits Button

        Friend Glyph As String = ""
        Friend GlyphImage As Image

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            If GlyphImage IsNot Nothing Then
                pevent.Graphics.DrawImage(GlyphImage, (Width - GlyphImage.Width) \ 2, (Height - GlyphImage.Height) \ 2, GlyphImage.Width, GlyphImage.Height)
            ElseIf Glyph <> "" Then
                TextRenderer.DrawText(pevent.Graphics, Glyph, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
            End If
        End Sub
    End Class

End Namespace
