' Stand-in for DevExpress WinForms (repository items): RepositoryItemButtonEdit, the settings of a ButtonEdit
' (its Buttons) and the grid's in-cell button editor; ButtonClick fires here for every editor that uses the item.
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private ReadOnly fButtons As New EditorButtonCollection()
        Private fTextEditStyle As TextEditStyles = TextEditStyles.Standard

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            AddHandler fButtons.Changed, AddressOf OnButtonsChanged
        End Sub

        Private Sub OnButtonsChanged(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Buttons As EditorButtonCollection
            Get
                Return fButtons
            End Get
        End Property

        Public Property ButtonsStyle As BorderStyles

        Public Property TextEditStyle As TextEditStyles
            Get
                Return fTextEditStyle
            End Get
            Set(value As TextEditStyles)
                fTextEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        ' The button an editor of this kind shows when none was added.
        Friend Overridable ReadOnly Property DefaultButtonKind As ButtonPredefines
            Get
                Return ButtonPredefines.Ellipsis
            End Get
        End Property

        Friend Sub EnsureDefaultButton()
            If fButtons.Count = 0 Then fButtons.Add(New EditorButton(DefaultButtonKind))
        End Sub

        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.ButtonEdit(Me)
        End Function
    End Class

End Namespace
