' Stand-in for DevExpress WinForms (basic editors): TextEdit, a one-line text editor hosting a TextBox.
' A numeric mask takes digits only and gives a Decimal edit value.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class TextEdit
        Inherits BaseEdit

        Private fTextBox As TextBox
        Private fPrompt As Label
        Private fUpdating As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            fTextBox = New TextBox With {.BorderStyle = Windows.Forms.BorderStyle.FixedSingle}
            AddHandler fTextBox.TextChanged, AddressOf TextBoxTextChanged
            AddHandler fTextBox.KeyPress, AddressOf TextBoxKeyPress
            AddHandler fTextBox.Leave, AddressOf TextBoxLeave
            ' Properties.NullValuePrompt: grey text over the empty box while the box has no focus.
            fPrompt = New Label With {.ForeColor = SystemColors.GrayText, .BackColor = SystemColors.Window,
                                      .TextAlign = ContentAlignment.MiddleLeft, .Visible = False, .AutoSize = False}
            AddHandler fPrompt.Click, Sub(s, e) fTextBox.Focus()
            AddHandler fTextBox.Enter, Sub(s, e) ShowPrompt()
            fTextBox.Controls.Add(fPrompt)
            Return fTextBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Friend ReadOnly Property TextBox As TextBox
            Get
                Return fTextBox
            End Get
        End Property

        Public Sub SelectAll()
            fTextBox.SelectAll()
        End Sub

        Public Overrides Property Text As String
            Get
                Return fTextBox.Text
            End Get
            Set(value As String)
                EditValue = value
                If EditValue Is Nothing AndAlso value IsNot Nothing Then UpdateInner()
            End Set
        End Property

        ' False where typed text becomes the value only when the user leaves the editor or presses Enter.
        Protected Overridable ReadOnly Property LiveTextValue As Boolean
            Get
                Return True
            End Get
        End Property

        Private Sub TextBoxTextChanged(sender As Object, e As EventArgs)
            If fUpdating Then Return
            If LiveTextValue Then SetEditValueFromInner(ParseText(fTextBox.Text))
            OnTextChanged(e)
        End Sub

        Protected Sub CommitText()
            If Not LiveTextValue AndAlso Not fTextBox.ReadOnly Then SetEditValueFromInner(ParseText(fTextBox.Text))
            UpdateInner()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso Not LiveTextValue Then CommitText()
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overridable Function ParseText(text As String) As Object
            Dim item As RepositoryItemTextEdit = TryCast(MyBase.Properties, RepositoryItemTextEdit)
            If item Is Nothing Then Return text
            Return item.ParseEditText(text)
        End Function

        Private Sub TextBoxKeyPress(sender As Object, e As KeyPressEventArgs)
            If e.Handled Then Return
            Dim item As RepositoryItemTextEdit = TryCast(MyBase.Properties, RepositoryItemTextEdit)
            If item Is Nothing OrElse Not item.IsNumericMask Then Return
            ' Keys are screened one character at a time. Digits, the culture's decimal separator
            ' and its negative sign pass wherever they are typed, even repeated, and pasted text
            ' is not checked. A DevExpress numeric mask instead checks the whole resulting text
            ' against the mask pattern.
            If Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) Then Return
            Dim nf As Globalization.NumberFormatInfo = Globalization.CultureInfo.CurrentCulture.NumberFormat
            If e.KeyChar.ToString() = nf.NumberDecimalSeparator OrElse e.KeyChar.ToString() = nf.NegativeSign Then Return
            e.Handled = True
        End Sub

        ' The key typed on a grid cell that opened this in-cell editor: it replaces the text, as the box takes a key.
        Friend Sub StartWithKey(key As Char)
            Dim e As New KeyPressEventArgs(key)
            TextBoxKeyPress(fTextBox, e)
            If Not e.Handled Then OnKeyPress(e)
            If e.Handled OrElse fTextBox.ReadOnly OrElse Not fTextBox.Visible Then Return
            fTextBox.Text = key
            fTextBox.SelectionStart = fTextBox.TextLength
        End Sub

        Private Sub TextBoxLeave(sender As Object, e As EventArgs)
            CommitText()
            ShowPrompt()
        End Sub

        Private Sub ShowPrompt()
            Dim item As RepositoryItemTextEdit = TryCast(MyBase.Properties, RepositoryItemTextEdit)
            Dim show As Boolean = item IsNot Nothing AndAlso Not String.IsNullOrEmpty(item.NullValuePrompt) AndAlso Not fTextBox.Focused AndAlso fTextBox.Text = ""
            If show AndAlso Not item.NullValuePromptShowForEmptyValue Then show = EditValue Is Nothing OrElse TypeOf EditValue Is DBNull
            If show Then
                fPrompt.Text = item.NullValuePrompt
                fPrompt.BackColor = fTextBox.BackColor
                fPrompt.Bounds = New Rectangle(2, 2, Math.Max(0, fTextBox.ClientSize.Width - 4), Math.Max(0, fTextBox.ClientSize.Height - 4))
            End If
            fPrompt.Visible = show
        End Sub

        Protected Overrides Sub UpdateInner()
            fUpdating = True
            Try
                Dim t As String = DisplayText
                If fTextBox.Text <> t Then
                    fTextBox.Text = t
                    OnTextChanged(EventArgs.Empty)
                End If
            Finally
                fUpdating = False
            End Try
            ShowPrompt()
        End Sub

        Protected Overrides Sub ApplyAppearance()
            MyBase.ApplyAppearance()
            Dim a As DevExpress.Utils.AppearanceObject = MyBase.Properties.Appearance
            If a.Options.UseTextOptions Then fTextBox.TextAlign = ToHorizontalAlignment(a.TextOptions.HAlignment)
            ' A text box does not take its parent's colours: give it the appearance's own.
            If a.Options.UseBackColor AndAlso Not a.BackColor.IsEmpty Then fTextBox.BackColor = Color.FromArgb(255, a.BackColor)
            If a.Options.UseForeColor AndAlso Not a.ForeColor.IsEmpty Then fTextBox.ForeColor = a.ForeColor
            Dim item As RepositoryItemTextEdit = TryCast(MyBase.Properties, RepositoryItemTextEdit)
            If item IsNot Nothing Then
                fTextBox.UseSystemPasswordChar = item.UseSystemPasswordChar
                fTextBox.PasswordChar = item.PasswordChar
            End If
        End Sub

        Protected Overrides Sub ApplyReadOnly(value As Boolean)
            fTextBox.ReadOnly = value
        End Sub
    End Class

End Namespace
