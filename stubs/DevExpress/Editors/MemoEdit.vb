' Stand-in for DevExpress WinForms (basic editors): MemoEdit, a multi-line TextEdit.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function

        ''' <summary>
        ''' Vertical scroll bars and Enter for new lines are fixed in this stub, while DevExpress
        ''' lets Properties set ScrollBars and AcceptsReturn.
        ''' </summary>
        Protected Overrides Function CreateInnerControl() As Control
            Dim box As TextBox = CType(MyBase.CreateInnerControl(), TextBox)
            box.Multiline = True
            box.AcceptsReturn = True
            box.ScrollBars = ScrollBars.Vertical
            Return box
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.MemoEdit(Me)
        End Function
    End Class

End Namespace
