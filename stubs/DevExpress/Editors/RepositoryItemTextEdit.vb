' Stand-in for DevExpress WinForms (repository items): RepositoryItemTextEdit, the settings of a TextEdit.
Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private ReadOnly fMask As New DevExpress.XtraEditors.Mask.MaskProperties()
        Private fPasswordChar As Char
        Private fUseSystemPasswordChar As Boolean

        Public Sub New()
            AddHandler fMask.Changed, AddressOf OnMaskChanged
        End Sub

        Private Sub OnMaskChanged(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Mask As DevExpress.XtraEditors.Mask.MaskProperties
            Get
                Return fMask
            End Get
        End Property

        Private fNullValuePrompt As String = ""
        Private fNullValuePromptShowForEmptyValue As Boolean

        Public Property NullValuePrompt As String
            Get
                Return fNullValuePrompt
            End Get
            Set(value As String)
                fNullValuePrompt = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property NullValuePromptShowForEmptyValue As Boolean
            Get
                Return fNullValuePromptShowForEmptyValue
            End Get
            Set(value As Boolean)
                fNullValuePromptShowForEmptyValue = value
                OnPropertiesChanged()
            End Set
        End Property
        Public Property ContextImage As Image

        Public Property PasswordChar As Char
            Get
                Return fPasswordChar
            End Get
            Set(value As Char)
                fPasswordChar = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return fUseSystemPasswordChar
            End Get
            Set(value As Boolean)
                fUseSystemPasswordChar = value
                OnPropertiesChanged()
            End Set
        End Property

        Friend ReadOnly Property IsNumericMask As Boolean
            Get
                Return fMask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
            End Get
        End Property

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            ' In this stub a Numeric or DateTime mask always formats the display text, whereas
            ' DevExpress uses the mask for it only when Mask.UseMaskAsDisplayFormat is set and
            ' otherwise uses DisplayFormat.
            If IsNumericMask AndAlso Not String.IsNullOrEmpty(fMask.EditMask) AndAlso Not TypeOf value Is String Then
                Return FormatValue(value, fMask.EditMask)
            End If
            If fMask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime AndAlso TypeOf value Is Date AndAlso Not String.IsNullOrEmpty(fMask.EditMask) Then
                Return FormatValue(value, fMask.EditMask)
            End If
            Return MyBase.GetDisplayText(value)
        End Function

        ' The edit value for the text the user typed.
        Friend Overridable Function ParseEditText(text As String) As Object
            If IsNumericMask Then
                Dim d As Decimal
                If text.Trim() = "" Then Return Nothing
                If Decimal.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return d
                Return Nothing
            End If
            Return text
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.TextEdit(Me)
        End Function
    End Class

End Namespace
