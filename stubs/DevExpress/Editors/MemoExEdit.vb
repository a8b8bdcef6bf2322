' Stand-in for DevExpress WinForms (drop-down editors): MemoExEdit, a one-line editor that drops down a
' multi-line box for the whole text (OK keeps it, Cancel or Escape drops it).
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class MemoExEdit
        Inherits PopupBaseEdit

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoExEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoExEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemMemoExEdit)
            End Get
        End Property

        Friend Overrides Function CreatePopupControl() As Control
            Dim host As New Panel With {.Size = New Size(Math.Max(Width, 250), 160)}
            ' The drop-down box always scrolls vertically and wraps words; in DevExpress the
            ' ScrollBars and WordWrap settings of RepositoryItemMemoExEdit decide both, and this
            ' stub has neither setting.
            Dim box As New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill,
                                         .Text = TextBox.Text, .Font = Font}
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 30, .FlowDirection = FlowDirection.RightToLeft}
            Dim cancel As New Button With {.Text = "Cancel", .AutoSize = True}
            Dim ok As New Button With {.Text = "OK", .AutoSize = True}
            AddHandler ok.Click, Sub(s, ev)
                                     ClosePopup()
                                     EditValue = box.Text
                                 End Sub
            AddHandler cancel.Click, Sub(s, ev) ClosePopup()
            bar.Controls.Add(cancel)
            bar.Controls.Add(ok)
            host.Controls.Add(box)
            host.Controls.Add(bar)
            host.Tag = box
            Return host
        End Function

        ' A click outside the drop-down keeps its text, as OK does.
        Friend Overrides Sub AcceptPopup(content As Control)
            EditValue = CType(content.Tag, TextBox).Text
        End Sub

        Friend Overrides Sub OnPopupShown(content As Control)
            Dim box As TextBox = CType(content.Tag, TextBox)
            box.Focus()
            box.SelectionStart = box.TextLength
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemPopupBase

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.MemoExEdit(Me)
        End Function
    End Class

    ' The settings of an image editor that drops down its picture (declared by the forms, not shown).
    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemPopupBase
    End Class

    ' The search button of a SearchControl.
    Public Class SearchButton
        Inherits DevExpress.XtraEditors.Controls.EditorButton

        Public Sub New(width As Integer, imageLocation As DevExpress.XtraEditors.ImageLocation, image As Image, enabled As Boolean, visible As Boolean)
            MyBase.New(DevExpress.XtraEditors.Controls.ButtonPredefines.Search)
            Me.Width = width
            Me.ImageLocation = imageLocation
            Me.Image = image
            Me.Enabled = enabled
            Me.Visible = visible
        End Sub
    End Class

End Namespace
