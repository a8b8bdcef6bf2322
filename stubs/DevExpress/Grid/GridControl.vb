' Stand-in for DevExpress (grid): GridControl, the control that shows its MainView over its
' DataSource/DataMember, with its level tree, view and repository collections and navigator options.
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Public Const AutoFilterRowHandle As Integer = Integer.MinValue + 2

        Private _mainView As BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _initCount As Integer
        Private _shownControl As Control

        Public Sub New()
            ViewCollection = New ViewRepositoryCollection(Me)
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
        Public ReadOnly Property LevelTree As New GridLevelNode()
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection()
        Public ReadOnly Property EmbeddedNavigator As New ControlNavigator()
        ''' <summary>
        ''' GridControl never reads these settings and its border stays a plain FixedSingle line, so
        ''' the grid shows no DevExpress skin or paint style, unlike DevExpress, where they choose
        ''' how the grid is painted.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New GridLookAndFeel()
        ''' <summary>
        ''' The stub shows no navigator, so setting this adds nothing under the grid, unlike
        ''' DevExpress, which then shows the embedded navigator with the buttons set in
        ''' EmbeddedNavigator.
        ''' </summary>
        Public Property UseEmbeddedNavigator As Boolean
        Public Property MenuManager As Object
        Public Property ShowOnlyPredefinedDetails As Boolean

        Public Event DataSourceChanged As EventHandler

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If value Is _mainView Then Return
                _mainView = value
                If value IsNot Nothing Then
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                    If value.GridControl IsNot Me Then value.GridControl = Me
                End If
                ShowMainView()
                BindView()
            End Set
        End Property

        ''' <summary>The view that has the focus: the main view.</summary>
        Public ReadOnly Property FocusedView As BaseView
            Get
                ' This is the main view even while a detail view has the focus, unlike DevExpress,
                ' which returns the focused detail view in that case.
                Return _mainView
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If value Is _dataSource Then Return
                _dataSource = value
                BindView()
                RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                If String.Equals(value, _dataMember) Then Return
                _dataMember = If(value, "")
                BindView()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then
                ShowMainView()
                BindView()
            End If
        End Sub

        ''' <summary>Gives the main view the grid's data (again).</summary>
        Public Sub RefreshDataSource()
            BindView()
        End Sub

        Public Sub ForceInitialize()
            BindView()
        End Sub

        Public Sub BeginUpdate()
            _mainView?.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            _mainView?.EndUpdate()
        End Sub

        Public Sub ShowPrintPreview()
            _mainView?.ShowPrintPreview()
        End Sub

        Public Sub Print()
            _mainView?.Print()
        End Sub

        Public Sub ExportToXls(filePath As String)
            _mainView?.ExportToXls(filePath)
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            _mainView?.ExportToXlsx(filePath)
        End Sub

        Private Sub BindView()
            If _initCount > 0 OrElse _mainView Is Nothing Then Return
            _mainView.SetDataSource(_dataSource, _dataMember)
        End Sub

        Private Sub ShowMainView()
            If _initCount > 0 Then Return
            Dim c = _mainView?.GetViewControl()
            If c Is _shownControl Then Return
            If _shownControl IsNot Nothing Then Controls.Remove(_shownControl)
            _shownControl = c
            If c IsNot Nothing Then
                c.Dock = DockStyle.Fill
                Controls.Add(c)
                ' Mono does not repaint a view's control that comes (back) into the grid once the grid shows (a MainView
                ' switched at run time): it is repainted once the grid has taken it.
                If c.IsHandleCreated Then c.BeginInvoke(New MethodInvoker(Sub() c.Invalidate(True)))
                AddHandler c.Click, AddressOf ChildClick
            End If
        End Sub

        Private Sub ChildClick(sender As Object, e As EventArgs)
            OnClick(e)
        End Sub

        Friend Sub RaiseGridClick(e As EventArgs)
            OnClick(e)
        End Sub

        Friend Sub RaiseGridDoubleClick(e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Friend Sub RaiseGridKeyDown(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub
    End Class

    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Private ReadOnly _grid As GridControl

        Friend Sub New(grid As GridControl)
            _grid = grid
        End Sub

        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            MyBase.InsertItem(index, item)
            If item.GridControl Is Nothing Then item.GridControl = _grid
        End Sub
    End Class

    ''' <summary>The grid's repository of in-place editors.</summary>
    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Public Sub AddRange(items As DevExpress.XtraEditors.Repository.RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>A node of the grid's level tree: a detail view shown for a relation.</summary>
    Public Class GridLevelNode
        Public Property LevelTemplate As BaseView
        Public Property RelationName As String = ""
        Public ReadOnly Property Nodes As New GridLevelNodeCollection()
    End Class

    Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)

        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class

    Public Class GridLookAndFeel
        Public Property Style As DevExpress.LookAndFeel.LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property SkinName As String = ""
    End Class

    ''' <summary>The embedded navigator's settings (the stand-in shows no navigator).</summary>
    Public Class ControlNavigator
        Public ReadOnly Property Buttons As New NavigatorButtons()
        Public ReadOnly Property CustomButtons As New NavigatorCustomButtonCollection()
    End Class

    Public Class NavigatorButton
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton()
        Public ReadOnly Property PrevPage As New NavigatorButton()
        Public ReadOnly Property Prev As New NavigatorButton()
        Public ReadOnly Property [Next] As New NavigatorButton()
        Public ReadOnly Property NextPage As New NavigatorButton()
        Public ReadOnly Property Last As New NavigatorButton()
        Public ReadOnly Property Append As New NavigatorButton()
        Public ReadOnly Property Remove As New NavigatorButton()
        Public ReadOnly Property Edit As New NavigatorButton()
        Public ReadOnly Property EndEdit As New NavigatorButton()
        Public ReadOnly Property CancelEdit As New NavigatorButton()
    End Class

    Public Class NavigatorCustomButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)

        Public Sub AddRange(buttons As Object())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

End Namespace
