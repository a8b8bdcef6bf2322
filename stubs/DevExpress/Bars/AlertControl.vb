' Stand-in for DevExpress (bars and ribbon): DevExpress.XtraBars.Alerter.AlertControl. Show opens a
' small window with the caption, the text and the image at a corner of the owner's screen, fading in when
' asked, and the window closes by itself after AutoFormDelay milliseconds (or by its close button).

Namespace DevExpress.XtraBars.Alerter

    Public Enum AlertFormControlBoxPosition
        Top = 0
        Right = 1
    End Enum

    Public Enum AlertFormDisplaySpeed
        Slow = 0
        Moderate = 1
        Fast = 2
    End Enum

    Public Enum AlertFormLocation
        TopLeft = 0
        TopRight = 1
        BottomLeft = 2
        BottomRight = 3
    End Enum

    Public Enum AlertFormShowingEffect
        FadeIn = 0
        SlideHorizontal = 1
        SlideVertical = 2
        MoveHorizontal = 3
        MoveVertical = 4
    End Enum

    Public Class AlertControl
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' AllowHotTrack, ShowPinButton, ShowToolTips and ControlBoxPosition are stored but never
        ''' read in this stub. DevExpress uses them to lay out the alert window's buttons, so here
        ''' there is no pin button and the close button always sits at the top right.
        ''' </summary>
        Public Property AllowHotTrack As Boolean = True
        Public Property AutoHeight As Boolean
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowPinButton As Boolean = True
        Public Property ShowToolTips As Boolean = True
        Public Property ControlBoxPosition As AlertFormControlBoxPosition = AlertFormControlBoxPosition.Top
        Public Property FormDisplaySpeed As AlertFormDisplaySpeed = AlertFormDisplaySpeed.Moderate
        Public Property FormLocation As AlertFormLocation = AlertFormLocation.BottomRight
        Public Property FormShowingEffect As AlertFormShowingEffect = AlertFormShowingEffect.FadeIn
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject()

        ' How long a window stays before it closes by itself (milliseconds).
        Private Const AutoFormDelay As Integer = 7000

        Public Sub Show(owner As Form, caption As String, text As String)
            Show(owner, caption, text, False, Nothing)
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String, image As Image)
            Show(owner, caption, text, False, image)
        End Sub

        ' fitToText: the window grows to show all of the text.
        Public Sub Show(owner As Form, caption As String, text As String, fitToText As Boolean, image As Image)
            Dim w As New AlertWindow(Me, caption, text, fitToText OrElse AutoHeight, image)
            w.Open(owner)
        End Sub

        Private Class AlertWindow
            Inherits Form

            Private ReadOnly fOwner As AlertControl
            Private ReadOnly fClose As New Timer()
            Private ReadOnly fFade As New Timer With {.Interval = 30}

            Public Sub New(owner As AlertControl, caption As String, text As String, fitToText As Boolean, image As Image)
                fOwner = owner
                FormBorderStyle = FormBorderStyle.None
                ShowInTaskbar = False
                TopMost = True
                StartPosition = FormStartPosition.Manual
                BackColor = Color.White
                Padding = New Padding(8)
                Size = New Size(340, 110)

                Dim body As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .RowCount = 2, .BackColor = Color.White}
                body.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
                body.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
                body.RowStyles.Add(New RowStyle(SizeType.AutoSize))
                body.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
                If image IsNot Nothing Then
                    Dim pic As New PictureBox With {.Image = image, .SizeMode = PictureBoxSizeMode.Zoom, .Size = New Size(48, 48), .Margin = New Padding(0, 0, 8, 0)}
                    body.Controls.Add(pic, 0, 0)
                    body.SetRowSpan(pic, 2)
                End If
                Dim cap As New Label With {.Text = caption, .AutoSize = True, .Font = New Font(Font.FontFamily, 10, FontStyle.Bold)}
                If owner.AppearanceCaption.Options.UseForeColor Then cap.ForeColor = owner.AppearanceCaption.ForeColor
                If owner.AppearanceCaption.Options.UseFont Then cap.Font = owner.AppearanceCaption.Font
                Dim txt As New Label With {.Text = text, .Dock = DockStyle.Fill, .AutoSize = fitToText, .MaximumSize = New Size(260, 0)}
                body.Controls.Add(cap, 1, 0)
                body.Controls.Add(txt, 1, 1)
                Controls.Add(body)
                If owner.ShowCloseButton Then
                    Dim x As New Label With {.Text = "✕", .AutoSize = True, .Cursor = Cursors.Hand, .BackColor = Color.White}
                    AddHandler x.Click, Sub() Close()
                    Controls.Add(x)
                    x.BringToFront()
                    x.Location = New Point(Width - 22, 4)
                    x.Anchor = AnchorStyles.Top Or AnchorStyles.Right
                End If
                If fitToText Then
                    Dim needed As Integer = txt.GetPreferredSize(New Size(260, 0)).Height + cap.PreferredHeight + Padding.Vertical + 12
                    Height = Math.Max(Height, needed)
                End If
                ' AutoFormDelay is a fixed 7000 ms constant in this stub, whereas DevExpress
                ' exposes it as a settable property of AlertControl.
                fClose.Interval = Math.Max(1, owner.AutoFormDelay)
                AddHandler fClose.Tick, Sub() Close()
                AddHandler fFade.Tick, AddressOf FadeStep
            End Sub

            Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
                Get
                    Return True
                End Get
            End Property

            Public Sub Open(owner As Form)
                Dim area As Rectangle = If(owner IsNot Nothing, Screen.FromControl(owner), Screen.PrimaryScreen).WorkingArea
                Select Case fOwner.FormLocation
                    Case AlertFormLocation.TopLeft : Location = New Point(area.Left + 8, area.Top + 8)
                    Case AlertFormLocation.TopRight : Location = New Point(area.Right - Width - 8, area.Top + 8)
                    Case AlertFormLocation.BottomLeft : Location = New Point(area.Left + 8, area.Bottom - Height - 8)
                    Case Else : Location = New Point(area.Right - Width - 8, area.Bottom - Height - 8)
                End Select
                ' Only FadeIn is animated in this stub: the slide and move effects show the window
                ' at once, while DevExpress animates them.
                If fOwner.FormShowingEffect = AlertFormShowingEffect.FadeIn Then Opacity = 0.05
                Show()
                If Opacity < 1 Then fFade.Start()
                fClose.Start()
            End Sub

            Private Sub FadeStep(sender As Object, e As EventArgs)
                Dim [step] As Double = If(fOwner.FormDisplaySpeed = AlertFormDisplaySpeed.Fast, 0.25, If(fOwner.FormDisplaySpeed = AlertFormDisplaySpeed.Slow, 0.05, 0.12))
                Opacity = Math.Min(1, Opacity + [step])
                If Opacity >= 1 Then fFade.Stop()
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            End Sub

            Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
                fClose.Stop()
                fFade.Stop()
                MyBase.OnFormClosed(e)
            End Sub
        End Class
    End Class

End Namespace
