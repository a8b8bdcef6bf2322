' Stand-in for DevExpress WinForms (drop-down editors): PopupBaseEdit, the root of the editors that drop down
' a window under themselves (the Combo button, Alt+Down or F4 opens it), and the drop-down window itself.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class PopupBaseEdit
        Inherits ButtonEdit

        Private fPopup As PopupWindow
        Private fClosedAt As Date
        Private fPopupParent As Control
        Private fPopupOwner As Form
        Private fOuterClick As DevExpress.Utils.OuterClickFilter

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return CType(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property

        Friend ReadOnly Property IsPopupOpen As Boolean
            Get
                Return fPopup IsNot Nothing AndAlso fPopup.Visible
            End Get
        End Property

        ' The control the drop-down window shows; Nothing when there is nothing to drop down.
        Friend Overridable Function CreatePopupControl() As Control
            Return Nothing
        End Function

        ' Called when the drop-down window is shown, to focus its content.
        Friend Overridable Sub OnPopupShown(content As Control)
            content.Focus()
        End Sub

        Friend Sub ShowPopup()
            If IsPopupOpen OrElse Properties.ReadOnly OrElse Not Enabled Then Return
            ' A click on the button that closed the window must not open it again at once.
            If (Date.Now - fClosedAt).TotalMilliseconds < 200 Then Return
            Dim content As Control = CreatePopupControl()
            If content Is Nothing Then Return
            fPopup = New PopupWindow(content)
            fPopupParent = Parent
            AddHandler fPopup.FormClosed, AddressOf PopupClosed
            Dim screenPos As Point = PointToScreen(New Point(0, Height))
            Dim area As Rectangle = Screen.FromControl(Me).WorkingArea
            If screenPos.Y + fPopup.Height > area.Bottom Then screenPos.Y = Math.Max(area.Top, PointToScreen(Point.Empty).Y - fPopup.Height)
            If screenPos.X + fPopup.Width > area.Right Then screenPos.X = Math.Max(area.Left, area.Right - fPopup.Width)
            fPopup.Location = screenPos
            fPopupOwner = FindForm()
            If fPopupOwner IsNot Nothing Then AddHandler fPopupOwner.FormClosed, AddressOf PopupOwnerClosed
            fOuterClick = New DevExpress.Utils.OuterClickFilter(AddressOf IsOutsidePopup, AddressOf CloseOnOuterClick)
            Application.AddMessageFilter(fOuterClick)
            fPopup.Show(fPopupOwner)
            fPopup.Activate()
            OnPopupShown(content)
        End Sub

        Friend Sub ClosePopup()
            If fPopup IsNot Nothing Then fPopup.Close()
        End Sub

        ' Outside the drop-down: a window other than it and those it owns, but for the editor's own drop-down button,
        ' whose click closes it.
        Private Function IsOutsidePopup(c As Control) As Boolean
            Dim b As EditorButton = TryCast(c.Tag, EditorButton)
            If b IsNot Nothing AndAlso (b.Kind = ButtonPredefines.Combo OrElse b.Kind = ButtonPredefines.DropDown) AndAlso Contains(c) Then Return False
            Return Not DevExpress.Utils.OuterClickFilter.Owns(fPopup, TryCast(c.TopLevelControl, Form))
        End Function

        ' A press outside the drop-down closes it before the press lands, keeping what the editor keeps on such a close
        ' (a memo's text), as DevExpress does: a grid click that closes the in-cell editor then posts that value.
        Private Sub CloseOnOuterClick(c As Control)
            If Not IsPopupOpen Then Return
            AcceptPopup(fPopup.Content)
            ClosePopup()
        End Sub

        Friend Overridable Sub AcceptPopup(content As Control)
        End Sub

        Private Sub PopupOwnerClosed(sender As Object, e As FormClosedEventArgs)
            ClosePopup()
        End Sub

        ' The drop-down window gave back its content: dispose of it unless the editor keeps it.
        Friend Overridable Sub OnPopupClosed(content As Control)
            content.Dispose()
        End Sub

        Private Sub PopupClosed(sender As Object, e As FormClosedEventArgs)
            Dim hadFocus As Boolean = fPopup.Content.ContainsFocus
            Application.RemoveMessageFilter(fOuterClick)
            If fPopupOwner IsNot Nothing Then RemoveHandler fPopupOwner.FormClosed, AddressOf PopupOwnerClosed
            fPopupOwner = Nothing
            OnPopupClosed(fPopup.Content)
            fPopup = Nothing
            fClosedAt = Date.Now
            ' The closed drop-down keeps no focus: it goes back to the editor, or, where the editor went away meanwhile
            ' (an in-cell editor the grid closed while the pick changed the value), to the control it was in.
            If TextBox.CanFocus Then
                TextBox.Focus()
            ElseIf (hadFocus OrElse IsDisposed) AndAlso fPopupParent IsNot Nothing AndAlso fPopupParent.CanFocus Then
                fPopupParent.Focus()
            End If
            fPopupParent = Nothing
        End Sub

        Protected Overrides Sub OnClickButton(e As ButtonPressedEventArgs)
            If e.Button.Kind = ButtonPredefines.Combo OrElse e.Button.Kind = ButtonPredefines.DropDown Then
                If IsPopupOpen Then ClosePopup() Else ShowPopup()
            End If
            MyBase.OnClickButton(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If (e.KeyCode = Keys.Down AndAlso e.Alt) OrElse e.KeyCode = Keys.F4 Then
                ShowPopup()
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        ' Where the text cannot be edited, a click on it opens the drop-down.
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button = MouseButtons.Left AndAlso Properties.TextEditStyle <> TextEditStyles.Standard Then ShowPopup()
        End Sub
    End Class

    ' The drop-down window: a borderless window under the editor that closes when it loses focus, on a click outside it,
    ' with its editor's form or on Escape.
    Friend Class PopupWindow
        Inherits Form

        Friend ReadOnly Content As Control

        Public Sub New(content As Control)
            Me.Content = content
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            KeyPreview = True
            Padding = New Padding(1)
            BackColor = SystemColors.ControlDark
            ClientSize = New Size(content.Width + 2, content.Height + 2)
            content.Dock = DockStyle.Fill
            Controls.Add(content)
        End Sub

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            Controls.Remove(Content)
            MyBase.OnFormClosed(e)
        End Sub

        Protected Overrides Sub OnDeactivate(e As EventArgs)
            MyBase.OnDeactivate(e)
            BeginInvoke(New Action(AddressOf Close))
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Escape Then
                e.Handled = True
                Close()
            End If
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit

        Public Property ShowPopupShadow As Boolean = True
        Public Property PopupSizeable As Boolean = True
        Public Property ImmediatePopup As Boolean

        Private ReadOnly fAppearanceDropDown As New DevExpress.Utils.AppearanceObject()

        Public ReadOnly Property AppearanceDropDown As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearanceDropDown
            End Get
        End Property

        Friend Overrides ReadOnly Property DefaultButtonKind As DevExpress.XtraEditors.Controls.ButtonPredefines
            Get
                Return DevExpress.XtraEditors.Controls.ButtonPredefines.Combo
            End Get
        End Property

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.PopupBaseEdit(Me)
        End Function
    End Class

End Namespace
