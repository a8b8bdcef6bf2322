' Stand-in for DevExpress WinForms (drop-down editors): LookUpEditBase and LookUpEdit. A look-up binds to
' Properties.DataSource, shows the DisplayMember of the row whose ValueMember is the EditValue, and drops down the rows
' (Properties.Columns, or every field) under a search box; the picked row's key becomes the EditValue.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class LookUpEditBase
        Inherits PopupBaseEdit

        Private fPendingSearch As String = ""
        Private fRefreshPending As Boolean

        Public Sub New()
            MyBase.New()
            AddHandler Properties.RowsChanged, AddressOf OnRowsChanged
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
            AddHandler Properties.RowsChanged, AddressOf OnRowsChanged
        End Sub

        ' The rows changed: show the text again, once for a burst of changes (a fill adds many rows).
        Private Sub OnRowsChanged(sender As Object, e As EventArgs)
            If Not IsHandleCreated Then
                UpdateInner()
                Return
            End If
            If fRefreshPending Then Return
            fRefreshPending = True
            BeginInvoke(New Action(Sub()
                                       fRefreshPending = False
                                       If Not IsDisposed Then UpdateInner()
                                   End Sub))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then RemoveHandler Properties.RowsChanged, AddressOf OnRowsChanged
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property

        ' The text shows the picked row; typed text picks by display text when the user leaves.
        Protected Overrides ReadOnly Property LiveTextValue As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Function ParseText(text As String) As Object
            If text.Trim() = "" Then Return Nothing
            If text = DisplayText Then Return EditValue
            Dim i As Integer = Properties.IndexOfDisplayText(text)
            If i >= 0 Then Return Properties.KeyOfRow(i)
            Return EditValue
        End Function

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                EditValue = ParseText(If(value, ""))
            End Set
        End Property

        ' A typed character opens the drop-down with the character in its search box.
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard Then Return
            e.Handled = True
            fPendingSearch = e.KeyChar.ToString()
            ShowPopup()
        End Sub

        ' The list part of the drop-down; PickFocused gives the key of the row it has focused (or Nothing).
        Friend Overridable Function CreateListControl(pick As Action) As Control
            Return Nothing
        End Function

        Friend Overridable Sub FilterList(list As Control, text As String)
        End Sub

        Friend Overridable Function FocusedKey(list As Control, ByRef found As Boolean) As Object
            found = False
            Return Nothing
        End Function

        Friend Overridable Sub MoveFocus(list As Control, down As Boolean)
            list.Focus()
        End Sub

        Friend Overrides Function CreatePopupControl() As Control
            Dim host As New Panel With {.Size = Properties.PopupSizeFor(Width)}
            Dim search As New TextBox With {.Dock = DockStyle.Top}
            Dim list As Control = Nothing
            Dim pick As Action = Sub()
                                     Dim found As Boolean
                                     Dim key As Object = FocusedKey(list, found)
                                     If Not found Then Return
                                     ' The value changes while the drop-down is still on the picked row; a BindingSource
                                     ' given as the data source moves to that row first.
                                     Dim bs As BindingSource = TryCast(Properties.DataSource, BindingSource)
                                     Dim i As Integer = Properties.IndexOfKey(key)
                                     If bs IsNot Nothing AndAlso i >= 0 AndAlso i < bs.Count Then bs.Position = i
                                     EditValue = key
                                     ClosePopup()
                                     If Not IsDisposed Then SelectAll()
                                 End Sub
            list = CreateListControl(pick)
            If list Is Nothing Then Return Nothing
            list.Dock = DockStyle.Fill
            host.Controls.Add(list)
            host.Controls.Add(search)
            AddHandler search.TextChanged, Sub(s, ev) FilterList(list, search.Text)
            AddHandler search.KeyDown, Sub(s, ev)
                                           Select Case ev.KeyCode
                                               Case Keys.Enter
                                                   ev.Handled = True
                                                   ev.SuppressKeyPress = True
                                                   pick()
                                               Case Keys.Down, Keys.Up
                                                   ev.Handled = True
                                                   MoveFocus(list, ev.KeyCode = Keys.Down)
                                           End Select
                                       End Sub
            host.Tag = search
            Return host
        End Function

        Friend Overrides Sub OnPopupShown(content As Control)
            Dim search As TextBox = CType(content.Tag, TextBox)
            search.Focus()
            If fPendingSearch <> "" Then
                search.Text = fPendingSearch
                search.SelectionStart = search.TextLength
                fPendingSearch = ""
            End If
        End Sub

        Friend Overrides Sub OnPopupClosed(content As Control)
            ' The list may be kept by the editor (a grid view's control): take it out before disposing.
            For Each c As Control In content.Controls.Cast(Of Control)().ToList()
                If KeepsListControl(c) Then content.Controls.Remove(c)
            Next
            content.Dispose()
        End Sub

        Friend Overridable Function KeepsListControl(c As Control) As Boolean
            Return False
        End Function
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        ' The position of the picked row in the data source (-1: none).
        Public Property ItemIndex As Integer
            Get
                Return Properties.IndexOfKey(EditValue)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.RowCount Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.KeyOfRow(value)
                End If
            End Set
        End Property

        Friend Overrides Function CreateListControl(pick As Action) As Control
            Dim lv As New ListView With {.View = View.Details, .FullRowSelect = True, .HideSelection = False, .MultiSelect = False,
                                         .HeaderStyle = ColumnHeaderStyle.Nonclickable}
            If Properties.AppearanceDropDown.Options.UseFont Then lv.Font = Properties.AppearanceDropDown.GetFont() Else lv.Font = Font
            ' Column widths are shares of the drop-down's width.
            Dim cols As List(Of LookUpColumnInfo) = Properties.ShownColumns()
            Dim total As Integer = cols.Sum(Function(c) If(c.Width > 0, c.Width, 20))
            Dim available As Integer = Properties.PopupSizeFor(Width).Width - 24
            For Each c As LookUpColumnInfo In cols
                lv.Columns.Add(If(String.IsNullOrEmpty(c.Caption), c.FieldName, c.Caption), Math.Max(30, available * If(c.Width > 0, c.Width, 20) \ total), ToAlignment(c.Alignment))
            Next
            FilterList(lv, "")
            AddHandler lv.ItemActivate, Sub(s, ev) pick()
            AddHandler lv.MouseClick, Sub(s, ev) pick()
            AddHandler lv.KeyDown, Sub(s, ev)
                                       If ev.KeyCode = Keys.Enter Then
                                           ev.Handled = True
                                           pick()
                                       End If
                                   End Sub
            Return lv
        End Function

        Private Shared Function ToAlignment(a As DevExpress.Utils.HorzAlignment) As HorizontalAlignment
            Return ToHorizontalAlignment(a)
        End Function

        Friend Overrides Sub FilterList(list As Control, text As String)
            Dim lv As ListView = CType(list, ListView)
            Dim cols As List(Of LookUpColumnInfo) = Properties.ShownColumns()
            Dim current As Integer = Properties.IndexOfKey(EditValue)
            Dim order As IEnumerable(Of Integer) = Enumerable.Range(0, Properties.RowCount)
            Dim sortColumn As LookUpColumnInfo = cols.FirstOrDefault(Function(c) c.SortOrder <> DevExpress.Data.ColumnSortOrder.None)
            If sortColumn IsNot Nothing Then
                If sortColumn.SortOrder = DevExpress.Data.ColumnSortOrder.Descending Then
                    order = order.OrderByDescending(Function(r) Properties.FieldValue(r, sortColumn.FieldName), New ValueComparer())
                Else
                    order = order.OrderBy(Function(r) Properties.FieldValue(r, sortColumn.FieldName), New ValueComparer())
                End If
            End If
            lv.BeginUpdate()
            lv.Items.Clear()
            For Each i As Integer In order.ToList()
                Dim texts As New List(Of String)
                Dim match As Boolean = String.IsNullOrEmpty(text)
                For Each c As LookUpColumnInfo In cols
                    Dim t As String = Properties.ColumnText(i, c)
                    texts.Add(t)
                    If Not match AndAlso t.IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then match = True
                Next
                If Not match Then Continue For
                Dim item As New ListViewItem(If(texts.Count > 0, texts(0), "")) With {.Tag = i}
                For k As Integer = 1 To texts.Count - 1
                    item.SubItems.Add(texts(k))
                Next
                lv.Items.Add(item)
                If i = current OrElse (Not String.IsNullOrEmpty(text) AndAlso lv.Items.Count = 1) Then
                    lv.SelectedItems.Clear()
                    item.Selected = True
                    item.Focused = True
                End If
            Next
            lv.EndUpdate()
            If lv.SelectedItems.Count > 0 Then lv.SelectedItems(0).EnsureVisible()
        End Sub

        ' Orders field values: numbers and dates by value, the rest by text; empty first.
        Private Class ValueComparer
            Implements IComparer(Of Object)

            Public Function Compare(x As Object, y As Object) As Integer Implements IComparer(Of Object).Compare
                Dim xe As Boolean = x Is Nothing OrElse TypeOf x Is DBNull
                Dim ye As Boolean = y Is Nothing OrElse TypeOf y Is DBNull
                If xe OrElse ye Then Return If(xe, If(ye, 0, -1), 1)
                If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then Return CType(x, IComparable).CompareTo(y)
                Return String.Compare(x.ToString(), y.ToString(), StringComparison.CurrentCultureIgnoreCase)
            End Function
        End Class

        Friend Overrides Function FocusedKey(list As Control, ByRef found As Boolean) As Object
            Dim lv As ListView = CType(list, ListView)
            Dim item As ListViewItem = If(lv.SelectedItems.Count > 0, lv.SelectedItems(0), If(lv.Items.Count > 0, lv.Items(0), Nothing))
            found = item IsNot Nothing
            If Not found Then Return Nothing
            Return Properties.KeyOfRow(CInt(item.Tag))
        End Function

        Friend Overrides Sub MoveFocus(list As Control, down As Boolean)
            Dim lv As ListView = CType(list, ListView)
            If lv.Items.Count = 0 Then Return
            Dim i As Integer = If(lv.SelectedIndices.Count > 0, lv.SelectedIndices(0), -1)
            i = Math.Max(0, Math.Min(lv.Items.Count - 1, i + If(down, 1, -1)))
            lv.SelectedItems.Clear()
            lv.Items(i).Selected = True
            lv.Items(i).Focused = True
            lv.Items(i).EnsureVisible()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase

        Private fDataSource As Object
        Private fDisplayMember As String = ""
        Private fValueMember As String = ""
        Private fBoundList As IBindingList

        Public Property DataSource As Object
            Get
                Return fDataSource
            End Get
            Set(value As Object)
                If fBoundList IsNot Nothing Then RemoveHandler fBoundList.ListChanged, AddressOf OnSourceListChanged
                fDataSource = value
                fBoundList = TryCast(If(value Is Nothing, Nothing, ListBindingHelper.GetList(value)), IBindingList)
                If fBoundList IsNot Nothing Then AddHandler fBoundList.ListChanged, AddressOf OnSourceListChanged
                OnDataChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return fDisplayMember
            End Get
            Set(value As String)
                fDisplayMember = If(value, "")
                OnDataChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return fValueMember
            End Get
            Set(value As String)
                fValueMember = If(value, "")
                OnDataChanged()
            End Set
        End Property

        Public Property KeyMember As String = ""
        ''' <summary>
        ''' ShowFooter is only stored in this stub and draws nothing, while DevExpress shows a
        ''' footer at the bottom of the drop-down when it is set.
        ''' </summary>
        Public Property ShowFooter As Boolean

        ' Raised when the rows change (filled, edited).
        Friend Event RowsChanged As EventHandler

        Private Sub OnSourceListChanged(sender As Object, e As ListChangedEventArgs)
            fKeyIndex = Nothing
            RaiseEvent RowsChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub OnDataChanged()
            fKeyIndex = Nothing
            OnPropertiesChanged()
        End Sub

        Friend Function Rows() As IList
            Return LookUpData.GetList(fDataSource)
        End Function

        Friend ReadOnly Property RowCount As Integer
            Get
                Return Rows().Count
            End Get
        End Property

        Friend Function FieldValue(rowIndex As Integer, field As String) As Object
            Dim list As IList = Rows()
            If rowIndex < 0 OrElse rowIndex >= list.Count Then Return Nothing
            Return LookUpData.GetValue(LookUpData.GetProperties(fDataSource), list(rowIndex), field)
        End Function

        Friend Function KeyOfRow(rowIndex As Integer) As Object
            Return FieldValue(rowIndex, fValueMember)
        End Function

        ' Row positions by key text, built on first use and dropped when the rows or members change.
        Private fKeyIndex As Dictionary(Of String, Integer)

        Friend Function IndexOfKey(key As Object) As Integer
            If key Is Nothing OrElse TypeOf key Is DBNull Then Return -1
            If fKeyIndex Is Nothing Then
                Dim map As New Dictionary(Of String, Integer)
                Dim rowList As IList = Rows()
                Dim rowProps As PropertyDescriptorCollection = LookUpData.GetProperties(fDataSource)
                For i As Integer = 0 To rowList.Count - 1
                    Dim k As Object = LookUpData.GetValue(rowProps, rowList(i), fValueMember)
                    If k Is Nothing OrElse TypeOf k Is DBNull Then Continue For
                    Dim text As String = Convert.ToString(k, Globalization.CultureInfo.InvariantCulture)
                    If Not map.ContainsKey(text) Then map.Add(text, i)
                Next
                fKeyIndex = map
            End If
            Dim found As Integer
            If fKeyIndex.TryGetValue(Convert.ToString(key, Globalization.CultureInfo.InvariantCulture), found) Then Return found
            Dim list As IList = Rows()
            Dim props As PropertyDescriptorCollection = LookUpData.GetProperties(fDataSource)
            For i As Integer = 0 To list.Count - 1
                If LookUpData.SameKey(LookUpData.GetValue(props, list(i), fValueMember), key) Then Return i
            Next
            Return -1
        End Function

        Friend Function IndexOfDisplayText(text As String) As Integer
            Dim list As IList = Rows()
            Dim props As PropertyDescriptorCollection = LookUpData.GetProperties(fDataSource)
            Dim member As String = If(fDisplayMember = "", fValueMember, fDisplayMember)
            For i As Integer = 0 To list.Count - 1
                If String.Equals(LookUpData.ToText(LookUpData.GetValue(props, list(i), member)), text, StringComparison.CurrentCultureIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        ' The data source's row whose ValueMember is the key (a DataRowView for tables), or Nothing.
        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            Dim i As Integer = IndexOfKey(keyValue)
            If i < 0 Then Return Nothing
            Return Rows()(i)
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return NullText
            Dim i As Integer = IndexOfKey(value)
            If i < 0 Then Return NullText
            Dim member As String = If(fDisplayMember = "", fValueMember, fDisplayMember)
            Return FormatValue(FieldValue(i, member), DisplayFormat.FormatString)
        End Function

        ' The drop-down's size for an editor of the given width.
        Friend Overridable Function PopupSizeFor(editorWidth As Integer) As Size
            Return New Size(Math.Max(editorWidth, 250), 260)
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.LookUpEditBase(Me)
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        Private ReadOnly fColumns As New DevExpress.XtraEditors.Controls.LookUpColumnInfoCollection()

        Public ReadOnly Property Columns As DevExpress.XtraEditors.Controls.LookUpColumnInfoCollection
            Get
                Return fColumns
            End Get
        End Property

        ''' <summary>
        ''' The drop-down's height always counts seven rows in this stub, while DevExpress exposes
        ''' DropDownRows as a property that can be set.
        ''' </summary>
        Private Const DropDownRows As Integer = 7

        ' The columns the drop-down shows: the visible Columns, or every field of the data.
        Friend Function ShownColumns() As List(Of DevExpress.XtraEditors.Controls.LookUpColumnInfo)
            Dim result As List(Of DevExpress.XtraEditors.Controls.LookUpColumnInfo) = fColumns.Where(Function(c) c.Visible).ToList()
            If result.Count > 0 Then Return result
            For Each pd As PropertyDescriptor In LookUpData.GetProperties(DataSource)
                If pd.PropertyType Is GetType(Byte()) OrElse GetType(IList).IsAssignableFrom(pd.PropertyType) Then Continue For
                result.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(pd.Name, pd.DisplayName))
            Next
            If result.Count = 0 Then result.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo(DisplayMember, DisplayMember))
            Return result
        End Function

        Friend Function ColumnText(rowIndex As Integer, column As DevExpress.XtraEditors.Controls.LookUpColumnInfo) As String
            Dim v As Object = FieldValue(rowIndex, column.FieldName)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Return FormatValue(v, column.FormatString)
        End Function

        Friend Overrides Function PopupSizeFor(editorWidth As Integer) As Size
            Dim w As Integer = Math.Max(editorWidth, ShownColumns().Count * 120 + 24)
            Return New Size(w, 24 + Math.Max(3, DropDownRows) * 22 + 30)
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.LookUpEdit(Me)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub

        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub

        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As DevExpress.Utils.FormatType,
                       formatString As String, visible As Boolean, alignment As DevExpress.Utils.HorzAlignment)
            Me.New(fieldName, caption)
            Me.Width = width
            Me.FormatType = formatType
            Me.FormatString = formatString
            Me.Visible = visible
            Me.Alignment = alignment
        End Sub

        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As DevExpress.Utils.FormatType,
                       formatString As String, visible As Boolean, alignment As DevExpress.Utils.HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment)
            Me.SortOrder = sortOrder
        End Sub

        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        ''' <summary>
        ''' FormatType is stored but ignored in this stub, because ColumnText formats by
        ''' FormatString alone, while DevExpress uses FormatType to decide how FormatString is
        ''' applied.
        ''' </summary>
        Public Property FormatType As DevExpress.Utils.FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As DevExpress.Utils.HorzAlignment
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits ObjectModel.Collection(Of LookUpColumnInfo)

        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c As LookUpColumnInfo In columns
                Add(c)
            Next
        End Sub
    End Class

End Namespace
