' Stand-in for DevExpress (pivot grid): DevExpress.XtraPivotGrid.PivotGridControl, PivotGridField and
' PivotGridGroup. The grid sums (or counts, averages ...) its data fields for each combination of its row fields
' and column fields, with grand totals, and shows the table in a read-only DataGridView.
Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum

    Public Enum PivotGroupInterval
        [Default]
        [Date]
        DateDay
        DateMonth
        DateYear
        Custom
    End Enum

    Public Class PivotGridAppearances
        Public ReadOnly Property Cell As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property CellGrandTotal As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property CellTotal As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Value As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property ValueGrandTotal As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property ValueTotal As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class PivotGridField
        Inherits Component

        Public Property Name As String
        Public Property Caption As String
        Public Property FieldName As String
        Public Property UnboundFieldName As String
        ''' <summary>
        ''' Fields in FilterArea get no filter header or filtering in this stub, while the library
        ''' lets the user filter the data by them.
        ''' </summary>
        Public Property Area As PivotArea = PivotArea.FilterArea
        Public Property AreaIndex As Integer
        ''' <summary>
        ''' GroupInterval is never read here, so dates are not grouped into days, months or years as
        ''' the library does. Each distinct value forms its own row or column.
        ''' </summary>
        Public Property GroupInterval As PivotGroupInterval
        ''' <summary>
        ''' Summary types other than Count, Min, Max and Average, such as StdDev or Var, fall
        ''' through to a plain sum in Summary. The library computes each of them.
        ''' </summary>
        Public Property SummaryType As DevExpress.Data.PivotGrid.PivotSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Public ReadOnly Property Appearance As New PivotGridAppearances()

        Friend ReadOnly Property Title As String
            Get
                Return If(String.IsNullOrEmpty(Caption), FieldName, Caption)
            End Get
        End Property
    End Class

    Public Class PivotGridGroup
        Public ReadOnly Property Fields As New List(Of PivotGridField)
        Public Property Hierarchy As Object
        Public Property ShowNewValues As Boolean
    End Class

    Public Class PivotGridControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _view As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False,
                                                         .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells, .BackgroundColor = SystemColors.Window}
        Private _dataSource As Object
        Private _dataMember As String
        Private _list As IBindingList
        Private _initializing As Boolean

        Public Sub New()
            Controls.Add(_view)
        End Sub

        Public ReadOnly Property Fields As New List(Of PivotGridField)
        ''' <summary>
        ''' Groups are kept but never read by RefreshData, so grouped fields are not expanded or
        ''' collapsed together as in the library.
        ''' </summary>
        Public ReadOnly Property Groups As New List(Of PivotGridGroup)

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = value
                Bind()
            End Set
        End Property

        Private Sub Bind()
            If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf DataChanged
            _list = Nothing
            If _dataSource IsNot Nothing Then _list = TryCast(ListBindingHelper.GetList(_dataSource, _dataMember), IBindingList)
            If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf DataChanged
            RefreshData()
        End Sub

        Private Sub DataChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.ItemAdded OrElse e.ListChangedType = ListChangedType.ItemDeleted OrElse e.ListChangedType = ListChangedType.ItemChanged Then RefreshData()
        End Sub

        Private Shared Function Summary(values As List(Of Object), type As DevExpress.Data.PivotGrid.PivotSummaryType) As Object
            If type = DevExpress.Data.PivotGrid.PivotSummaryType.Count Then Return values.Count
            Dim nums = values.Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v)).Select(Function(v) Convert.ToDecimal(v)).ToList()
            If nums.Count = 0 Then Return Nothing
            Select Case type
                Case DevExpress.Data.PivotGrid.PivotSummaryType.Min : Return nums.Min()
                Case DevExpress.Data.PivotGrid.PivotSummaryType.Max : Return nums.Max()
                Case DevExpress.Data.PivotGrid.PivotSummaryType.Average : Return nums.Average()
                Case Else : Return nums.Sum()
            End Select
        End Function

        Public Sub RefreshData()
            If _initializing Then Return
            Dim table As New DataTable()
            Dim rowFields = Fields.Where(Function(f) f.Area = PivotArea.RowArea).OrderBy(Function(f) f.AreaIndex).ToList()
            Dim colFields = Fields.Where(Function(f) f.Area = PivotArea.ColumnArea).OrderBy(Function(f) f.AreaIndex).ToList()
            Dim dataFields = Fields.Where(Function(f) f.Area = PivotArea.DataArea).OrderBy(Function(f) f.AreaIndex).ToList()
            Dim rows As New List(Of Object)
            If _list IsNot Nothing Then rows.AddRange(_list.Cast(Of Object)())
            Dim props = If(_list Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(_list))
            Dim valueOf = Function(row As Object, f As PivotGridField) As Object
                              Dim pd = If(props Is Nothing, Nothing, props.Find(f.FieldName, True))
                              Return If(pd Is Nothing, Nothing, pd.GetValue(row))
                          End Function
            Dim keyOf = Function(row As Object, fs As List(Of PivotGridField)) String.Join(" | ", fs.Select(Function(f) Convert.ToString(valueOf(row, f))))
            Dim rowKeys = rows.Select(Function(r) keyOf(r, rowFields)).Distinct().OrderBy(Function(k) k).ToList()
            Dim colKeys = rows.Select(Function(r) keyOf(r, colFields)).Distinct().OrderBy(Function(k) k).ToList()
            table.Columns.Add(If(rowFields.Count = 0, "", String.Join(" | ", rowFields.Select(Function(f) f.Title))))
            For Each ck In colKeys
                For Each df In dataFields
                    table.Columns.Add(If(colFields.Count = 0, df.Title, ck & If(dataFields.Count > 1, " - " & df.Title, "")), GetType(Object))
                Next
            Next
            For Each df In dataFields
                table.Columns.Add("Grand Total" & If(dataFields.Count > 1, " - " & df.Title, ""), GetType(Object))
            Next
            Dim addRow = Sub(label As String, subset As List(Of Object))
                             Dim cells As New List(Of Object) From {label}
                             For Each ck In colKeys
                                 Dim part = subset.Where(Function(r) keyOf(r, colFields) = ck).ToList()
                                 For Each df In dataFields
                                     cells.Add(If(part.Count = 0, Nothing, Summary(part.Select(Function(r) valueOf(r, df)).ToList(), df.SummaryType)))
                                 Next
                             Next
                             For Each df In dataFields
                                 cells.Add(Summary(subset.Select(Function(r) valueOf(r, df)).ToList(), df.SummaryType))
                             Next
                             table.Rows.Add(cells.ToArray())
                         End Sub
            For Each rk In rowKeys
                addRow(rk, rows.Where(Function(r) keyOf(r, rowFields) = rk).ToList())
            Next
            If dataFields.Count > 0 Then addRow("Grand Total", rows)
            _view.DataSource = table
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            RefreshData()
        End Sub
    End Class

End Namespace
