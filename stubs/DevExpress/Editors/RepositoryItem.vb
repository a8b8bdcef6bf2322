' Stand-in for DevExpress WinForms (repository items): RepositoryItem, the settings behind an editor's Properties
' and a grid column's in-cell editor. Handlers attached here fire for every editor that uses the item.
Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly fAppearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fAppearanceDisabled As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fAppearanceFocused As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fAppearanceReadOnly As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fLookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Private ReadOnly fDisplayFormat As New DevExpress.Utils.FormatInfo()
        Private ReadOnly fEditFormat As New DevExpress.Utils.FormatInfo()
        Private fReadOnly As Boolean
        Private fNullText As String = ""

        Public Event EditValueChanged As EventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        ' Raised when a setting changes, so the editors that use the item show it.
        Friend Event PropertiesChanged As EventHandler

        Public Sub New()
            ' Only the main Appearance is watched here, so changes to AppearanceDisabled,
            ' AppearanceFocused or AppearanceReadOnly raise no PropertiesChanged, while DevExpress
            ' updates its editors for those settings as well.
            AddHandler fAppearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        Protected Sub OnPropertiesChanged()
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Public Property Name As String
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property AllowFocused As Boolean = True
        Public Property AllowMouseWheel As Boolean = True
        Public Property UseReadOnlyAppearance As Boolean = True
        Public Property Padding As Padding
        Public Property EditValueChangedFiringMode As DevExpress.XtraEditors.Controls.EditValueChangedFiringMode

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        Public ReadOnly Property AppearanceDisabled As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearanceDisabled
            End Get
        End Property

        Public ReadOnly Property AppearanceFocused As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearanceFocused
            End Get
        End Property

        Public ReadOnly Property AppearanceReadOnly As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearanceReadOnly
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return fLookAndFeel
            End Get
        End Property

        Public ReadOnly Property DisplayFormat As DevExpress.Utils.FormatInfo
            Get
                Return fDisplayFormat
            End Get
        End Property

        Public ReadOnly Property EditFormat As DevExpress.Utils.FormatInfo
            Get
                Return fEditFormat
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return fReadOnly
            End Get
            Set(value As Boolean)
                fReadOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property NullText As String
            Get
                Return fNullText
            End Get
            Set(value As String)
                fNullText = value
                OnPropertiesChanged()
            End Set
        End Property

        ' The text an editor of this item shows for a value.
        Public Overridable Function GetDisplayText(value As Object) As String
            ' A null or DBNull value gives an empty string in this stub and never NullText,
            ' whereas DevExpress shows NullText for such a value.
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return FormatValue(value, fDisplayFormat.FormatString)
        End Function

        Friend Shared Function FormatValue(value As Object, format As String) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If Not String.IsNullOrEmpty(format) AndAlso TypeOf value Is IFormattable Then
                Try
                    If format.Contains("{") Then Return String.Format(format, value)
                    Return CType(value, IFormattable).ToString(format, Nothing)
                Catch ex As FormatException
                End Try
            End If
            Return value.ToString()
        End Function

        ' Makes an editor that works with this item (the grid's in-cell editor): its events go to this item's handlers.
        Public Overridable Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.BaseEdit(Me)
        End Function

        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub

        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Friend Sub RaiseDoubleClick(sender As Object, e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub

        ' True between BeginInit and EndInit, while the designer code sets the item up.
        Friend Property IsLoading As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            IsLoading = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            IsLoading = False
            OnPropertiesChanged()
        End Sub
    End Class

End Namespace
