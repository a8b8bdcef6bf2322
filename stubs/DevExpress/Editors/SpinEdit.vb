' Stand-in for DevExpress WinForms (basic editors): SpinEdit, a number editor whose spin button (the upper or
' lower half), arrow keys and mouse wheel step the value; its EditValue is a Decimal kept within MinValue..MaxValue.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class SpinEdit
        Inherits ButtonEdit

        Private fUpperHalf As Boolean

        Public Sub New()
            MyBase.New()
            EditValue = 0D
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
            EditValue = 0D
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Dim v As Object = EditValue
                If v Is Nothing OrElse TypeOf v Is DBNull Then Return 0D
                Dim d As Decimal
                Decimal.TryParse(v.ToString(), d)
                Return d
            End Get
            Set(value As Decimal)
                EditValue = Properties.CheckRange(value)
            End Set
        End Property

        Friend Overrides Function GlyphFor(b As EditorButton) As String
            If b.Kind = ButtonPredefines.Combo OrElse b.Kind = ButtonPredefines.SpinUp OrElse b.Kind = ButtonPredefines.SpinDown Then Return "↕"
            Return MyBase.GlyphFor(b)
        End Function

        Friend Overrides Sub OnNativeButtonMouseDown(b As EditorButton, native As Control, e As MouseEventArgs)
            fUpperHalf = e.Y < native.Height \ 2
            MyBase.OnNativeButtonMouseDown(b, native, e)
        End Sub

        Protected Overrides Sub OnClickButton(e As ButtonPressedEventArgs)
            Select Case e.Button.Kind
                Case ButtonPredefines.Combo
                    DoSpin(fUpperHalf)
                Case ButtonPredefines.SpinUp
                    DoSpin(True)
                Case ButtonPredefines.SpinDown
                    DoSpin(False)
            End Select
            MyBase.OnClickButton(e)
        End Sub

        Private Sub DoSpin(up As Boolean)
            If Properties.ReadOnly Then Return
            Value = Value + If(up, Properties.Increment, -Properties.Increment)
            SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                DoSpin(e.KeyCode = Keys.Up)
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If Properties.AllowMouseWheel AndAlso (Focused OrElse ContainsFocus) Then DoSpin(e.Delta > 0)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        ''' <summary>
        ''' Increment is fixed at 1 here and cannot be set, so each spin, arrow key or wheel notch
        ''' moves the value by exactly 1. In DevExpress, RepositoryItemSpinEdit.Increment is a
        ''' public settable property whose default is 1.
        ''' </summary>
        Friend ReadOnly Increment As Decimal = 1D
        Public Property IsFloatValue As Boolean = True
        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean

        Friend Overrides ReadOnly Property DefaultButtonKind As DevExpress.XtraEditors.Controls.ButtonPredefines
            Get
                Return DevExpress.XtraEditors.Controls.ButtonPredefines.Combo
            End Get
        End Property

        ' The value kept within MinValue..MaxValue (no limits when both are 0), whole when IsFloatValue is off.
        Friend Function CheckRange(value As Decimal) As Decimal
            If Not IsFloatValue Then value = Decimal.Truncate(value)
            If MinValue <> 0D OrElse MaxValue <> 0D Then
                If value < MinValue Then value = MinValue
                If value > MaxValue Then value = MaxValue
            End If
            Return value
        End Function

        Friend Overrides Function ParseEditText(text As String) As Object
            Dim d As Decimal
            If text.Trim() = "" Then
                If AllowNullInput = DevExpress.Utils.DefaultBoolean.True Then Return Nothing
                Return 0D
            End If
            If Decimal.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return CheckRange(d)
            Return 0D
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            ' Here a non-empty EditMask always formats the displayed value. In DevExpress the mask
            ' shapes the display text only when Mask.UseMaskAsDisplayFormat is on, which is off by
            ' default; otherwise DisplayFormat applies.
            If Not String.IsNullOrEmpty(Mask.EditMask) AndAlso Not TypeOf value Is String Then Return FormatValue(value, Mask.EditMask)
            Return MyBase.GetDisplayText(value)
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.SpinEdit(Me)
        End Function
    End Class

End Namespace
