' Stand-in for DevExpress WinForms (basic editors): SearchControl, a ButtonEdit for search text
' (a clear button empties it).
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class SearchControl
        Inherits ButtonEdit

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchControl()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSearchControl
            Get
                Return CType(MyBase.Properties, RepositoryItemSearchControl)
            End Get
        End Property

        Protected Overrides Sub OnClickButton(e As ButtonPressedEventArgs)
            If e.Button.Kind = ButtonPredefines.Clear Then EditValue = Nothing
            MyBase.OnClickButton(e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemSearchControl
        Inherits RepositoryItemButtonEdit

        Private fShowClearButton As Boolean = True

        Public Property ShowClearButton As Boolean
            Get
                Return fShowClearButton
            End Get
            Set(value As Boolean)
                fShowClearButton = value
                For Each b As DevExpress.XtraEditors.Controls.EditorButton In Buttons
                    If b.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Clear Then b.Visible = value
                Next
            End Set
        End Property

        Friend Overrides ReadOnly Property DefaultButtonKind As DevExpress.XtraEditors.Controls.ButtonPredefines
            Get
                ' This stub adds only a clear button when none was given, while DevExpress's
                ' SearchControl also shows a search button, which ShowSearchButton controls.
                Return DevExpress.XtraEditors.Controls.ButtonPredefines.Clear
            End Get
        End Property

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.SearchControl(Me)
        End Function
    End Class

End Namespace
