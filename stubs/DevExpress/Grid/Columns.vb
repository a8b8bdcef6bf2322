' Stand-in for DevExpress (grid): grid columns, their options, summaries, sort and filter infos.
Imports DevExpress.Utils

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedWidth As Boolean
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class OptionsColumnEditForm
        Public Property Visible As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>A column of a grid view: shows the field FieldName of each row.</summary>
    Public Class GridColumn
        Inherits Component

        Private _fieldName As String = ""
        Private _caption As String
        Private _visible As Boolean = True
        Private _visibleIndex As Integer = -1
        Private _sortOrder As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.None
        Private _groupIndex As Integer = -1
        Private _filterInfo As ColumnFilterInfo
        Private _width As Integer = 75
        Private _fixed As FixedStyle

        Public Sub New()
            Summary = New GridColumnSummaryItemCollection(Me)
        End Sub

        ''' <summary>The view that holds the column.</summary>
        Public Property View As DevExpress.XtraGrid.Views.Base.ColumnView

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String
        Public Property Image As Image
        Public Property ImageAlignment As StringAlignment
        Public Property MinWidth As Integer
        Public Property MaxWidth As Integer
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property GroupFormat As New FormatInfo()
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property OptionsEditForm As New OptionsColumnEditForm()
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        Private _unboundExpression As String = ""
        Friend UnboundNode As CriteriaNode
        Public Property UnboundExpression As String
            Get
                Return _unboundExpression
            End Get
            Set(value As String)
                _unboundExpression = If(value, "")
                UnboundNode = CriteriaParser.TryParse(_unboundExpression)
                Changed()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Caption As String
            Get
                If String.IsNullOrEmpty(_caption) Then Return _fieldName
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value AndAlso (Not value OrElse _visibleIndex >= 0) Then Return
                _visible = value
                If value AndAlso _visibleIndex < 0 Then _visibleIndex = If(View Is Nothing, 0, View.Columns.Count)
                If Not value Then _visibleIndex = -1
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return If(_visible, _visibleIndex, -1)
            End Get
            Set(value As Integer)
                _visibleIndex = value
                _visible = value >= 0
                Changed()
            End Set
        End Property

        ''' <summary>Pins the column to the view's left or right edge, out of the horizontal scrolling.</summary>
        Public Property Fixed As FixedStyle
            Get
                Return _fixed
            End Get
            Set(value As FixedStyle)
                _fixed = value
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Changed()
            End Set
        End Property

        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As DevExpress.Data.ColumnSortOrder)
                _sortOrder = value
                If View IsNot Nothing Then View.SortChangedByColumn(Me)
            End Set
        End Property

        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = value
                If value >= 0 AndAlso _sortOrder = DevExpress.Data.ColumnSortOrder.None Then _sortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                If View IsNot Nothing Then View.SortChangedByColumn(Me)
            End Set
        End Property

        Public Property FilterInfo As ColumnFilterInfo
            Get
                If _filterInfo Is Nothing Then _filterInfo = New ColumnFilterInfo()
                Return _filterInfo
            End Get
            Set(value As ColumnFilterInfo)
                _filterInfo = value
                If _filterInfo IsNot Nothing Then _filterInfo.Column = Me
                If View IsNot Nothing Then View.RefreshData()
            End Set
        End Property

        ''' <summary>The first summary item of the column.</summary>
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem())
                Return Summary(0)
            End Get
        End Property

        ''' <summary>The type of the field's values.</summary>
        Public ReadOnly Property ColumnType As Type
            Get
                If View IsNot Nothing Then
                    Dim pd = View.FindProperty(_fieldName)
                    If pd IsNot Nothing Then Return pd.PropertyType
                End If
                Select Case UnboundType
                    Case DevExpress.Data.UnboundColumnType.Integer : Return GetType(Integer)
                    Case DevExpress.Data.UnboundColumnType.Decimal : Return GetType(Decimal)
                    Case DevExpress.Data.UnboundColumnType.DateTime : Return GetType(DateTime)
                    Case DevExpress.Data.UnboundColumnType.Boolean : Return GetType(Boolean)
                    Case DevExpress.Data.UnboundColumnType.String : Return GetType(String)
                End Select
                Return GetType(Object)
            End Get
        End Property

        Friend ReadOnly Property IsUnbound As Boolean
            Get
                Return UnboundNode IsNot Nothing OrElse (UnboundType <> DevExpress.Data.UnboundColumnType.Bound AndAlso (View Is Nothing OrElse View.FindProperty(_fieldName) Is Nothing))
            End Get
        End Property

        Private Sub Changed()
            If View IsNot Nothing Then View.ColumnsChanged()
        End Sub

        Public Overrides Function ToString() As String
            Return Caption
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As DevExpress.XtraGrid.Views.Base.ColumnView

        Public Sub New(view As DevExpress.XtraGrid.Views.Base.ColumnView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                For Each c In Me
                    If String.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(column As GridColumn) As GridColumn
            Get
                Return If(Contains(column), column, Nothing)
            End Get
        End Property

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Public Function AddField(fieldName As String) As GridColumn
            ' A column added by field name stays hidden until it is made visible.
            Dim c As New GridColumn() With {.FieldName = fieldName, .Name = "col" & fieldName, .Visible = False}
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String, Optional caption As String = Nothing) As GridColumn
            Dim c = AddField(fieldName)
            If caption IsNot Nothing Then c.Caption = caption
            c.VisibleIndex = Count
            Return c
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = _view
            MyBase.InsertItem(index, item)
            _view?.ColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _view?.ColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _view?.ColumnsChanged()
        End Sub
    End Class

    ''' <summary>The view's visible columns in VisibleIndex order.</summary>
    Public Class GridColumnReadOnlyCollection
        Inherits ObjectModel.ReadOnlyCollection(Of GridColumn)

        Public Sub New(list As IList(Of GridColumn))
            MyBase.New(list)
        End Sub
    End Class

    ''' <summary>A filter on one column: a criteria text, or a value the column must equal.</summary>
    Public Class ColumnFilterInfo
        Private ReadOnly _filterString As String
        Private ReadOnly _value As Object
        Private ReadOnly _byValue As Boolean
        Friend Column As GridColumn

        Public Sub New()
            _filterString = ""
        End Sub

        Public Sub New(filterString As String)
            _filterString = If(filterString, "")
        End Sub

        Public Sub New(value As Object)
            _value = value
            _byValue = True
        End Sub

        Public ReadOnly Property FilterString As String
            Get
                If _byValue AndAlso Column IsNot Nothing Then
                    If TypeOf _value Is String Then Return "[" & Column.FieldName & "] = '" & CStr(_value).Replace("'", "''") & "'"
                    ' Values other than strings are written with Convert.ToString in the invariant
                    ' culture, so a DateTime comes out as plain invariant date-time text.
                    ' DevExpress's criteria language writes date constants between # signs
                    ' instead.
                    Return "[" & Column.FieldName & "] = " & Convert.ToString(_value, Globalization.CultureInfo.InvariantCulture)
                End If
                Return _filterString
            End Get
        End Property

        Friend Function IsEmpty() As Boolean
            Return Not _byValue AndAlso String.IsNullOrWhiteSpace(_filterString)
        End Function

        Friend Function Matches(getField As Func(Of String, Object)) As Boolean
            If _byValue Then
                Return CriteriaNode.Compare(getField(Column.FieldName), _value) = 0
            End If
            Dim node = CriteriaParser.TryParse(_filterString)
            If node Is Nothing Then Return True
            Try
                Return CriteriaNode.Truth(node.Eval(getField))
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class

    ''' <summary>One sort entry of a view's SortInfo.</summary>
    Public Class GridColumnSortInfo
        Public Property Column As GridColumn
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.Ascending

        Public Sub New()
        End Sub

        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSortInfo)

        Private ReadOnly _view As DevExpress.XtraGrid.Views.Base.ColumnView

        Public Sub New(view As DevExpress.XtraGrid.Views.Base.ColumnView)
            _view = view
        End Sub

        Public Sub AddRange(infos As GridColumnSortInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            If item.Column IsNot Nothing Then item.Column.SortOrder = item.SortOrder
            _view?.OnSortInfoAdded(index, item)
        End Sub
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraGrid.GridColumnSummaryItem)

        Private ReadOnly _column As GridColumn

        Public Sub New(column As GridColumn)
            _column = column
        End Sub

        Public Sub AddRange(items As DevExpress.XtraGrid.GridSummaryItem())
            For Each i In items
                Add(CType(i, DevExpress.XtraGrid.GridColumnSummaryItem))
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DevExpress.XtraGrid.GridColumnSummaryItem)
            item.Column = _column
            If String.IsNullOrEmpty(item.FieldName) Then item.FieldName = _column.FieldName
            MyBase.InsertItem(index, item)
            _column.View?.ColumnsChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>A total computed from the view's rows (footer or group summary).</summary>
    Public Class GridSummaryItem
        Private _summaryType As DevExpress.Data.SummaryItemType = DevExpress.Data.SummaryItemType.None
        Friend Column As DevExpress.XtraGrid.Columns.GridColumn

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            _summaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub

        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object

        Public Property SummaryType As DevExpress.Data.SummaryItemType
            Get
                Return _summaryType
            End Get
            Set(value As DevExpress.Data.SummaryItemType)
                ' the same type again changes nothing and lays nothing out anew (a RowCountChanged handler may set it each time)
                If value = _summaryType Then Return
                _summaryType = value
                Column?.View?.ColumnsChanged()
            End Set
        End Property

        ''' <summary>The total over the view's filtered rows, computed when read.</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                If Column Is Nothing OrElse Column.View Is Nothing Then Return Nothing
                Return Column.View.ComputeSummary(_summaryType, If(String.IsNullOrEmpty(FieldName), Column.FieldName, FieldName), Nothing)
            End Get
        End Property

        ''' <summary>The total as text, formatted with DisplayFormat.</summary>
        Public Function GetDisplayText(value As Object) As String
            If _summaryType = DevExpress.Data.SummaryItemType.None Then Return ""
            Dim f = DisplayFormat
            If String.IsNullOrEmpty(f) Then f = If(_summaryType = DevExpress.Data.SummaryItemType.Count, "{0}", "{0}")
            If Not f.Contains("{") Then f = "{0:" & f & "}"
            Try
                Return String.Format(f, value)
            Catch
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As DevExpress.XtraGrid.Columns.GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub

        Public Property ShowInGroupColumnFooter As DevExpress.XtraGrid.Columns.GridColumn
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)

        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

End Namespace
