' Stand-in for DevExpress WinForms (drop-down editors): GridLookUpEditBase, GridLookUpEdit and SearchLookUpEdit.
' They drop down their Properties.View (a grid view) under a search box that filters the rows; a click, double click
' or Enter on a row picks it and its ValueMember becomes the EditValue.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class GridLookUpEditBase
        Inherits LookUpEditBase

        Private fGrid As DevExpress.XtraGrid.GridControl
        Private fHookedView As DevExpress.XtraGrid.Views.Grid.GridView
        Private fPick As Action

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEditBase()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEditBase
            Get
                Return CType(MyBase.Properties, RepositoryItemGridLookUpEditBase)
            End Get
        End Property

        ' One grid control per editor shows the view each time the list drops down.
        Friend Overrides Function CreateListControl(pick As Action) As Control
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Properties.View
            If view Is Nothing Then Return Nothing
            fPick = pick
            If fGrid Is Nothing Then fGrid = New DevExpress.XtraGrid.GridControl()
            For Each ri As RepositoryItem In Properties.RepositoryItems
                If Not fGrid.RepositoryItems.Contains(ri) Then fGrid.RepositoryItems.Add(ri)
            Next
            If fHookedView IsNot view Then
                If fHookedView IsNot Nothing Then
                    RemoveHandler fHookedView.RowClick, AddressOf ViewRowClick
                    RemoveHandler fHookedView.KeyDown, AddressOf ViewKeyDown
                End If
                fHookedView = view
                AddHandler view.RowClick, AddressOf ViewRowClick
                AddHandler view.KeyDown, AddressOf ViewKeyDown
            End If
            view.InDropDown = True
            If fGrid.MainView IsNot view Then fGrid.MainView = view
            fGrid.DataSource = PopupSource()
            Return fGrid
        End Function

        ' The rows the drop-down's grid binds to: a BindingSource's list itself, so that moving in the drop-down
        ' does not move the BindingSource's current row.
        Private Function PopupSource() As Object
            Dim ds As Object = Properties.DataSource
            If TypeOf ds Is BindingSource Then Return CType(ds, BindingSource).List
            Return ds
        End Function

        Private Sub FocusCurrent(view As DevExpress.XtraGrid.Views.Grid.GridView)
            If EditValue Is Nothing OrElse TypeOf EditValue Is DBNull Then Return
            Dim props As PropertyDescriptorCollection = LookUpData.GetProperties(Properties.DataSource)
            Dim h As Integer = 0
            Do
                Dim row As Object = view.GetRow(h)
                If row Is Nothing Then Exit Do
                If LookUpData.SameKey(LookUpData.GetValue(props, row, Properties.ValueMember), EditValue) Then
                    view.FocusedRowHandle = h
                    Exit Do
                End If
                h += 1
            Loop
        End Sub

        Friend Overrides Sub OnPopupShown(content As Control)
            MyBase.OnPopupShown(content)
            FocusCurrent(Properties.View)
        End Sub

        Private Sub ViewRowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
            If e.Button <> MouseButtons.Left OrElse e.RowHandle < 0 OrElse Not IsPopupOpen Then Return
            Properties.View.FocusedRowHandle = e.RowHandle
            If fPick IsNot Nothing Then fPick()
        End Sub

        Private Sub ViewKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso IsPopupOpen AndAlso fPick IsNot Nothing Then
                e.Handled = True
                fPick()
            End If
        End Sub

        Friend Overrides Sub FilterList(list As Control, text As String)
            fGrid.DataSource = LookUpData.Filter(PopupSource(), text)
        End Sub

        Friend Overrides Function FocusedKey(list As Control, ByRef found As Boolean) As Object
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Properties.View
            Dim row As Object = view.GetRow(view.FocusedRowHandle)
            found = row IsNot Nothing
            If Not found Then Return Nothing
            Return LookUpData.GetValue(LookUpData.GetProperties(fGrid.DataSource), row, Properties.ValueMember)
        End Function

        Friend Overrides Sub MoveFocus(list As Control, down As Boolean)
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Properties.View
            Dim h As Integer = Math.Max(0, view.FocusedRowHandle + If(down, 1, -1))
            If view.GetRow(h) IsNot Nothing Then view.FocusedRowHandle = h
        End Sub

        Friend Overrides Function KeepsListControl(c As Control) As Boolean
            Return c Is fGrid
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            ' The view is the repository item's, shown again by the next editor: its control leaves the grid first.
            If disposing AndAlso fGrid IsNot Nothing AndAlso fGrid.Parent Is Nothing Then
                fGrid.MainView = Nothing
                fGrid.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class GridLookUpEdit
        Inherits GridLookUpEditBase

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemGridLookUpEdit)
            End Get
        End Property
    End Class

    Public Class SearchLookUpEdit
        Inherits GridLookUpEditBase

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemSearchLookUpEdit)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemGridLookUpEditBase
        Inherits RepositoryItemLookUpEditBase

        Private fView As DevExpress.XtraGrid.Views.Grid.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Private ReadOnly fRepositoryItems As New DevExpress.XtraGrid.RepositoryItemCollection()

        ' The grid view the drop-down shows.
        Public Property View As DevExpress.XtraGrid.Views.Grid.GridView
            Get
                Return fView
            End Get
            Set(value As DevExpress.XtraGrid.Views.Grid.GridView)
                fView = value
            End Set
        End Property

        ' The in-cell editors of the drop-down's grid.
        Public ReadOnly Property RepositoryItems As DevExpress.XtraGrid.RepositoryItemCollection
            Get
                Return fRepositoryItems
            End Get
        End Property

        Public Property PopupFormSize As Size

        Friend Overrides Function PopupSizeFor(editorWidth As Integer) As Size
            If PopupFormSize.Width > 0 AndAlso PopupFormSize.Height > 0 Then Return PopupFormSize
            Return New Size(Math.Max(editorWidth, 420), 300)
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.GridLookUpEditBase(Me)
        End Function
    End Class

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.GridLookUpEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase

        Public Property ShowClearButton As Boolean = True

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.SearchLookUpEdit(Me)
        End Function
    End Class

End Namespace
