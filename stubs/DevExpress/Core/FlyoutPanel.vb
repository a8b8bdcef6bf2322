' Stand-in for DevExpress (Core): DevExpress.Utils.FlyoutPanel, FlyoutPanelControl and
' PeekFormButton. The panel stays hidden until shown: ShowPopup shows it over its owner control at the
' anchor the options name; ShowBeakForm shows it in a small borderless window at a point. A click outside closes
' the beak window always, the panel shown over its owner when Options.CloseOnOuterClick is set.
Imports DevExpress.XtraEditors.ButtonPanel

Namespace DevExpress.Utils

    Public Class FlyoutPanelOptions
        Public Property AnchorType As DevExpress.Utils.Win.PopupToolWindowAnchor = DevExpress.Utils.Win.PopupToolWindowAnchor.TopLeft
        ''' <summary>
        ''' AnimationType is never read in this stub, so the panel appears and disappears at once
        ''' instead of with the animation DevExpress plays.
        ''' </summary>
        Public Property AnimationType As DevExpress.Utils.Win.PopupToolWindowAnimation
        Public Property CloseOnOuterClick As Boolean
        Public Property HorzIndent As Integer
        Public Property VertIndent As Integer
    End Class

    Public Class FlyoutPanelBeakPanelOptions
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BeakLocation As BeakPanelBeakLocation = BeakPanelBeakLocation.Default
        ''' <summary>
        ''' Opacity is never read here, so the beak window is always fully opaque, unlike
        ''' DevExpress, which applies it to the beak panel.
        ''' </summary>
        Public Property Opacity As Integer = 255
    End Class

    Public Class FlyoutPanelButtonCollection
        Inherits List(Of IBaseButton)

        Public Shadows Sub AddRange(ByVal buttons As IBaseButton())
            MyBase.AddRange(buttons)
        End Sub
    End Class

    Public Class FlyoutPanelButtonOptions
        ''' <summary>
        ''' Buttons are only stored; this stub never shows them, whereas DevExpress draws them in a
        ''' button panel on the flyout.
        ''' </summary>
        Public ReadOnly Property Buttons As New FlyoutPanelButtonCollection()
    End Class

    Public Class FlyoutPanel
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly _options As New FlyoutPanelOptions()
        Private ReadOnly _optionsBeakPanel As New FlyoutPanelBeakPanelOptions()
        Private ReadOnly _optionsButtonPanel As New FlyoutPanelButtonOptions()
        Private _beakForm As Form
        Private _homeParent As Control
        Private _homeIndex As Integer
        Private _homeDock As DockStyle
        Private _homeLocation As Point
        Private _beakOwner As Form
        Private _outerClick As OuterClickFilter

        Public Sub New()
            MyBase.Visible = False
        End Sub

        Public ReadOnly Property Options As FlyoutPanelOptions
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property OptionsBeakPanel As FlyoutPanelBeakPanelOptions
            Get
                Return _optionsBeakPanel
            End Get
        End Property

        Public ReadOnly Property OptionsButtonPanel As FlyoutPanelButtonOptions
            Get
                Return _optionsButtonPanel
            End Get
        End Property

        ''' <summary>The control the panel shows over (ShowPopup) or next to (ShowBeakForm).</summary>
        Public Property OwnerControl As Control

        ''' <summary>Shows the panel over its owner control, placed at Options.AnchorType.</summary>
        Public Sub ShowPopup()
            If _beakForm IsNot Nothing Then HideBeakForm(True)
            Dim host As Control = If(OwnerControl, Parent)
            If host Is Nothing Then Return
            If Parent IsNot host Then host.Controls.Add(Me)
            Dim sz As Size = If(AutoSize, GetPreferredSize(Size.Empty), Size)
            Size = sz
            Dim area As Rectangle = host.ClientRectangle
            Dim h As Integer = _options.HorzIndent, v As Integer = _options.VertIndent
            Dim x As Integer = (area.Width - sz.Width) \ 2
            Dim y As Integer = v
            Select Case _options.AnchorType
                Case DevExpress.Utils.Win.PopupToolWindowAnchor.TopLeft : x = h
                Case DevExpress.Utils.Win.PopupToolWindowAnchor.TopRight : x = area.Width - sz.Width - h
                Case DevExpress.Utils.Win.PopupToolWindowAnchor.Left : x = h : y = (area.Height - sz.Height) \ 2
                Case DevExpress.Utils.Win.PopupToolWindowAnchor.Right : x = area.Width - sz.Width - h : y = (area.Height - sz.Height) \ 2
                Case DevExpress.Utils.Win.PopupToolWindowAnchor.Center : y = (area.Height - sz.Height) \ 2
                Case DevExpress.Utils.Win.PopupToolWindowAnchor.Bottom : y = area.Height - sz.Height - v
                Case DevExpress.Utils.Win.PopupToolWindowAnchor.Manual : x = Left : y = Top
            End Select
            Location = New Point(Math.Max(0, x), Math.Max(0, y))
            Visible = True
            BringToFront()
            If _options.CloseOnOuterClick Then WatchOuterClick()
        End Sub

        Public Sub HidePopup()
            If _beakForm IsNot Nothing Then
                HideBeakForm(True)
            Else
                StopOuterClick()
                Visible = False
            End If
        End Sub

        Private Function IsOutside(ByVal c As Control) As Boolean
            If c Is Me OrElse Contains(c) Then Return False
            If _beakForm Is Nothing Then Return True
            Dim f As Form = TryCast(c.TopLevelControl, Form)
            If f Is Nothing Then Return False
            Return Not OuterClickFilter.Owns(_beakForm, f)
        End Function

        Private Sub WatchOuterClick()
            StopOuterClick()
            Dim filter As OuterClickFilter = Nothing
            filter = New OuterClickFilter(AddressOf IsOutside, Sub(c) c.BeginInvoke(New Action(Sub() CloseOnOuterClick(filter))))
            _outerClick = filter
            Application.AddMessageFilter(_outerClick)
        End Sub

        Private Sub StopOuterClick()
            If _outerClick Is Nothing Then Return
            Application.RemoveMessageFilter(_outerClick)
            _outerClick = Nothing
        End Sub

        Private Sub CloseOnOuterClick(ByVal filter As OuterClickFilter)
            If filter IsNot _outerClick OrElse IsDisposed Then Return
            HidePopup()
        End Sub

        ''' <summary>Shows the panel in a beak window next to the owner control.</summary>
        Public Sub ShowBeakForm()
            Dim pt As Point = Cursor.Position
            If OwnerControl IsNot Nothing Then
                Dim r As Rectangle = OwnerControl.RectangleToScreen(OwnerControl.ClientRectangle)
                Select Case _optionsBeakPanel.BeakLocation
                    Case BeakPanelBeakLocation.Left, BeakPanelBeakLocation.West : pt = New Point(r.Right, r.Top + r.Height \ 2)
                    Case BeakPanelBeakLocation.Right : pt = New Point(r.Left, r.Top + r.Height \ 2)
                    Case BeakPanelBeakLocation.Bottom, BeakPanelBeakLocation.BottomLeft, BeakPanelBeakLocation.BottomRight : pt = New Point(r.Left + r.Width \ 2, r.Top)
                    Case Else : pt = New Point(r.Left + r.Width \ 2, r.Bottom)
                End Select
            End If
            ShowBeakForm(pt, False)
        End Sub

        Public Sub ShowBeakForm(ByVal location As Point)
            ShowBeakForm(location, False)
        End Sub

        ''' <summary>Shows the panel in a beak window whose beak points at the screen location.</summary>
        Public Sub ShowBeakForm(ByVal location As Point, ByVal immediate As Boolean)
            If _beakForm IsNot Nothing Then HideBeakForm(True)
            _homeParent = Parent
            _homeDock = Dock
            _homeLocation = Me.Location
            If _homeParent IsNot Nothing Then _homeIndex = _homeParent.Controls.GetChildIndex(Me)
            Dim sz As Size = If(AutoSize, GetPreferredSize(Size.Empty), Size)
            Dim f As New Form() With {
                .FormBorderStyle = FormBorderStyle.None,
                .ShowInTaskbar = False,
                .StartPosition = FormStartPosition.Manual,
                .TopMost = True,
                .Padding = New Padding(1),
                .ClientSize = New Size(sz.Width + 2, sz.Height + 2)}
            f.BackColor = If(_optionsBeakPanel.BorderColor.IsEmpty, SystemColors.ControlDark, _optionsBeakPanel.BorderColor)
            If Not _optionsBeakPanel.BackColor.IsEmpty Then BackColor = _optionsBeakPanel.BackColor
            ' The beak's length keeps the window off the point itself.
            Const gap As Integer = 10
            Dim x As Integer, y As Integer
            Select Case _optionsBeakPanel.BeakLocation
                Case BeakPanelBeakLocation.Left, BeakPanelBeakLocation.West : x = location.X + gap : y = location.Y - f.Height \ 2
                Case BeakPanelBeakLocation.Right : x = location.X - f.Width - gap : y = location.Y - f.Height \ 2
                Case BeakPanelBeakLocation.Bottom : x = location.X - f.Width \ 2 : y = location.Y - f.Height - gap
                Case BeakPanelBeakLocation.BottomLeft : x = location.X : y = location.Y - f.Height - gap
                Case BeakPanelBeakLocation.BottomRight : x = location.X - f.Width : y = location.Y - f.Height - gap
                Case BeakPanelBeakLocation.TopLeft : x = location.X : y = location.Y + gap
                Case BeakPanelBeakLocation.TopRight : x = location.X - f.Width : y = location.Y + gap
                Case Else : x = location.X - f.Width \ 2 : y = location.Y + gap
            End Select
            Dim screen As Rectangle = System.Windows.Forms.Screen.FromPoint(location).WorkingArea
            x = Math.Max(screen.Left, Math.Min(x, screen.Right - f.Width))
            y = Math.Max(screen.Top, Math.Min(y, screen.Bottom - f.Height))
            f.Location = New Point(x, y)
            Dock = DockStyle.Fill
            f.Controls.Add(Me)
            Visible = True
            _beakForm = f
            Dim owner As Form = If(OwnerControl IsNot Nothing, OwnerControl.FindForm(), If(_homeParent IsNot Nothing, _homeParent.FindForm(), Nothing))
            If owner IsNot Nothing AndAlso owner IsNot f Then
                _beakOwner = owner
                AddHandler owner.FormClosed, AddressOf BeakOwnerClosed
                f.Show(owner)
            Else
                f.Show()
            End If
            WatchOuterClick()
        End Sub

        Private Sub BeakOwnerClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
            HideBeakForm(True)
        End Sub

        ''' <summary>Closes the beak window and puts the panel back where it was (hidden).</summary>
        Public Sub HideBeakForm(ByVal immediate As Boolean)
            Dim f As Form = _beakForm
            If f Is Nothing Then Return
            _beakForm = Nothing
            StopOuterClick()
            If _beakOwner IsNot Nothing Then
                RemoveHandler _beakOwner.FormClosed, AddressOf BeakOwnerClosed
                _beakOwner = Nothing
            End If
            Visible = False
            f.Controls.Remove(Me)
            Dock = _homeDock
            Location = _homeLocation
            If _homeParent IsNot Nothing AndAlso Not _homeParent.IsDisposed Then
                _homeParent.Controls.Add(Me)
                _homeParent.Controls.SetChildIndex(Me, _homeIndex)
            End If
            f.Close()
            f.Dispose()
        End Sub

        Public Sub HideBeakForm()
            HideBeakForm(False)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A mouse button pressed on a window of the program outside a shown window (a flyout panel, its beak window and the
    ' windows they own, such as a drop-down of an editor in them; an editor's drop-down) calls back with the control
    ' under the mouse before that control gets the press.
    Friend Class OuterClickFilter
        Implements IMessageFilter

        Private ReadOnly _isOutside As Func(Of Control, Boolean)
        Private ReadOnly _onOuterClick As Action(Of Control)

        Public Sub New(ByVal isOutside As Func(Of Control, Boolean), ByVal onOuterClick As Action(Of Control))
            _isOutside = isOutside
            _onOuterClick = onOuterClick
        End Sub

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Select Case m.Msg
                Case &H201, &H204, &H207, &HA1, &HA4, &HA7
                    Dim c As Control = Control.FromChildHandle(m.HWnd)
                    If c IsNot Nothing AndAlso _isOutside(c) Then _onOuterClick(c)
            End Select
            Return False
        End Function

        ' True where the form is the window or a window it owns, at any depth.
        Friend Shared Function Owns(ByVal window As Form, ByVal f As Form) As Boolean
            Do While f IsNot Nothing
                If f Is window Then Return True
                f = f.Owner
            Loop
            Return False
        End Function
    End Class

    ''' <summary>The content panel inside a FlyoutPanel.</summary>
    Public Class FlyoutPanelControl
        Inherits DevExpress.XtraEditors.PanelControl

        Public Property FlyoutPanel As FlyoutPanel
    End Class

    Public Class PeekFormButtonProperties
        Implements IButtonProperties

        Public Property Caption As String Implements IButtonProperties.Caption
        Public Property Tag As Object Implements IButtonProperties.Tag
        Public Property Image As Image
    End Class

    ''' <summary>A button of a flyout panel's button panel.</summary>
    Public Class PeekFormButton
        Implements IBaseButton

        Private ReadOnly _properties As New PeekFormButtonProperties()

        Public Sub New(ByVal caption As String, ByVal image As Image)
            _properties.Caption = caption
            _properties.Image = image
        End Sub

        Public ReadOnly Property Properties As IButtonProperties Implements IBaseButton.Properties
            Get
                Return _properties
            End Get
        End Property
    End Class

End Namespace
