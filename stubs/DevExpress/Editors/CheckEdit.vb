' Stand-in for DevExpress WinForms (basic editors): CheckEdit, a check box whose EditValue is a Boolean
' (Checked) and whose caption is Properties.Caption.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class CheckEdit
        Inherits BaseEdit

        Private fBox As CheckBox
        Private fUpdating As Boolean

        Public Event CheckedChanged As EventHandler

        Public Sub New()
            MyBase.New()
            EditValue = False
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
            EditValue = False
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit()
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            fBox = New CheckBox With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
            AddHandler fBox.CheckedChanged, AddressOf BoxCheckedChanged
            Return fBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return fBox.Checked
            End Get
            Set(value As Boolean)
                EditValue = value
            End Set
        End Property

        Private Sub BoxCheckedChanged(sender As Object, e As EventArgs)
            If fUpdating Then Return
            SetEditValueFromInner(fBox.Checked)
            OnCheckedChanged(e)
        End Sub

        Protected Overridable Sub OnCheckedChanged(e As EventArgs)
            RaiseEvent CheckedChanged(Me, e)
            If RaisesItemEvents Then Properties.RaiseCheckedChanged(Me, e)
        End Sub

        Friend Shared Function ToBoolean(value As Object) As Boolean
            ' DevExpress can show Nothing or DBNull as a grayed third state when AllowGrayed is
            ' on; this stub has no grayed state and shows them unchecked.
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            Dim s As String = value.ToString().Trim()
            Dim b As Boolean
            If Boolean.TryParse(s, b) Then Return b
            Dim d As Decimal
            If Decimal.TryParse(s, d) Then Return d <> 0D
            Return False
        End Function

        Protected Overrides Sub UpdateInner()
            Dim newValue As Boolean = ToBoolean(EditValue)
            If fBox.Checked = newValue Then Return
            fUpdating = True
            Try
                fBox.Checked = newValue
            Finally
                fUpdating = False
            End Try
            OnCheckedChanged(EventArgs.Empty)
        End Sub

        Protected Friend Overrides ReadOnly Property DisplayText As String
            Get
                Return Properties.Caption
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            fBox.Text = Properties.Caption
            Select Case Properties.GlyphAlignment
                Case DevExpress.Utils.HorzAlignment.Far
                    fBox.CheckAlign = ContentAlignment.MiddleRight
                Case DevExpress.Utils.HorzAlignment.Center
                    fBox.CheckAlign = ContentAlignment.MiddleCenter
                Case Else
                    fBox.CheckAlign = ContentAlignment.MiddleLeft
            End Select
        End Sub

        Protected Overrides Sub ApplyReadOnly(value As Boolean)
            fBox.AutoCheck = Not value
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private fCaption As String = "Check"
        Private fGlyphAlignment As DevExpress.Utils.HorzAlignment

        Public Event CheckedChanged As EventHandler

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property GlyphAlignment As DevExpress.Utils.HorzAlignment
            Get
                Return fGlyphAlignment
            End Get
            Set(value As DevExpress.Utils.HorzAlignment)
                fGlyphAlignment = value
                OnPropertiesChanged()
            End Set
        End Property

        Friend Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.CheckEdit(Me)
        End Function
    End Class

End Namespace
