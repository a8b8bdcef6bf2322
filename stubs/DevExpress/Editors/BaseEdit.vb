' Stand-in for DevExpress WinForms (basic editors): BaseEdit, the root of the editor controls.
' It is a Control that hosts one native WinForms control and holds the edit value.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class BaseEdit
        Inherits Control

        Private ReadOnly fProperties As RepositoryItem
        Private fEditValue As Object
        Private ReadOnly fInner As Control
        Private fStyleController As IStyleController
        Private ReadOnly fInPlace As Boolean
        Private fEntered As Boolean
        Private fBindingPush As Boolean

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        ' An editor for a given repository item (the grid's in-cell editor); Nothing makes the editor's own item.
        Friend Sub New(item As RepositoryItem)
            fInPlace = item IsNot Nothing
            If item Is Nothing Then item = CreateRepositoryItem()
            fProperties = item
            AddHandler item.PropertiesChanged, AddressOf OnPropertiesChangedHandler
            fInner = CreateInnerControl()
            If fInner IsNot Nothing Then
                fInner.Dock = DockStyle.Fill
                Controls.Add(fInner)
                HookInner(fInner)
            End If
            ' Tab and Shift+Tab go to the hosted control; Focus() still hands the focus on to it.
            SetStyle(ControlStyles.Selectable, fInner Is Nothing)
            Size = New Size(100, 20)
            AddHandler DataBindings.CollectionChanged, AddressOf DataBindingsChanged
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem()
        End Function

        ' The native control that shows and edits the value.
        Protected Overridable Function CreateInnerControl() As Control
            Return New Label With {.TextAlign = ContentAlignment.MiddleLeft}
        End Function

        ' Forwards the hosted controls' keys and clicks to this editor's own events.
        Protected Sub HookInner(c As Control)
            AddHandler c.KeyDown, AddressOf InnerKeyDown
            AddHandler c.KeyPress, AddressOf InnerKeyPress
            AddHandler c.KeyUp, AddressOf InnerKeyUp
            AddHandler c.Click, AddressOf InnerClick
            AddHandler c.DoubleClick, AddressOf InnerDoubleClick
            AddHandler c.MouseDown, AddressOf InnerMouseDown
            AddHandler c.MouseUp, AddressOf InnerMouseUp
            For Each child As Control In c.Controls
                If TypeOf child Is TextBoxBase OrElse TypeOf child Is Label OrElse TypeOf child Is PictureBox Then HookInner(child)
            Next
        End Sub

        Private Sub InnerKeyDown(sender As Object, e As KeyEventArgs)
            OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso Not e.Control AndAlso Not e.Shift AndAlso EnterMoveNextControl Then
                e.Handled = True
                e.SuppressKeyPress = True
                If Parent IsNot Nothing Then Parent.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Private Sub InnerKeyPress(sender As Object, e As KeyPressEventArgs)
            OnKeyPress(e)
        End Sub

        Private Sub InnerKeyUp(sender As Object, e As KeyEventArgs)
            OnKeyUp(e)
        End Sub

        Private Sub InnerClick(sender As Object, e As EventArgs)
            OnClick(e)
        End Sub

        Private Sub InnerDoubleClick(sender As Object, e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Private Sub InnerMouseDown(sender As Object, e As MouseEventArgs)
            OnMouseDown(e)
        End Sub

        Private Sub InnerMouseUp(sender As Object, e As MouseEventArgs)
            OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            fProperties.RaiseClick(Me, e)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            fProperties.RaiseDoubleClick(Me, e)
        End Sub

        ' A double click on a grid cell, whose first click opened this in-cell editor.
        Friend Sub PerformDoubleClick()
            OnDoubleClick(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If fInner IsNot Nothing AndAlso fInner.CanFocus Then fInner.Focus()
        End Sub

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return fProperties
            End Get
        End Property

        Public Property MenuManager As DevExpress.Utils.Menu.IDXMenuManager
        Public Property EnterMoveNextControl As Boolean

        Public Property StyleController As IStyleController
            Get
                Return fStyleController
            End Get
            Set(value As IStyleController)
                fStyleController = value
                ApplyAppearance()
            End Set
        End Property

        Public Overridable Property EditValue As Object
            Get
                Return fEditValue
            End Get
            Set(value As Object)
                Dim pushed As Boolean = fBindingPush
                fBindingPush = False
                If Object.Equals(fEditValue, value) Then Return
                ' A binding brings back the value the editor wrote, as its source's column keeps it (an id as text):
                ' that is no change.
                If pushed AndAlso fEditValue IsNot Nothing AndAlso value IsNot Nothing AndAlso fEditValue.ToString() = value.ToString() Then Return
                fEditValue = value
                UpdateInner()
                OnEditValueChanged(EventArgs.Empty)
                If Not pushed Then WriteBindings()
            End Set
        End Property

        ' A value the user entered in the hosted control: stored without rewriting the control's text.
        Protected Sub SetEditValueFromInner(value As Object)
            If Object.Equals(fEditValue, value) Then Return
            fEditValue = value
            OnEditValueChanged(EventArgs.Empty)
            WriteBindings()
        End Sub

        ' A binding of the value formats its source's value just before it puts it in the editor: that value is
        ' no edit and is not written back.
        Private Sub DataBindingsChanged(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs)
            Dim b As Binding = TryCast(e.Element, Binding)
            If e.Action = System.ComponentModel.CollectionChangeAction.Add AndAlso b IsNot Nothing AndAlso IsValueBinding(b) Then
                AddHandler b.Format, Sub(s, a) fBindingPush = True
            End If
        End Sub

        Private Shared Function IsValueBinding(b As Binding) As Boolean
            Return b.PropertyName = "EditValue" OrElse b.PropertyName = "Text"
        End Function

        ' An edit, set in code or entered, goes to the source of the value's bindings at once: a bound editor's
        ' changed value is kept in its row when the row's edit ends (Mono's bindings write it back only when
        ' the editor itself is validated).
        Private Sub WriteBindings()
            For Each b As Binding In DataBindings
                If IsValueBinding(b) AndAlso b.DataSourceUpdateMode <> DataSourceUpdateMode.Never Then
                    Try
                        b.WriteValue()
                    Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException
                        ' A value the field cannot take (letters for a number) is refused: the editor shows the field's value again.
                        b.ReadValue()
                    End Try
                End If
            Next
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            If RaisesItemEvents Then fProperties.RaiseEditValueChanged(Me, e)
        End Sub

        ' An in-cell editor tells its repository item of changes only once the user is in it: the value the grid
        ' puts in when it opens the editor is no edit.
        Friend ReadOnly Property RaisesItemEvents As Boolean
            Get
                Return Not fInPlace OrElse fEntered
            End Get
        End Property

        Protected Overrides Sub OnEnter(e As EventArgs)
            fEntered = True
            MyBase.OnEnter(e)
        End Sub

        ' Shows the edit value in the hosted control.
        Protected Overridable Sub UpdateInner()
            If fInner IsNot Nothing Then fInner.Text = DisplayText
        End Sub

        Protected Friend Overridable ReadOnly Property DisplayText As String
            Get
                Return fProperties.GetDisplayText(fEditValue)
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Private Sub OnPropertiesChangedHandler(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        ' The repository item's settings changed: show them.
        Protected Overridable Sub OnPropertiesChanged()
            ApplyAppearance()
            UpdateInner()
        End Sub

        Protected Overridable Sub ApplyAppearance()
            If fInner Is Nothing Then Return
            Dim a As DevExpress.Utils.AppearanceObject = fProperties.Appearance
            Dim s As DevExpress.Utils.AppearanceObject = Nothing
            If fStyleController IsNot Nothing Then s = fStyleController.Appearance
            If a.Options.UseFont Then
                Font = a.GetFont()
            ElseIf s IsNot Nothing AndAlso s.Options.UseFont Then
                Font = s.GetFont()
            End If
            If a.Options.UseForeColor Then
                fInner.ForeColor = a.ForeColor
            ElseIf s IsNot Nothing AndAlso s.Options.UseForeColor Then
                fInner.ForeColor = s.ForeColor
            End If
            If a.Options.UseBackColor Then
                fInner.BackColor = a.BackColor
            ElseIf s IsNot Nothing AndAlso s.Options.UseBackColor Then
                fInner.BackColor = s.BackColor
            End If
            ApplyReadOnly(fProperties.ReadOnly)
        End Sub

        Protected Overridable Sub ApplyReadOnly(value As Boolean)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then RemoveHandler fProperties.PropertiesChanged, AddressOf OnPropertiesChangedHandler
            MyBase.Dispose(disposing)
        End Sub

        Friend Shared Function ToHorizontalAlignment(a As DevExpress.Utils.HorzAlignment) As HorizontalAlignment
            Select Case a
                Case DevExpress.Utils.HorzAlignment.Center
                    Return HorizontalAlignment.Center
                Case DevExpress.Utils.HorzAlignment.Far
                    Return HorizontalAlignment.Right
                Case Else
                    Return HorizontalAlignment.Left
            End Select
        End Function
    End Class

End Namespace
