' Stand-in for DevExpress (grid): BaseView and ColumnView, the views' data engine.
' A view works on the rows of its GridControl's DataSource/DataMember (a BindingSource, DataTable,
' DataView, a list of objects, or any IListSource such as a data source component): row handles are
' positions in the filtered and sorted order; values go through the list's property descriptors.
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As DevExpress.XtraGrid.GridControl
        Friend InitCount As Integer
        Friend UpdateCount As Integer

        Public Property Name As String = ""
        Public Property Tag As Object

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event GotFocus As EventHandler
        Public Event LostFocus As EventHandler

        ''' <summary>The grid control that shows the view.</summary>
        Public Property GridControl As DevExpress.XtraGrid.GridControl
            Get
                Return _gridControl
            End Get
            Set(value As DevExpress.XtraGrid.GridControl)
                If _gridControl Is value Then Return
                _gridControl = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
                OnGridControlChanged()
            End Set
        End Property

        Friend Overridable Sub OnGridControlChanged()
        End Sub

        ''' <summary>The control that paints the view inside its grid control.</summary>
        Friend Overridable Function GetViewControl() As Control
            Return Nothing
        End Function

        ''' <summary>Called by the grid control when its data source changes.</summary>
        Friend Overridable Sub SetDataSource(dataSource As Object, dataMember As String)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If InitCount > 0 Then InitCount -= 1
            If InitCount = 0 Then OnLoaded()
        End Sub

        ''' <summary>Called when the designer's initialization ends.</summary>
        Friend Overridable Sub OnLoaded()
            LayoutChanged()
        End Sub

        Public Overridable Sub BeginUpdate()
            UpdateCount += 1
        End Sub

        Public Overridable Sub EndUpdate()
            If UpdateCount > 0 Then UpdateCount -= 1
            If UpdateCount = 0 Then LayoutChanged()
        End Sub

        Public Sub BeginDataUpdate()
            BeginUpdate()
        End Sub

        Public Sub EndDataUpdate()
            EndUpdate()
        End Sub

        Friend ReadOnly Property IsLocked As Boolean
            Get
                Return InitCount > 0 OrElse UpdateCount > 0
            End Get
        End Property

        ''' <summary>Rebuilds the view's display from its columns and rows.</summary>
        Public Overridable Sub LayoutChanged()
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        Public Sub Invalidate()
            GetViewControl()?.Invalidate(True)
        End Sub

        Public Sub Focus()
            GetViewControl()?.Focus()
        End Sub

        Public ReadOnly Property IsFocusedView As Boolean
            Get
                Dim c = GetViewControl()
                Return c IsNot Nothing AndAlso c.ContainsFocus
            End Get
        End Property

        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub

        Friend Sub RaiseKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub

        Friend Sub RaiseKeyUp(e As KeyEventArgs)
            RaiseEvent KeyUp(Me, e)
        End Sub

        Friend Sub RaiseMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub

        Friend Sub RaiseMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub

        Friend Sub RaiseGotFocus(e As EventArgs)
            RaiseEvent GotFocus(Me, e)
        End Sub

        Friend Sub RaiseLostFocus(e As EventArgs)
            RaiseEvent LostFocus(Me, e)
        End Sub

        ' ---- printing and export ----

        ''' <summary>The caption and text rows the view prints and exports.</summary>
        Friend Overridable Function GetExportTable() As List(Of String())
            Return New List(Of String())
        End Function

        ''' <summary>The page header the view prints (a grid view's OptionsPrint.RtfPageHeader).</summary>
        Friend Overridable Function GetPrintHeader() As String
            Return ""
        End Function

        ''' <summary>The footer's totals the view prints under its rows, one a column; Nothing without a footer.</summary>
        Friend Overridable Function GetPrintFooter() As String()
            Return Nothing
        End Function

        Public Sub Print()
            Dim p = New DevExpress.XtraGrid.GridPrinter(GetExportTable(), If(Name, ""), GetPrintHeader(), GetPrintFooter())
            p.Print()
        End Sub

        Public Sub ShowPrintPreview()
            Dim p = New DevExpress.XtraGrid.GridPrinter(GetExportTable(), If(Name, ""), GetPrintHeader(), GetPrintFooter())
            p.ShowPreview()
        End Sub

        Public Sub ShowRibbonPrintPreview()
            ShowPrintPreview()
        End Sub

        Public Sub ExportToXls(filePath As String)
            DevExpress.XtraGrid.GridExporter.ExportToExcel(Me, filePath)
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            DevExpress.XtraGrid.GridExporter.ExportToExcel(Me, filePath)
        End Sub

        Public Sub ExportToCsv(filePath As String)
            DevExpress.XtraGrid.GridExporter.ExportToCsv(Me, filePath)
        End Sub

        ''' <summary>The column captions and typed cell values (rows of the export).</summary>
        Friend Overridable Function GetExportData(ByRef captions As String(), ByRef formats As String()) As List(Of Object())
            captions = New String() {}
            formats = New String() {}
            Return New List(Of Object())
        End Function
    End Class

    Public Enum GridAnimationType
        [Default]
        AnimateAllContent
        AnimateFocusedItem
        NeverAnimate
    End Enum

    Public Enum ScrollVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    ''' <summary>The view's filter built from its filter string and its columns' filters.</summary>
    Public Class ViewFilter
        Private ReadOnly _view As ColumnView

        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        Public Sub Clear()
            _view.ClearFilters()
        End Sub

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return String.IsNullOrEmpty(_view.ActiveFilterString)
            End Get
        End Property
    End Class

    ''' <summary>A view with columns over rows of data.</summary>
    Public Class ColumnView
        Inherits BaseView

        Public Const InvalidRowHandle As Integer = Integer.MinValue

        Private _columns As GridColumnCollection
        Private _sortInfo As GridColumnSortInfoCollection
        Private _filterString As String = ""
        Private _filterNode As DevExpress.XtraGrid.CriteriaNode
        Private _focused As Integer = InvalidRowHandle
        Private _focusedItem As Object
        Private _focusedColumn As GridColumn
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _bindingList As IBindingList
        Private _lastRowCount As Integer = -1
        Private _refreshing As Boolean
        Private _autoPopulated As Boolean
        Friend DataList As IList
        Friend Props As PropertyDescriptorCollection
        Friend Rows As New List(Of Integer)
        Friend PendingNew As Object

        Public Sub New()
            _columns = New GridColumnCollection(Me)
            _sortInfo = New GridColumnSortInfoCollection(Me)
            ActiveFilter = New ViewFilter(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
            Get
                Return _sortInfo
            End Get
        End Property

        Public ReadOnly Property ActiveFilter As ViewFilter

        Public ReadOnly Property FormatRules As New DevExpress.XtraGrid.GridFormatRuleCollection()

        Public Property ActiveFilterEnabled As Boolean = True

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event BeforeLeaveRow As RowAllowEventHandler
        Public Event InitNewRow As DevExpress.XtraGrid.Views.Grid.InitNewRowEventHandler
        Public Event RowDeleted As EventHandler(Of DevExpress.Data.RowDeletedEventArgs)
        Public Event RowUpdated As RowObjectEventHandler
        Public Event RowCountChanged As EventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ValidatingEditor As EventHandler(Of DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Public Event ColumnFilterChanged As EventHandler
        Public Event DataSourceChanged As EventHandler

        ' ---- data binding ----

        Friend Overrides Sub SetDataSource(dataSource As Object, dataMember As String)
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
            _bindingList = Nothing
            _dataSource = dataSource
            _dataMember = If(dataMember, "")
            PendingNew = Nothing
            DataList = Nothing
            Props = Nothing
            If dataSource IsNot Nothing Then
                Try
                    Dim list = ListBindingHelper.GetList(dataSource, _dataMember)
                    DataList = TryCast(list, IList)
                    If DataList Is Nothing AndAlso TypeOf list Is IEnumerable Then
                        DataList = New ArrayList(CType(list, IEnumerable).Cast(Of Object)().ToList())
                    End If
                    Props = GetItemProperties(DataList)
                Catch ex As ArgumentException
                    DataList = Nothing
                End Try
            End If
            _bindingList = TryCast(DataList, IBindingList)
            If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
            If (Columns.Count = 0 OrElse _autoPopulated) AndAlso Props IsNot Nothing AndAlso AutoPopulateColumns() Then
                PopulateColumns()
                _autoPopulated = True
            End If
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
            RefreshData()
            LayoutChanged()
        End Sub

        ''' <summary>The fields of the list's rows: the typed list's properties, else the item type's.</summary>
        Private Shared Function GetItemProperties(list As IList) As PropertyDescriptorCollection
            If list Is Nothing Then Return Nothing
            If TypeOf list Is ITypedList Then Return CType(list, ITypedList).GetItemProperties(Nothing)
            Dim indexer = list.GetType().GetProperty("Item", New Type() {GetType(Integer)})
            If indexer IsNot Nothing AndAlso indexer.PropertyType IsNot GetType(Object) Then Return TypeDescriptor.GetProperties(indexer.PropertyType)
            If list.Count > 0 AndAlso list(0) IsNot Nothing Then Return TypeDescriptor.GetProperties(list(0))
            Return New PropertyDescriptorCollection(Nothing)
        End Function

        Friend Overridable Function AutoPopulateColumns() As Boolean
            Return True
        End Function

        ''' <summary>Makes one visible column for each field of the data.</summary>
        Public Sub PopulateColumns()
            If Props Is Nothing Then Return
            BeginUpdate()
            Columns.Clear()
            For Each pd As PropertyDescriptor In Props
                If GetType(IList).IsAssignableFrom(pd.PropertyType) AndAlso pd.PropertyType IsNot GetType(Byte()) Then Continue For
                Dim c As New GridColumn() With {.FieldName = pd.Name, .Caption = pd.DisplayName, .Name = "col" & pd.Name}
                Columns.Add(c)
                c.VisibleIndex = Columns.Count - 1
            Next
            EndUpdate()
        End Sub

        Friend Function FindProperty(fieldName As String) As PropertyDescriptor
            If Props Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Return Props.Find(fieldName, True)
        End Function

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If _refreshing Then Return
            If e.ListChangedType = ListChangedType.ItemChanged Then
                DataChanged(False)
            ElseIf e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                Props = GetItemProperties(DataList)
                RefreshData()
                LayoutChanged()
            Else
                If e.ListChangedType = ListChangedType.Reset Then Props = GetItemProperties(DataList)
                If PendingNew IsNot Nothing AndAlso DataList IsNot Nothing AndAlso Not DataList.Contains(PendingNew) Then PendingNew = Nothing
                RefreshData()
                ' A row the code added through the BindingSource (AddNew) is focused and so made its current row,
                ' which the code then fills: Mono's BindingSource stays on the row it was on.
                If e.ListChangedType = ListChangedType.ItemAdded AndAlso TypeOf _dataSource Is BindingSource AndAlso e.NewIndex < DataList.Count Then
                    Dim added = TryCast(DataList(e.NewIndex), DataRowView)
                    If added IsNot Nothing AndAlso added.IsNew Then SetFocusedRow(GetRowHandle(e.NewIndex), False)
                End If
            End If
        End Sub

        ''' <summary>Rebuilds the row order: the filters, then groups and sorting; the row being added stays last.</summary>
        Public Overrides Sub RefreshData()
            If _refreshing Then Return
            _refreshing = True
            Try
                Rows.Clear()
                If DataList IsNot Nothing Then
                    Dim filters As New List(Of ColumnFilterInfo)
                    For Each c In Columns
                        Dim fi = c.FilterInfo
                        If Not fi.IsEmpty() Then filters.Add(fi)
                    Next
                    Dim pendingIndex = -1
                    For i = 0 To DataList.Count - 1
                        Dim item = DataList(i)
                        If PendingNew IsNot Nothing AndAlso item Is PendingNew Then
                            pendingIndex = i
                            Continue For
                        End If
                        If Not String.IsNullOrEmpty(FindFilterText) AndAlso Not MatchesFindText(item) Then Continue For
                        ' Auto filter row texts, like the find text, filter rows here even when
                        ' ActiveFilterEnabled is False. In DevExpress, auto filter row conditions
                        ' belong to the view's active filter and are turned off with it.
                        If AutoFilterTexts.Count > 0 AndAlso Not MatchesAutoFilter(item) Then Continue For
                        If ActiveFilterEnabled AndAlso (_filterNode IsNot Nothing OrElse filters.Count > 0) Then
                            Dim getter As Func(Of String, Object) = Function(f) GetItemValue(item, f)
                            Dim ok = True
                            If _filterNode IsNot Nothing Then
                                Try
                                    ok = DevExpress.XtraGrid.CriteriaNode.Truth(_filterNode.Eval(getter))
                                Catch ex As Exception
                                    ok = False
                                End Try
                            End If
                            If ok Then
                                For Each fi In filters
                                    If Not fi.Matches(getter) Then ok = False : Exit For
                                Next
                            End If
                            If Not ok Then Continue For
                        End If
                        Rows.Add(i)
                    Next
                    Dim keys = GetSortColumns()
                    If keys.Count > 0 Then
                        Dim sorted = Rows.ToList()
                        Dim cmp As Comparison(Of Integer) =
                            Function(a, b)
                                For Each k In keys
                                    Dim r = DevExpress.XtraGrid.CriteriaNode.Compare(GetItemValue(DataList(a), k.FieldName), GetItemValue(DataList(b), k.FieldName))
                                    If r <> 0 Then Return If(k.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, -r, r)
                                Next
                                Return a.CompareTo(b)
                            End Function
                        sorted.Sort(cmp)
                        Rows.Clear()
                        Rows.AddRange(sorted)
                    End If
                    If pendingIndex >= 0 Then Rows.Add(pendingIndex)
                End If
            Finally
                _refreshing = False
            End Try
            DataChanged(True)
            ' The row being added is not counted until it joins its list.
            If DataRowCount <> _lastRowCount Then
                _lastRowCount = DataRowCount
                RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            End If
            ' The focus stays on its record wherever the record now is; where the record went away, the row at its
            ' place is focused and FocusedRowChanged is raised.
            Dim kept = If(_focusedItem Is Nothing OrElse DataList Is Nothing, InvalidRowHandle, GetRowHandle(DataList.IndexOf(_focusedItem)))
            If RowCount = 0 Then
                If _focused <> InvalidRowHandle Then SetFocusedRow(InvalidRowHandle, False)
            ElseIf kept <> InvalidRowHandle Then
                _focused = kept
                SyncFocusToDisplay()
            ElseIf _focused < 0 OrElse _focused >= RowCount Then
                SetFocusedRow(If(_focused >= RowCount, RowCount - 1, 0), False)
            Else
                _focusedItem = GetRow(_focused)
                SyncPosition(_focused)
                SyncFocusToDisplay()
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(_focused, _focused))
            End If
        End Sub

        ''' <summary>The text of the find panel: rows show when a visible column's text contains it.</summary>
        Friend FindFilterText As String = ""

        ''' <summary>The texts typed into the auto filter row: a row shows when each column's text begins with its text.</summary>
        Friend ReadOnly AutoFilterTexts As New Dictionary(Of GridColumn, String)

        Private Function MatchesAutoFilter(item As Object) As Boolean
            For Each kv In AutoFilterTexts
                If Not FormatCellValue(kv.Key, GetItemValue(item, kv.Key.FieldName)).StartsWith(kv.Value, StringComparison.CurrentCultureIgnoreCase) Then Return False
            Next
            Return True
        End Function

        Private Function MatchesFindText(item As Object) As Boolean
            For Each c In GetVisibleColumnList()
                If FormatCellValue(c, GetItemValue(item, c.FieldName)).IndexOf(FindFilterText, StringComparison.CurrentCultureIgnoreCase) >= 0 Then Return True
            Next
            Return False
        End Function

        Private Function GetSortColumns() As List(Of GridColumn)
            ' Grouped columns only set the sort order in this stub and add no group rows. In
            ' DevExpress, grouping adds group rows whose row handles are negative.
            Dim list = Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).ToList()
            For Each si In SortInfo
                If si.Column IsNot Nothing AndAlso Not list.Contains(si.Column) AndAlso si.Column.SortOrder <> DevExpress.Data.ColumnSortOrder.None Then list.Add(si.Column)
            Next
            For Each c In Columns
                If c.SortOrder <> DevExpress.Data.ColumnSortOrder.None AndAlso Not list.Contains(c) Then list.Add(c)
            Next
            Return list
        End Function

        ''' <summary>Reads a field of one list item; unbound columns evaluate their expression.</summary>
        Friend Function GetItemValue(item As Object, fieldName As String) As Object
            If item Is Nothing Then Return Nothing
            Dim pd = FindProperty(fieldName)
            If pd IsNot Nothing Then Return pd.GetValue(item)
            Dim col = Columns(fieldName)
            If col IsNot Nothing AndAlso col.UnboundNode IsNot Nothing Then
                Try
                    Return col.UnboundNode.Eval(Function(f) GetItemValue(item, f))
                Catch ex As Exception
                    Return Nothing
                End Try
            End If
            If col IsNot Nothing AndAlso UnboundValues.ContainsKey(item) AndAlso UnboundValues(item).ContainsKey(col.FieldName) Then Return UnboundValues(item)(col.FieldName)
            Return Nothing
        End Function

        ''' <summary>Values of unbound columns that have no expression, kept per row.</summary>
        Friend ReadOnly UnboundValues As New Dictionary(Of Object, Dictionary(Of String, Object))

        ''' <summary>Called when the rows or values change: the display repaints.</summary>
        Friend Overridable Sub DataChanged(rowsChanged As Boolean)
        End Sub

        Friend Overrides Sub OnLoaded()
            If DataList IsNot Nothing Then RefreshData()
            LayoutChanged()
        End Sub

        Friend Overridable Sub OnSortInfoAdded(index As Integer, info As GridColumnSortInfo)
        End Sub

        Friend Function RaiseBeforeLeaveRow(rowHandle As Integer) As Boolean
            Dim e As New RowAllowEventArgs(rowHandle, True)
            RaiseEvent BeforeLeaveRow(Me, e)
            Return e.Allow
        End Function

        Friend Sub SortChangedByColumn(column As GridColumn)
            If IsLocked Then Return
            RefreshData()
            LayoutChanged()
        End Sub

        Friend Sub ColumnsChanged()
            If IsLocked Then Return
            LayoutChanged()
        End Sub

        Public Sub ClearSorting()
            BeginUpdate()
            For Each c In Columns
                If c.GroupIndex < 0 Then c.SortOrder = DevExpress.Data.ColumnSortOrder.None
            Next
            SortInfo.Clear()
            EndUpdate()
            RefreshData()
        End Sub

        Public Overrides Sub EndUpdate()
            Dim wasLocked = UpdateCount = 1
            MyBase.EndUpdate()
            If wasLocked AndAlso Not IsLocked Then RefreshData()
        End Sub

        ' ---- filter ----

        Public Property ActiveFilterString As String
            Get
                Return _filterString
            End Get
            Set(value As String)
                _filterString = If(value, "")
                _filterNode = DevExpress.XtraGrid.CriteriaParser.TryParse(_filterString)
                If _filterString = "" Then ClearAutoFilter()
                RefreshData()
                RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Sub ClearFilters()
            _filterString = ""
            _filterNode = Nothing
            For Each c In Columns
                c.FilterInfo = New ColumnFilterInfo()
            Next
            ClearAutoFilter()
            RefreshData()
            RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Empties the auto filter row: its texts are column filters of the view's filter.</summary>
        Friend Overridable Sub ClearAutoFilter()
            AutoFilterTexts.Clear()
        End Sub

        Public Sub ClearColumnsFilter()
            ClearFilters()
        End Sub

        ' ---- rows ----

        Public ReadOnly Property RowCount As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>The number of data rows, without the row being added.</summary>
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return Rows.Count - If(PendingNew IsNot Nothing AndAlso Rows.Count > 0, 1, 0)
            End Get
        End Property

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < Rows.Count
        End Function

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle) AndAlso PendingNew IsNot Nothing AndAlso DataList(Rows(rowHandle)) Is PendingNew
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsValidRowHandle(rowHandle) OrElse DataList Is Nothing Then Return Nothing
            Return DataList(Rows(rowHandle))
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(_focused)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim r = GetRow(rowHandle)
            If TypeOf r Is DataRowView Then Return CType(r, DataRowView).Row
            Return TryCast(r, DataRow)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(_focused)
        End Function

        ''' <summary>The row handle of the list item at dataSourceIndex.</summary>
        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            Dim h = Rows.IndexOf(dataSourceIndex)
            Return If(h < 0, InvalidRowHandle, h)
        End Function

        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            If Not IsValidRowHandle(rowHandle) Then Return -1
            Return Rows(rowHandle)
        End Function

        Public Function GetVisibleRowHandle(rowVisibleIndex As Integer) As Integer
            Return If(IsValidRowHandle(rowVisibleIndex), rowVisibleIndex, InvalidRowHandle)
        End Function

        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            Return If(IsValidRowHandle(rowHandle), rowHandle, -1)
        End Function

        Public Function GetNextVisibleRow(rowVisibleIndex As Integer) As Integer
            Return If(rowVisibleIndex + 1 < Rows.Count, rowVisibleIndex + 1, InvalidRowHandle)
        End Function

        Public Function GetPrevVisibleRow(rowVisibleIndex As Integer) As Integer
            Return If(rowVisibleIndex - 1 >= 0 AndAlso rowVisibleIndex - 1 < Rows.Count, rowVisibleIndex - 1, InvalidRowHandle)
        End Function

        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                If value <> InvalidRowHandle AndAlso Rows.Count > 0 Then
                    If value < 0 Then value = 0
                    If value >= Rows.Count Then value = Rows.Count - 1
                End If
                If value = _focused Then Return
                Dim e As New RowAllowEventArgs(_focused, True)
                If IsValidRowHandle(_focused) Then RaiseEvent BeforeLeaveRow(Me, e)
                If Not e.Allow Then Return
                SetFocusedRow(value, True)
            End Set
        End Property

        ''' <summary>Moves the focus; the row being added is committed when the focus leaves it.</summary>
        Friend Sub SetFocusedRow(value As Integer, commit As Boolean)
            If value = _focused Then Return
            Dim prev = _focused
            Dim target = GetRow(value)
            If commit AndAlso PendingNew IsNot Nothing AndAlso IsNewItemRow(prev) Then
                CommitPending()
                If target IsNot Nothing AndAlso DataList IsNot Nothing Then
                    Dim idx = DataList.IndexOf(target)
                    If idx >= 0 Then value = GetRowHandle(idx)
                End If
                If value = _focused Then Return
            End If
            _focused = value
            _focusedItem = GetRow(value)
            SyncPosition(value)
            SyncFocusToDisplay()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, value))
        End Sub

        ''' <summary>Moves the BindingSource to the focused row, so that the controls bound to it show that record.</summary>
        Private Sub SyncPosition(value As Integer)
            If TypeOf _dataSource Is BindingSource AndAlso IsValidRowHandle(value) Then
                Try
                    Dim bs = CType(_dataSource, BindingSource)
                    If bs.Position <> Rows(value) AndAlso Rows(value) < bs.Count Then bs.Position = Rows(value)
                Catch ex As Exception
                End Try
            End If
        End Sub

        ''' <summary>Shows the focused row and column in the display control.</summary>
        Friend Overridable Sub SyncFocusToDisplay()
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                If _focusedColumn Is Nothing Then EnsureFocusedColumn()
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                If value Is _focusedColumn Then Return
                Dim prev = _focusedColumn
                _focusedColumn = value
                SyncFocusToDisplay()
                RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prev, value))
            End Set
        End Property

        ''' <summary>Gives the view a focused column (the first visible one) without raising an event.</summary>
        Friend Sub EnsureFocusedColumn()
            Dim vis = GetVisibleColumnList()
            If vis.Count > 0 AndAlso (_focusedColumn Is Nothing OrElse Not vis.Contains(_focusedColumn)) Then _focusedColumn = vis(0)
        End Sub

        Friend Sub SetFocusedColumnFromDisplay(value As GridColumn)
            FocusedColumn = value
        End Sub

        ''' <summary>The focused row handle, or InvalidRowHandle when none: the selected rows.</summary>
        Public Overridable Function GetSelectedRows() As Integer()
            If IsValidRowHandle(_focused) Then Return New Integer() {_focused}
            Return New Integer() {}
        End Function

        ''' <summary>
        ''' In this stub, ColumnView's own SelectAll, ClearSelection and SelectRow have empty
        ''' bodies, and GetSelectedRows gives at most the focused row. In DevExpress, when multiple
        ''' selection is enabled, these methods select and report several rows.
        ''' </summary>
        Public Overridable Sub SelectAll()
        End Sub

        Public Overridable Sub ClearSelection()
        End Sub

        Public Overridable Sub SelectRow(rowHandle As Integer)
        End Sub

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        ' ---- cell values ----

        Private Function ResolveColumn(column As Object) As String
            If TypeOf column Is GridColumn Then Return CType(column, GridColumn).FieldName
            Return Convert.ToString(column)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return Nothing
            Return GetItemValue(item, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(_focused, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(_focused, fieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return FormatCellValue(column, GetRowCellValue(rowHandle, column.FieldName))
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim col = Columns(fieldName)
            If col Is Nothing Then Return Convert.ToString(GetRowCellValue(rowHandle, fieldName))
            Return GetRowCellDisplayText(rowHandle, col)
        End Function

        Public Function GetFocusedRowCellDisplayText(column As GridColumn) As String
            Return GetRowCellDisplayText(_focused, column)
        End Function

        Public Function GetFocusedRowCellDisplayText(fieldName As String) As String
            Return GetRowCellDisplayText(_focused, fieldName)
        End Function

        Public Function GetFocusedDisplayText() As String
            Return GetRowCellDisplayText(_focused, _focusedColumn)
        End Function

        Public Function GetFocusedValue() As Object
            If _focusedColumn Is Nothing Then Return Nothing
            Return GetRowCellValue(_focused, _focusedColumn)
        End Function

        ''' <summary>The text a cell shows: the editor's display text, else the column's DisplayFormat.</summary>
        Friend Function FormatCellValue(column As GridColumn, value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return If(column.ColumnEdit Is Nothing, "", column.ColumnEdit.NullText)
            If column.ColumnEdit IsNot Nothing Then
                Dim m = column.ColumnEdit.GetType().GetMethod("GetDisplayText", New Type() {GetType(Object)})
                If m IsNot Nothing AndAlso m.DeclaringType IsNot GetType(DevExpress.XtraEditors.Repository.RepositoryItem) Then
                    Try
                        Dim t = m.Invoke(column.ColumnEdit, New Object() {value})
                        If t IsNot Nothing Then Return Convert.ToString(t)
                    Catch ex As Exception
                    End Try
                End If
            End If
            Dim fs As String = Nothing
            Try
                fs = column.DisplayFormat.FormatString
            Catch ex As Exception
            End Try
            If Not String.IsNullOrEmpty(fs) Then
                Try
                    If fs.Contains("{") Then Return String.Format(fs, value)
                    Return String.Format("{0:" & fs & "}", value)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(value)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing Then Return
            SetRowCellValue(rowHandle, column.FieldName, value)
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return
            Dim col = Columns(fieldName)
            Dim pd = FindProperty(fieldName)
            If pd Is Nothing Then
                If col Is Nothing Then Return
                If Not UnboundValues.ContainsKey(item) Then UnboundValues(item) = New Dictionary(Of String, Object)
                UnboundValues(item)(col.FieldName) = value
            Else
                Dim v = ConvertTo(value, pd.PropertyType)
                RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, col, v))
                _refreshing = True
                Try
                    pd.SetValue(item, v)
                Finally
                    _refreshing = False
                End Try
            End If
            DataChanged(False)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, col, value))
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(_focused, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(_focused, fieldName, value)
        End Sub

        Public Sub SetFocusedValue(value As Object)
            SetRowCellValue(_focused, _focusedColumn, value)
        End Sub

        ''' <summary>Converts a value to a field's type (text typed into a cell, a number for a text field...).</summary>
        Friend Shared Function ConvertTo(value As Object, type As Type) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                If type Is GetType(String) OrElse Nullable.GetUnderlyingType(type) IsNot Nothing OrElse Not type.IsValueType Then Return If(TypeOf value Is DBNull, value, Nothing)
                Return DBNull.Value
            End If
            Dim t = If(Nullable.GetUnderlyingType(type), type)
            If t.IsInstanceOfType(value) OrElse t Is GetType(Object) Then Return value
            Try
                If TypeOf value Is String AndAlso CStr(value).Trim() = "" AndAlso t IsNot GetType(String) Then Return DBNull.Value
                If t.IsEnum Then Return [Enum].Parse(t, Convert.ToString(value))
                Return Convert.ChangeType(value, t, Globalization.CultureInfo.CurrentCulture)
            Catch ex As Exception
                Return value
            End Try
        End Function

        ' ---- adding, deleting, committing ----

        Public Sub AddNewRow()
            If IsValidRowHandle(_focused) AndAlso Not RaiseBeforeLeaveRow(_focused) Then Return
            CommitPending()
            Dim bl = TryCast(DataList, IBindingList)
            If bl Is Nothing Then Return
            Dim prevFocused = _focused
            _refreshing = True
            Try
                PendingNew = bl.AddNew()
            Finally
                _refreshing = False
            End Try
            RefreshData()
            ' In this stub the row being added takes the last handle, RowCount - 1. In DevExpress
            ' it takes the handle GridControl.NewItemRowHandle.
            Dim h = RowCount - 1
            RaiseEvent InitNewRow(Me, New DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(h))
            If _focused <> h Then
                SetFocusedRow(h, False)
            Else
                SyncFocusToDisplay()
            End If
        End Sub

        ''' <summary>Adds the row being added to its list for good.</summary>
        Friend Function CommitPending() As Boolean
            If PendingNew Is Nothing OrElse DataList Is Nothing Then Return True
            Dim item = PendingNew
            Dim idx = DataList.IndexOf(item)
            Try
                _refreshing = True
                If TypeOf DataList Is ICancelAddNew Then CType(DataList, ICancelAddNew).EndNew(idx)
                If TypeOf item Is IEditableObject Then CType(item, IEditableObject).EndEdit()
            Catch ex As Exception
                _refreshing = False
                PendingNew = Nothing
                Try
                    If TypeOf DataList Is ICancelAddNew Then
                        CType(DataList, ICancelAddNew).CancelNew(DataList.IndexOf(item))
                    ElseIf TypeOf item Is IEditableObject Then
                        CType(item, IEditableObject).CancelEdit()
                    End If
                Catch
                End Try
                RefreshData()
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Finally
                _refreshing = False
            End Try
            PendingNew = Nothing
            RefreshData()
            Dim h = GetRowHandle(DataList.IndexOf(item))
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(h, item))
            Return True
        End Function

        ''' <summary>Ends the edit of the focused row (a row being added joins its list).</summary>
        Public Function UpdateCurrentRow() As Boolean
            PostEditor()
            If PendingNew IsNot Nothing Then Return CommitPending()
            Dim item = GetRow(_focused)
            If TypeOf item Is DataRowView Then
                Try
                    CType(item, DataRowView).EndEdit()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End Try
            End If
            If item IsNot Nothing Then RaiseEvent RowUpdated(Me, New RowObjectEventArgs(_focused, item))
            Return True
        End Function

        Public Sub CancelUpdateCurrentRow()
            ' This stub drops only a row being added and leaves edits to an existing focused row
            ' as they are. DevExpress's CancelUpdateCurrentRow also discards the uncommitted
            ' changes of an existing focused row.
            If PendingNew IsNot Nothing Then DeleteRow(RowCount - 1)
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            Dim item = GetRow(rowHandle)
            If item Is Nothing OrElse (_bindingList IsNot Nothing AndAlso Not _bindingList.AllowRemove) Then Return
            Dim idx = DataList.IndexOf(item)
            Dim row = GetDataRow(rowHandle)
            _refreshing = True
            Try
                If item Is PendingNew Then
                    PendingNew = Nothing
                    If TypeOf DataList Is ICancelAddNew Then
                        CType(DataList, ICancelAddNew).CancelNew(idx)
                    ElseIf TypeOf item Is IEditableObject Then
                        CType(item, IEditableObject).CancelEdit()
                    Else
                        DataList.RemoveAt(idx)
                    End If
                Else
                    DataList.RemoveAt(idx)
                End If
            Finally
                _refreshing = False
            End Try
            UnboundValues.Remove(item)
            RefreshData()
            RaiseEvent RowDeleted(Me, New DevExpress.Data.RowDeletedEventArgs(rowHandle, If(CObj(row), item)))
        End Sub

        Public Sub DeleteSelectedRows()
            Dim rowHandles = GetSelectedRows().Where(Function(h) IsValidRowHandle(h)).OrderByDescending(Function(h) h).ToList()
            For Each h In rowHandles
                DeleteRow(h)
            Next
        End Sub

        ' ---- editors ----

        Public Overridable Sub ShowEditor()
        End Sub

        Public Overridable Sub HideEditor()
        End Sub

        Public Overridable Sub CloseEditor()
            PostEditor()
        End Sub

        Public Overridable Function PostEditor() As Boolean
            Return True
        End Function

        Friend Function RaiseShowingEditor() As Boolean
            Dim e As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, e)
            If Not e.Cancel Then RaiseEvent ShownEditor(Me, EventArgs.Empty)
            Return Not e.Cancel
        End Function

        Friend Sub RaiseHiddenEditor()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Raises ValidatingEditor for a typed value: gives the error text, or Nothing when valid.</summary>
        Friend Function ValidateEditorValue(ByRef value As Object, Optional editFormColumn As GridColumn = Nothing) As String
            Dim e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs
            If editFormColumn IsNot Nothing Then
                e = New DevExpress.XtraGrid.Views.Grid.EditFormValidateEditorEventArgs(editFormColumn) With {.Value = value}
            Else
                e = New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(value)
            End If
            RaiseEvent ValidatingEditor(Me, e)
            value = e.Value
            If Not e.Valid Then Return If(String.IsNullOrEmpty(e.ErrorText), "Invalid value", e.ErrorText)
            Return Nothing
        End Function

        ' ---- summaries ----

        ''' <summary>A total over the filtered rows (or the given row handles).</summary>
        Friend Function ComputeSummary(type As DevExpress.Data.SummaryItemType, fieldName As String, rowHandles As IEnumerable(Of Integer)) As Object
            If rowHandles Is Nothing Then rowHandles = Enumerable.Range(0, RowCount)
            Dim values As New List(Of Object)
            Dim n = 0
            For Each h In rowHandles
                n += 1
                Dim v = DevExpress.XtraGrid.CriteriaNode.Norm(GetRowCellValue(h, fieldName))
                If v IsNot Nothing Then values.Add(v)
            Next
            Select Case type
                Case DevExpress.Data.SummaryItemType.Count
                    Return n
                Case DevExpress.Data.SummaryItemType.Sum
                    ' a column of Double sums as Double, as callers that take the value into Double? need
                    If values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Double) Then Return values.Sum(Function(v) CDbl(v))
                    Dim s As Decimal = 0
                    For Each v In values
                        Dim d As Decimal
                        If Decimal.TryParse(Convert.ToString(v), d) Then s += d
                    Next
                    Return s
                Case DevExpress.Data.SummaryItemType.Average
                    Dim nums = values.Select(Function(v) ToDec(v)).Where(Function(d) d.HasValue).Select(Function(d) d.Value).ToList()
                    If nums.Count = 0 Then Return Nothing
                    Return nums.Sum() / nums.Count
                Case DevExpress.Data.SummaryItemType.Min, DevExpress.Data.SummaryItemType.Max
                    If values.Count = 0 Then Return Nothing
                    Dim best = values(0)
                    For Each v In values
                        Dim r = DevExpress.XtraGrid.CriteriaNode.Compare(v, best)
                        If (type = DevExpress.Data.SummaryItemType.Min AndAlso r < 0) OrElse (type = DevExpress.Data.SummaryItemType.Max AndAlso r > 0) Then best = v
                    Next
                    Return best
            End Select
            Return Nothing
        End Function

        Private Shared Function ToDec(v As Object) As Decimal?
            Dim d As Decimal
            If Decimal.TryParse(Convert.ToString(v), d) Then Return d
            Return Nothing
        End Function

        ' ---- columns for display and export ----

        Public ReadOnly Property VisibleColumns As GridColumnReadOnlyCollection
            Get
                Return New GridColumnReadOnlyCollection(GetVisibleColumnList())
            End Get
        End Property

        Friend Overridable Function GetVisibleColumnList() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible AndAlso c.VisibleIndex >= 0).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        Friend Overrides Function GetExportTable() As List(Of String())
            Dim cols = GetVisibleColumnList()
            Dim t As New List(Of String())
            t.Add(cols.Select(Function(c) c.Caption).ToArray())
            For h = 0 To RowCount - 1
                Dim hh = h
                t.Add(cols.Select(Function(c) GetRowCellDisplayText(hh, c)).ToArray())
            Next
            Return t
        End Function

        Friend Overrides Function GetExportData(ByRef captions As String(), ByRef formats As String()) As List(Of Object())
            Dim cols = GetVisibleColumnList()
            captions = cols.Select(Function(c) c.Caption).ToArray()
            formats = cols.Select(Function(c)
                                      Try
                                          Return c.DisplayFormat.FormatString
                                      Catch ex As Exception
                                          Return ""
                                      End Try
                                  End Function).ToArray()
            Dim data As New List(Of Object())
            For h = 0 To RowCount - 1
                Dim hh = h
                data.Add(cols.Select(Function(c)
                                         Dim v = GetRowCellValue(hh, c.FieldName)
                                         If c.ColumnEdit IsNot Nothing Then Return CObj(GetRowCellDisplayText(hh, c))
                                         Return v
                                     End Function).ToArray())
            Next
            Return data
        End Function
    End Class

End Namespace
