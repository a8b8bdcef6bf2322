' Stand-in for DevExpress WinForms (validation): DXValidationProvider and ConditionValidationRule.
' Validate checks every control's rule, marks the failing ones with an error icon and says whether all pass.
Namespace DevExpress.XtraEditors.DXErrorProvider

    Public Enum ValidationMode
        [Default]
        Auto
        Manual
    End Enum

    Public Enum ConditionOperator
        None
        Equals
        NotEquals
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        BeginsWith
        EndsWith
        Contains
        NotContains
        [Like]
        NotLike
        IsBlank
        IsNotBlank
        AnyOf
        NotAnyOf
    End Enum

    Public MustInherit Class ValidationRuleBase
        Public Property ErrorText As String = ""

        Public MustOverride Function Validate(control As Control, value As Object) As Boolean
    End Class

    Public Class ConditionValidationRule
        Inherits ValidationRuleBase

        Public Property ConditionOperator As ConditionOperator

        Public Overrides Function Validate(control As Control, value As Object) As Boolean
            Dim blank As Boolean = value Is Nothing OrElse TypeOf value Is DBNull OrElse value.ToString().Trim() = ""
            Select Case ConditionOperator
                Case ConditionOperator.IsNotBlank
                    Return Not blank
                Case ConditionOperator.IsBlank
                    Return blank
                ' Only the two blank tests are checked in this stub, so every other operator
                ' passes any value. The DevExpress rule compares the value with the rule's
                ' operands for those operators.
                Case Else
                    Return True
            End Select
        End Function
    End Class

    Public Class DXValidationProvider
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly fRules As New Dictionary(Of Control, ValidationRuleBase)
        Private ReadOnly fErrors As New ErrorProvider() With {.BlinkStyle = ErrorBlinkStyle.NeverBlink}
        Private fMode As ValidationMode = ValidationMode.Default

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ValidationMode As ValidationMode
            Get
                Return fMode
            End Get
            Set(value As ValidationMode)
                fMode = value
            End Set
        End Property

        Public Sub SetValidationRule(control As Control, rule As ValidationRuleBase)
            If control Is Nothing Then Return
            If rule Is Nothing Then
                fRules.Remove(control)
                fErrors.SetError(control, "")
                Return
            End If
            If Not fRules.ContainsKey(control) Then AddHandler control.Validated, AddressOf OnControlValidated
            fRules(control) = rule
        End Sub

        ' Auto mode: a control is checked again when the user leaves it.
        Private Sub OnControlValidated(sender As Object, e As EventArgs)
            If fMode = ValidationMode.Auto Then Validate(CType(sender, Control))
        End Sub

        Private Shared Function ValueOf(control As Control) As Object
            If TypeOf control Is DevExpress.XtraEditors.BaseEdit Then Return CType(control, DevExpress.XtraEditors.BaseEdit).EditValue
            Return control.Text
        End Function

        ' Checks every rule; the failing controls show their error text. True when all pass.
        Public Function Validate() As Boolean
            Dim ok As Boolean = True
            For Each c As Control In fRules.Keys.ToList()
                If Not Validate(c) Then ok = False
            Next
            Return ok
        End Function

        Public Function Validate(control As Control) As Boolean
            Dim rule As ValidationRuleBase = Nothing
            If control Is Nothing OrElse Not fRules.TryGetValue(control, rule) Then Return True
            Dim valid As Boolean = rule.Validate(control, ValueOf(control))
            ' The mark is drawn inside the editor, at the right end of its text (left of its buttons), over the editor.
            Dim box = control.Controls.Cast(Of Control)().FirstOrDefault(Function(c) c.Dock = DockStyle.Fill)
            Dim text = box?.Controls.Cast(Of Control)().FirstOrDefault(Function(c) c.Dock = DockStyle.Fill)
            Dim right = If(box Is Nothing, control.Width, box.Left + If(text Is Nothing, box.Width, text.Right))
            Dim before = control.Parent?.Controls.Cast(Of Control)().ToList()
            fErrors.SetIconPadding(control, right - control.Width - fErrors.Icon.Width - 2)
            If before IsNot Nothing Then control.Parent.Controls.Cast(Of Control)().Except(before).ToList().ForEach(Sub(m) m.BringToFront())
            fErrors.SetError(control, If(valid, "", If(String.IsNullOrEmpty(rule.ErrorText), "Invalid value", rule.ErrorText)))
            Return valid
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then fErrors.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs

        Public Sub New()
        End Sub

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

End Namespace
