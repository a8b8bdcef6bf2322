' Stand-in for DevExpress (Docking2010): DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel with
' WindowsUIButton and ButtonEventArgs, and the flyouts: Customization.FlyoutDialog, Views.WindowsUI.Flyout,
' FlyoutAction, FlyoutCommand, FlyoutProperties. A flyout is a modal borderless window over its owner.
Namespace DevExpress.XtraBars.Docking2010

    Public Enum ImageLocation
        [Default]
        AboveText
        BelowText
        BeforeText
        AfterText
        MiddleCenter
    End Enum

    Public Enum ButtonStyle
        PushButton
        CheckButton
    End Enum

    Public Class WindowsUIButtonProperties
        Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties

        Public Property Caption As String Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Caption
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
        Public Property ImageLocation As ImageLocation
        ''' <summary>
        ''' A check-style button keeps its Checked value when clicked in this stub, unlike
        ''' DevExpress, where clicking a CheckButton toggles it.
        ''' </summary>
        Public Property Style As ButtonStyle
        Public Property ToolTip As String
        Public Property UseCaption As Boolean = True
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Checked As Boolean
        Public Property UseImage As Boolean = True
        Public Property Tag As Object Implements DevExpress.XtraEditors.ButtonPanel.IButtonProperties.Tag
        ''' <summary>
        ''' GroupIndex is stored but never read here, so check buttons that share a group do not
        ''' exclude each other as they do in DevExpress.
        ''' </summary>
        Public Property GroupIndex As Integer = -1
    End Class

    Public Class WindowsUIButton
        Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton

        Public Sub New()
        End Sub

        ' The designer's form: caption, image, image index, image location, style, tool tip, use caption, width,
        ' enabled, super tip, visible, checked, use image, appearance, tag, group index, use native ..., separator.
        Public Sub New(caption As String, image As Image, imageIndex As Integer, imageLocation As ImageLocation, style As ButtonStyle, toolTip As String,
                       useCaption As Boolean, width As Integer, enabled As Boolean, superTip As Object, visible As Boolean, checked As Boolean,
                       useImage As Boolean, appearance As Object, tag As Object, groupIndex As Integer, isLeft As Boolean, isSeparator As Boolean)
            With _properties
                .Caption = caption
                .Image = image
                .ImageIndex = imageIndex
                .ImageLocation = imageLocation
                .Style = style
                .ToolTip = toolTip
                .UseCaption = useCaption
                .Width = width
                .Enabled = enabled
                .Visible = visible
                .Checked = checked
                .UseImage = useImage
                .Tag = tag
                .GroupIndex = groupIndex
            End With
        End Sub

        Private ReadOnly _properties As New WindowsUIButtonProperties()

        Friend ReadOnly Property Settings As WindowsUIButtonProperties
            Get
                Return _properties
            End Get
        End Property

        Public ReadOnly Property Properties As DevExpress.XtraEditors.ButtonPanel.IButtonProperties Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton.Properties
            Get
                Return _properties
            End Get
        End Property
    End Class

    Public Class ButtonEventArgs
        Inherits EventArgs
        Public Sub New(button As WindowsUIButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As WindowsUIButton
    End Class

    Public Delegate Sub ButtonEventHandler(sender As Object, e As ButtonEventArgs)

    ' Each button is a flat WinForms button; a click raises ButtonClick with the button, then Click.
    Public Class WindowsUIButtonPanel
        Inherits Panel

        Private ReadOnly _flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .BackColor = Color.Transparent}
        Private _contentAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Private ReadOnly _tips As New ToolTip()

        Public Event ButtonClick As ButtonEventHandler

        Public Sub New()
            Controls.Add(_flow)
            Buttons = New ButtonList(Me)
        End Sub

        Public ReadOnly Property Buttons As ButtonList
        ''' <summary>
        ''' This stub takes ImageIndex glyphs from ButtonBackgroundImages, while in DevExpress that
        ''' list holds the buttons' background images.
        ''' </summary>
        Public Property ButtonBackgroundImages As ImageList
        Public Property ButtonInterval As Integer = 4

        Public Property WrapButtons As Boolean
            Get
                Return _flow.WrapContents
            End Get
            Set(value As Boolean)
                _flow.WrapContents = value
            End Set
        End Property

        Public Property ContentAlignment As ContentAlignment
            Get
                Return _contentAlignment
            End Get
            Set(value As ContentAlignment)
                _contentAlignment = value
                Rebuild()
            End Set
        End Property

        Public Class ButtonList
            Inherits List(Of DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            Private ReadOnly _owner As WindowsUIButtonPanel
            Friend Sub New(owner As WindowsUIButtonPanel)
                _owner = owner
            End Sub
            ''' <summary>
            ''' Only AddRange redraws the panel here. After Add, Remove or a change to a button's
            ''' properties, the panel stays the same until the next AddRange, resize or
            ''' ContentAlignment change. DevExpress refreshes the panel on such changes.
            ''' </summary>
            Public Overloads Sub AddRange(items As DevExpress.XtraEditors.ButtonPanel.IBaseButton())
                MyBase.AddRange(items)
                _owner.Rebuild()
            End Sub
        End Class

        Friend Sub Rebuild()
            _flow.SuspendLayout()
            _flow.Controls.Clear()
            For Each b In Buttons.OfType(Of WindowsUIButton)()
                Dim p = b.Settings
                If Not p.Visible Then Continue For
                Dim img = If(p.UseImage, p.Image, Nothing)
                If img Is Nothing AndAlso p.UseImage AndAlso p.ImageIndex >= 0 AndAlso ButtonBackgroundImages IsNot Nothing AndAlso p.ImageIndex < ButtonBackgroundImages.Images.Count Then img = ButtonBackgroundImages.Images(p.ImageIndex)
                ' BelowText and AfterText also put the image before the text in this stub, unlike
                ' DevExpress, which places the image as the value names.
                Dim btn As New Button With {.FlatStyle = FlatStyle.Flat, .Image = img, .Enabled = p.Enabled, .Tag = b, .Margin = New Padding(0, 0, ButtonInterval, 0),
                                            .Text = If(p.UseCaption OrElse img Is Nothing, p.Caption, ""), .ForeColor = ForeColor, .BackColor = Color.Transparent,
                                            .TextImageRelation = If(p.ImageLocation = ImageLocation.MiddleCenter OrElse p.ImageLocation = ImageLocation.AboveText OrElse p.ImageLocation = ImageLocation.Default, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)}
                btn.FlatAppearance.BorderSize = 0
                Dim h = Math.Max(24, _flow.ClientSize.Height - 6)
                btn.Size = New Size(If(p.Width > 0, p.Width, Math.Max(h, Math.Max(If(img Is Nothing, 0, img.Width + 12), TextRenderer.MeasureText(btn.Text, Font).Width + 16))), h)
                If Not String.IsNullOrEmpty(p.ToolTip) Then _tips.SetToolTip(btn, p.ToolTip)
                AddHandler btn.Click, Sub(s, e)
                                          RaiseEvent ButtonClick(Me, New ButtonEventArgs(b))
                                          OnClick(EventArgs.Empty)
                                      End Sub
                _flow.Controls.Add(btn)
            Next
            Dim total = _flow.Controls.Cast(Of Control)().Sum(Function(c) c.Width + c.Margin.Horizontal)
            Dim free = Math.Max(0, ClientSize.Width - total)
            Select Case _contentAlignment
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    _flow.Padding = Padding.Empty
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    _flow.Padding = New Padding(free, 0, 0, 0)
                Case Else
                    _flow.Padding = New Padding(free \ 2, 0, 0, 0)
            End Select
            _flow.ResumeLayout()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            If Buttons IsNot Nothing Then Rebuild()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            _flow.Enabled = Enabled
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views.WindowsUI

    Public Enum FlyoutStyle
        [Default]
        MessageBox
        Popup
        Office2013
    End Enum

    ''' <summary>
    ''' This class is empty in this stub, while DevExpress's Flyout has its own Action and
    ''' Properties.
    ''' </summary>
    Public Class Flyout
        Inherits Component
    End Class

    Public Class FlyoutCommand
        Public Property Text As String
        Public Property Result As DialogResult
    End Class

    Public Class FlyoutAction
        Public Property Caption As String
        Public Property Description As String
        Public ReadOnly Property Commands As New List(Of FlyoutCommand)
    End Class

    Public Class FlyoutProperties
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceDescription As New DevExpress.Utils.AppearanceObject()
        Public Property ButtonSize As Size = New Size(100, 34)
        Public Property Style As FlyoutStyle
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010.Customization

    ' Shows a control (a form or a user control) or an action modally over its owner and gives back the
    ' DialogResult: the command chosen, or the content form's DialogResult when it closes or hides.
    Public Class FlyoutDialog
        Inherits Form

        Private ReadOnly _owner As Form
        Private _contentForm As Form

        Public Sub New(owner As Form, content As Control)
            Me.New(owner)
            Dim frm = TryCast(content, Form)
            If frm IsNot Nothing Then
                _contentForm = frm
                frm.TopLevel = False
                frm.FormBorderStyle = FormBorderStyle.None
                AddHandler frm.FormClosed, Sub() EndWith(frm.DialogResult)
                AddHandler frm.VisibleChanged, Sub() If Not frm.Visible AndAlso Visible Then EndWith(frm.DialogResult)
            End If
            ClientSize = New Size(Math.Max(content.Width, 50), Math.Max(content.Height, 30))
            content.Dock = DockStyle.Fill
            Controls.Add(content)
            content.Visible = True
        End Sub

        Public Sub New(owner As Form, action As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction, props As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties)
            Me.New(owner)
            If props IsNot Nothing Then Properties = props
            Dim body As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 3, .Padding = New Padding(20)}
            Dim caption As New Label With {.Text = action.Caption, .AutoSize = True, .Font = New Font(Font.FontFamily, 14, FontStyle.Bold)}
            Dim desc As New Label With {.Text = action.Description, .AutoSize = True, .MaximumSize = New Size(500, 0), .Margin = New Padding(0, 10, 0, 10)}
            ' Only the fore colours of the caption and description and the back colour of
            ' Appearance are applied here. Fonts and the other appearance settings are ignored,
            ' unlike DevExpress.
            If Properties.AppearanceCaption.Options.UseForeColor Then caption.ForeColor = Properties.AppearanceCaption.ForeColor
            If Properties.AppearanceDescription.Options.UseForeColor Then desc.ForeColor = Properties.AppearanceDescription.ForeColor
            If Properties.Appearance.Options.UseBackColor Then BackColor = Properties.Appearance.BackColor
            Dim buttons As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.LeftToRight}
            For Each c In action.Commands
                Dim cmd = c
                Dim b As New Button With {.Text = cmd.Text, .Size = Properties.ButtonSize, .FlatStyle = FlatStyle.Flat}
                AddHandler b.Click, Sub() EndWith(cmd.Result)
                buttons.Controls.Add(b)
            Next
            body.Controls.Add(caption, 0, 0)
            body.Controls.Add(desc, 0, 1)
            body.Controls.Add(buttons, 0, 2)
            Controls.Add(body)
            ClientSize = New Size(Math.Max(360, Math.Max(desc.PreferredSize.Width, buttons.PreferredSize.Width) + 40), caption.PreferredHeight + desc.PreferredHeight + Properties.ButtonSize.Height + 80)
        End Sub

        Private Sub New(owner As Form)
            _owner = owner
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            KeyPreview = True
            StartPosition = If(owner Is Nothing, FormStartPosition.CenterScreen, FormStartPosition.CenterParent)
        End Sub

        Public Property Properties As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties()

        Private Sub EndWith(result As DialogResult)
            If Not Visible Then Return
            DialogResult = If(result = DialogResult.None, DialogResult.Cancel, result)
            Close()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Escape AndAlso Not e.Handled Then EndWith(DialogResult.Cancel)
        End Sub

        ' The popup style sits centred over the owner with a frame; the others cover the owner's width.
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If _owner IsNot Nothing AndAlso _owner.Visible Then
                If Properties.Style <> DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup AndAlso Properties.Style <> DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox Then
                    Width = Math.Max(Width, _owner.Width)
                End If
                Location = New Point(_owner.Left + (_owner.Width - Width) \ 2, _owner.Top + (_owner.Height - Height) \ 2)
            End If
        End Sub

        ' A modal window disables the other open forms; the hosted content form is part of this one.
        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            If _contentForm IsNot Nothing Then _contentForm.Enabled = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub

        Public Shadows Function ShowDialog() As DialogResult
            Return MyBase.ShowDialog(_owner)
        End Function

        Public Overloads Shared Function Show(owner As Form, action As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction, properties As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties) As DialogResult
            Using dlg As New FlyoutDialog(owner, action, properties)
                Return dlg.ShowDialog()
            End Using
        End Function
    End Class

End Namespace
