' Stand-in for DevExpress (grid): GridView, shown in a virtual-mode DataGridView over the
' view's rows, with a footer of column summaries, in-cell editing (the column's repository item edits
' the cell) and the popup edit form; plus its option and appearance objects.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>
    ''' GridView's own code reads ShowIndicator, ShowColumnHeaders, ColumnAutoWidth, ShowFooter,
    ''' ShowAutoFilterRow and NewItemRowPosition. Its display has no group panel, view caption,
    ''' preview rows or detail buttons, so those options show nothing, where DevExpress draws them.
    ''' </summary>
    Public Class GridOptionsView
        Public Property AnimationType As GridAnimationType
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ColumnHeaderAutoHeight As DefaultBoolean = DefaultBoolean.Default
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
        Public Property NewItemRowPosition As NewItemRowPosition = NewItemRowPosition.None
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowHorizontalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowVerticalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowIndicator As Boolean = True
        Public Property ShowPreview As Boolean
        Public Property ShowBands As Boolean = True
        Public Property ShowViewCaption As Boolean
        Public Property RowAutoHeight As Boolean
        Friend Owner As GridView
    End Class

    ''' <summary>
    ''' GridView reads Editable, ReadOnly, AllowAddRows and AutoPopulateColumns but not EditingMode.
    ''' Cells edit in place, and the popup form opens when ShowEditForm is called, where DevExpress
    ''' opens the edit form itself in the EditForm modes.
    ''' </summary>
    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowFixedGroups As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowPixelScrolling As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoExpandAllGroups As Boolean
        Public Property AutoPopulateColumns As Boolean = True
        Public Property Editable As Boolean = True
        Public Property EditingMode As GridEditingMode = GridEditingMode.Default
        Public Property [ReadOnly] As Boolean
    End Class

    ''' <summary>
    ''' GridView reads AllowSort alone: a header click sorts, but its display offers no filter
    ''' buttons in the headers and no grouping by dragging a column, as DevExpress does.
    ''' </summary>
    Public Class GridOptionsCustomization
        Public Property AllowSort As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property CustomizationFormSnapMode As DevExpress.Utils.Controls.SnapMode
    End Class

    Public Class GridOptionsDetail
        Public Property AutoZoomDetail As Boolean
        Public Property EnableMasterViewMode As Boolean = True
    End Class

    Public Class GridOptionsEditForm
        Public Property EditFormColumnCount As Integer = 3
        Public Property PopupEditFormWidth As Integer = 500
    End Class

    ''' <summary>
    ''' Only AlwaysVisible shows the find panel here, while DevExpress also opens it on Ctrl+F.
    ''' </summary>
    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindDelay As Integer = 1000
        Public Property FindMode As DevExpress.XtraEditors.FindMode
        Public Property ShowClearButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowFindButton As Boolean = True
    End Class

    ''' <summary>
    ''' The display has no header or column context menu, so these settings change nothing, unlike
    ''' DevExpress's column header menu.
    ''' </summary>
    Public Class GridOptionsMenu
        Public Property ShowConditionalFormattingItem As Boolean
        Public Property EnableColumnMenu As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
    End Class

    ''' <summary>
    ''' Only RtfPageHeader reaches the printout; GridView does not read RtfPageFooter or
    ''' PrintDetails.
    ''' </summary>
    Public Class GridOptionsPrint
        Public Property PrintDetails As Boolean
        Public Property RtfPageHeader As String = ""
        Public Property RtfPageFooter As String = ""
    End Class

    ''' <summary>
    ''' GridView reads MultiSelect alone. The focused row is coloured as the DataGridView's full-row
    ''' selection, not through the EnableAppearance switches DevExpress uses.
    ''' </summary>
    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property MultiSelect As Boolean
    End Class

    ''' <summary>
    ''' GridView reads Row, HeaderPanel, Empty, FocusedRow and FooterPanel. It does not apply the
    ''' others, EvenRow and OddRow included, where DevExpress paints them.
    ''' </summary>
    Public Class GridViewAppearances
        Public ReadOnly Property Empty As New AppearanceObject()
        Public ReadOnly Property EvenRow As New AppearanceObject()
        Public ReadOnly Property OddRow As New AppearanceObject()
        Public ReadOnly Property FocusedCell As New AppearanceObject()
        Public ReadOnly Property FocusedRow As New AppearanceObject()
        Public ReadOnly Property FooterPanel As New AppearanceObject()
        Public ReadOnly Property GroupFooter As New AppearanceObject()
        Public ReadOnly Property GroupRow As New AppearanceObject()
        Public ReadOnly Property GroupPanel As New AppearanceObject()
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property HideSelectionRow As New AppearanceObject()
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property RowSeparator As New AppearanceObject()
        Public ReadOnly Property SelectedRow As New AppearanceObject()
        Public ReadOnly Property Preview As New AppearanceObject()
        Public ReadOnly Property ViewCaption As New AppearanceObject()
        Public ReadOnly Property BandPanel As New AppearanceObject()
    End Class

    ''' <summary>
    ''' The printout uses none of these: its fonts are fixed Arial and its text black.
    ''' </summary>
    Public Class GridViewPrintAppearances
        Public ReadOnly Property FooterPanel As New AppearanceObject()
        Public ReadOnly Property GroupFooter As New AppearanceObject()
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property GroupRow As New AppearanceObject()
    End Class

    ''' <summary>The DataGridView that shows a GridView.</summary>
    Friend Class GridViewGrid
        Inherits DataGridView

        Friend EnterKeyHook As Func(Of Keys, Boolean)
        Friend FixedClick As Func(Of Point, Point)
        Private _shift As Integer
        Friend EditorTabHook As Func(Of Boolean)
        Friend BeforeMouseDown As Func(Of MouseEventArgs, Boolean)
        Friend AfterMouseDown As Action(Of MouseEventArgs)
        Friend BeforeMouseUp As Action(Of MouseEventArgs)

        Public Sub New()
            DoubleBuffered = True
        End Sub

        ' The vertical scroll bar: the columns that fill the grid leave its width free while it shows.
        Friend ReadOnly Property VerticalBar As ScrollBar
            Get
                Return VerticalScrollBar
            End Get
        End Property

        ' The grid handles Enter itself without a KeyDown event: the view's KeyDown sees it first. Enter in a
        ' column's editor (a child of the grid) goes to that editor, which posts its value.
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If (keyData And Keys.KeyCode) = Keys.Enter AndAlso Not IsCurrentCellInEditMode AndAlso Not Focused AndAlso ContainsFocus Then Return False
            If (keyData And Keys.KeyCode) = Keys.Enter AndAlso Not IsCurrentCellInEditMode AndAlso EnterKeyHook IsNot Nothing AndAlso EnterKeyHook(keyData) Then Return True
            ' Tab in a column's editor closes it and moves to the next cell, as Tab in the grid's own cells does.
            If (keyData And Keys.KeyCode) = Keys.Tab AndAlso Not IsCurrentCellInEditMode AndAlso Not Focused AndAlso ContainsFocus AndAlso EditorTabHook IsNot Nothing AndAlso Not EditorTabHook() Then Return True
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Friend Sub EnterAfterEditor()
            ProcessDialogKey(Keys.Enter)
        End Sub

        ' A click whose row went away while the grid handled it (the program deleted the row from the focus events on
        ' the way) ends there: WinForms would throw on the row.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _shift = If(FixedClick Is Nothing, 0, FixedClick(e.Location).X - e.X)
            If BeforeMouseDown IsNot Nothing AndAlso Not BeforeMouseDown(Shifted(e)) Then Return
            Try
                MyBase.OnMouseDown(Shifted(e))
            Catch ex As ArgumentOutOfRangeException
            End Try
            AfterMouseDown?.Invoke(e)
        End Sub

        ' A press on a fixed column drawn at the grid's edge goes to that column's own cell, brought into view; so do its
        ' release and its click.
        Private Function Shifted(e As MouseEventArgs) As MouseEventArgs
            Return If(_shift = 0, e, New MouseEventArgs(e.Button, e.Clicks, e.X + _shift, e.Y, e.Delta))
        End Function

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            BeforeMouseUp?.Invoke(e)
            MyBase.OnMouseUp(Shifted(e))
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(Shifted(e))
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(Shifted(e))
        End Sub
    End Class

    Public Class GridView
        Inherits ColumnView

        Private _host As Panel
        Private _dgv As GridViewGrid
        Private _footer As Panel
        Private _syncing As Boolean
        Private _building As Boolean
        Private _groupCount As Integer
        Private _editor As Control
        Private _editorColumn As GridColumn
        Private _editorRow As Integer
        Private _pressed As Control
        Private _clickRow As Integer
        Private _clickColumn As GridColumn
        Private ReadOnly _buttonPainters As New Dictionary(Of DevExpress.XtraEditors.Repository.RepositoryItem, DevExpress.XtraEditors.ButtonEdit)
        Private _openedAt As Date
        Private _openedPoint As Point
        Private _rowHeight As Integer = -1
        Private _findPanel As Panel
        Private _findBox As TextBox
        Private _newRowLink As Label
        Private _autoFilterPanel As Panel
        Private ReadOnly _autoFilterBoxes As New Dictionary(Of GridColumn, TextBox)

        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail()
        Public ReadOnly Property OptionsEditForm As New GridOptionsEditForm()
        Public ReadOnly Property OptionsFind As New GridOptionsFind()
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu()
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation()
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public ReadOnly Property AppearancePrint As New GridViewPrintAppearances()
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection()
        ''' <summary>
        ''' GridView does not read these properties, so the border, focus rectangle, fixed line,
        ''' group text, preview and caption follow the DataGridView's own drawing, and the scroll
        ''' bars show when the DataGridView decides, unlike DevExpress.
        ''' </summary>
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property FixedLineWidth As Integer = 2
        Public Property GroupFormat As String = "{0}: [#image]{1} {2}"
        Public Property PreviewFieldName As String = ""
        Public Property ViewCaption As String = ""
        Public Property ViewCaptionHeight As Integer = -1
        Public Property VertScrollVisibility As ScrollVisibility
        Public Property HorzScrollVisibility As ScrollVisibility

        Public Event RowCellClick As RowCellClickEventHandler
        Public Event RowClick As RowClickEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        Public Event CustomDrawEmptyForeground As CustomDrawEventHandler
        Public Event ShowingPopupEditForm As ShowingPopupEditFormEventHandler

        ' The view is a grid look-up's drop-down, whose cells are not edited.
        Friend Property InDropDown As Boolean

        Public Property RowHeight As Integer
            Get
                Return _rowHeight
            End Get
            Set(value As Integer)
                _rowHeight = value
                If _dgv IsNot Nothing AndAlso value > 0 Then _dgv.RowTemplate.Height = value : LayoutChanged()
            End Set
        End Property

        ''' <summary>The number of grouped columns; set, it groups by the first SortInfo entries.</summary>
        Public Property GroupCount As Integer
            Get
                Return Columns.Where(Function(c) c.GroupIndex >= 0).Count()
            End Get
            Set(value As Integer)
                _groupCount = value
                For i = 0 To Math.Min(value, SortInfo.Count) - 1
                    If SortInfo(i).Column IsNot Nothing Then SortInfo(i).Column.GroupIndex = i
                Next
            End Set
        End Property

        Friend Overrides Sub OnSortInfoAdded(index As Integer, info As GridColumnSortInfo)
            If index < _groupCount AndAlso info.Column IsNot Nothing Then info.Column.GroupIndex = index
        End Sub

        Friend Overrides Function AutoPopulateColumns() As Boolean
            Return OptionsBehavior.AutoPopulateColumns
        End Function

        Public Sub ClearGrouping()
            BeginUpdate()
            For Each c In Columns
                c.GroupIndex = -1
            Next
            EndUpdate()
        End Sub

        ''' <summary>
        ''' This has an empty body here, while DevExpress expands every group row.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        ''' <summary>
        ''' This has an empty body here, while DevExpress collapses every group row.
        ''' </summary>
        Public Sub CollapseAllGroups()
        End Sub

        ' ---- the display ----

        Friend Overrides Function GetViewControl() As Control
            If _host Is Nothing Then CreateDisplay()
            Return _host
        End Function

        Private Sub CreateDisplay()
            _host = New Panel() With {.Dock = DockStyle.Fill}
            _dgv = New GridViewGrid() With {
                .Dock = DockStyle.Fill,
                .VirtualMode = True,
                .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False,
                .AllowUserToResizeRows = False,
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
                .BackgroundColor = SystemColors.Window,
                .BorderStyle = System.Windows.Forms.BorderStyle.None,
                .RowHeadersWidth = 24}
            _footer = New Panel() With {.Dock = DockStyle.Bottom, .Height = 22, .Visible = False}
            _findPanel = New Panel() With {.Dock = DockStyle.Top, .Height = 32, .Visible = False, .Padding = New System.Windows.Forms.Padding(4)}
            _findBox = New TextBox() With {.Dock = DockStyle.Fill}
            Dim clear As New Button() With {.Text = "Clear", .Dock = DockStyle.Right, .Width = 60, .Height = 24}
            _findPanel.Controls.Add(_findBox)
            _findPanel.Controls.Add(clear)
            ' The new item row is this link label docked above or below the rows, not a row inside
            ' the grid as in DevExpress.
            _newRowLink = New Label() With {.Text = "Click here to add a new row", .AutoSize = False, .Height = 22, .TextAlign = ContentAlignment.MiddleCenter, .ForeColor = Color.Blue, .BackColor = SystemColors.Window, .Cursor = Cursors.Hand, .Visible = False}
            _host.Controls.Add(_dgv)
            _host.Controls.Add(_newRowLink)
            _host.Controls.Add(_footer)
            _autoFilterPanel = New Panel() With {.Dock = DockStyle.Top, .Height = 24, .Visible = False}
            _host.Controls.Add(_autoFilterPanel)
            _host.Controls.Add(_findPanel)
            AddHandler _dgv.Scroll, Sub(s, e) PositionAutoFilter()
            AddHandler _dgv.ColumnWidthChanged, Sub(s, e) PositionAutoFilter()
            AddHandler _dgv.Resize, Sub(s, e) PositionAutoFilter()
            AddHandler _dgv.Resize, Sub(s, e) FitColumns()
            AddHandler _dgv.VerticalBar.VisibleChanged, Sub(s, e) If _dgv.IsHandleCreated Then _dgv.BeginInvoke(New MethodInvoker(AddressOf FitColumns))
            ' The find text filters the rows at each change of the text, without the
            ' OptionsFind.FindDelay wait that DevExpress makes.
            AddHandler _findBox.TextChanged, Sub()
                                                 FindFilterText = _findBox.Text.Trim()
                                                 RefreshData()
                                             End Sub
            AddHandler clear.Click, Sub() _findBox.Text = ""
            ' The first editable column is focused before the row is added, so that the row starts with no edit.
            AddHandler _newRowLink.Click, Sub()
                                                    Dim first = GetVisibleColumnList().FirstOrDefault(Function(c) c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly)
                                                    If first IsNot Nothing Then FocusedColumn = first
                                                    AddNewRow()
                                                    _dgv.Focus()
                                                    ShowEditor()
                                                End Sub
            AddHandler _dgv.CellValueNeeded, AddressOf Dgv_CellValueNeeded
            AddHandler _dgv.CellValuePushed, AddressOf Dgv_CellValuePushed
            AddHandler _dgv.CellValidating, AddressOf Dgv_CellValidating
            AddHandler _dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            AddHandler _dgv.CellEndEdit, AddressOf Dgv_CellEndEdit
            AddHandler _dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            AddHandler _dgv.CurrentCellDirtyStateChanged, AddressOf Dgv_CurrentCellDirtyStateChanged
            AddHandler _dgv.CellMouseClick, AddressOf Dgv_CellMouseClick
            AddHandler _dgv.ColumnHeaderMouseClick, AddressOf Dgv_ColumnHeaderMouseClick
            AddHandler _dgv.CellFormatting, AddressOf Dgv_CellFormatting
            AddHandler _dgv.CellPainting, AddressOf Dgv_CellPainting
            AddHandler _dgv.Paint, AddressOf Dgv_Paint
            AddHandler _dgv.Paint, Sub(s, e) PaintFixed(e.Graphics)
            _dgv.FixedClick = Function(p)
                                  For i = 0 To _dgv.Columns.Count - 1
                                      Dim b = FixedBounds(i)
                                      If b.IsEmpty OrElse p.X < b.X OrElse p.X >= b.Right Then Continue For
                                      Dim row = _dgv.HitTest(p.X, p.Y).RowIndex
                                      If row < 0 AndAlso _dgv.CurrentCell IsNot Nothing Then row = _dgv.CurrentCell.RowIndex
                                      If row < 0 Then Return p
                                      Try
                                          _dgv.CurrentCell = _dgv(i, row)
                                      Catch ex As InvalidOperationException
                                          Return p
                                      End Try
                                      Return New Point(_dgv.GetColumnDisplayRectangle(i, True).X + p.X - b.X, p.Y)
                                  Next
                                  Return p
                              End Function
            AddHandler _dgv.Click, Sub(s, e)
                                       RaiseClick(e)
                                       GridControl?.RaiseGridClick(e)
                                   End Sub
            AddHandler _dgv.DoubleClick, Sub(s, e)
                                             RaiseDoubleClick(e)
                                             GridControl?.RaiseGridDoubleClick(e)
                                         End Sub
            AddHandler _dgv.KeyDown, Sub(s, e)
                                         RaiseKeyDown(e)
                                         If Not e.Handled Then GridControl?.RaiseGridKeyDown(e)
                                     End Sub
            _dgv.EnterKeyHook = Function(k)
                                    Dim e As New KeyEventArgs(k)
                                    RaiseKeyDown(e)
                                    Return e.Handled
                                End Function
            AddHandler _dgv.KeyPress, Sub(s, e)
                                          RaiseKeyPress(e)
                                          ' The grid opened the cell's editor on the key's way down: the key starts the editor's text.
                                          Dim te = TryCast(_editor, DevExpress.XtraEditors.TextEdit)
                                          If Not e.Handled AndAlso te IsNot Nothing AndAlso Not Char.IsControl(e.KeyChar) Then
                                              te.StartWithKey(e.KeyChar)
                                              e.Handled = True
                                          End If
                                      End Sub
            _dgv.EditorTabHook = Function() CloseEditorForGrid()
            _dgv.BeforeMouseDown = AddressOf Dgv_BeforeMouseDown
            _dgv.AfterMouseDown = AddressOf Dgv_AfterMouseDown
            _dgv.BeforeMouseUp = Sub(e) Dgv_MouseUpOnButton(_dgv, e)
            AddHandler _dgv.KeyUp, Sub(s, e) RaiseKeyUp(e)
            AddHandler _dgv.MouseDown, Sub(s, e) RaiseMouseDown(e)
            AddHandler _dgv.MouseUp, Sub(s, e) RaiseMouseUp(e)
            AddHandler _dgv.GotFocus, Sub(s, e) RaiseGotFocus(e)
            AddHandler _dgv.LostFocus, Sub(s, e) RaiseLostFocus(e)
            AddHandler _dgv.Scroll, Sub(s, e) _footer.Invalidate()
            AddHandler _dgv.ColumnWidthChanged, Sub(s, e) _footer.Invalidate()
            AddHandler _dgv.DataError, Sub(s, e) e.ThrowException = False
            AddHandler _footer.Paint, AddressOf Footer_Paint
            LayoutChanged()
        End Sub

        ''' <summary>Rebuilds the DataGridView's columns and options from the view.</summary>
        Public Overrides Sub LayoutChanged()
            If _dgv Is Nothing OrElse IsLocked OrElse _building Then Return
            _building = True
            _syncing = True
            Try
                HideEditor()
                ' A read-only view still opens its columns' in-place editors (their buttons work); its other cells stay read-only.
                _dgv.ReadOnly = Not OptionsBehavior.Editable OrElse InDropDown
                _dgv.MultiSelect = OptionsSelection.MultiSelect
                _dgv.RowHeadersVisible = OptionsView.ShowIndicator
                _dgv.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
                If Appearance.Row.Font IsNot Nothing Then _dgv.DefaultCellStyle.Font = Appearance.Row.Font
                ' Without a RowHeight a row is as high as its fonts need (Mono draws no text that does not fit its row).
                Dim fonts = GetVisibleColumnList().Select(Function(c) c.AppearanceCell.Font).Where(Function(f) f IsNot Nothing).Concat({If(Appearance.Row.Font, _dgv.Font)})
                _dgv.RowTemplate.Height = If(_rowHeight > 0, _rowHeight, Math.Max(22, fonts.Max(Function(f) f.Height) + 8))
                If Appearance.HeaderPanel.Font IsNot Nothing Then _dgv.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
                If Not Appearance.Empty.BackColor.IsEmpty Then _dgv.BackgroundColor = Appearance.Empty.BackColor
                If Not Appearance.FocusedRow.BackColor.IsEmpty Then _dgv.DefaultCellStyle.SelectionBackColor = Appearance.FocusedRow.BackColor
                If Not Appearance.FocusedRow.ForeColor.IsEmpty Then _dgv.DefaultCellStyle.SelectionForeColor = Appearance.FocusedRow.ForeColor
                _dgv.RowCount = 0
                _dgv.Columns.Clear()
                ' Columns fixed at the left come first, those fixed at the right last.
                For Each col In GetVisibleColumnList().OrderBy(Function(c) If(c.Fixed = FixedStyle.Left, 0, If(c.Fixed = FixedStyle.Right, 2, 1)))
                    Dim t = col.ColumnType
                    Dim u = If(Nullable.GetUnderlyingType(t), t)
                    Dim dc As DataGridViewColumn
                    If u Is GetType(Boolean) AndAlso col.ColumnEdit Is Nothing OrElse (col.ColumnEdit IsNot Nothing AndAlso col.ColumnEdit.GetType().Name.Contains("CheckEdit")) Then
                        dc = New DataGridViewCheckBoxColumn()
                    ElseIf u Is GetType(Byte()) OrElse GetType(Image).IsAssignableFrom(u) Then
                        dc = New DataGridViewImageColumn() With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
                    Else
                        dc = New DataGridViewTextBoxColumn()
                    End If
                    dc.Tag = col
                    dc.Name = If(String.IsNullOrEmpty(col.Name), col.FieldName, col.Name)
                    dc.HeaderText = col.Caption
                    dc.ToolTipText = col.ToolTip
                    dc.SortMode = DataGridViewColumnSortMode.Programmatic
                    If col.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending Then dc.HeaderCell.SortGlyphDirection = SortOrder.Ascending
                    If col.SortOrder = DevExpress.Data.ColumnSortOrder.Descending Then dc.HeaderCell.SortGlyphDirection = SortOrder.Descending
                    dc.Width = Math.Max(col.Width, 5)
                    If col.MinWidth > 0 Then dc.MinimumWidth = Math.Max(col.MinWidth, 2)
                    dc.ReadOnly = Not col.OptionsColumn.AllowEdit OrElse col.OptionsColumn.ReadOnly OrElse col.UnboundNode IsNot Nothing OrElse
                        (OptionsBehavior.ReadOnly AndAlso (col.ColumnEdit Is Nothing OrElse TypeOf dc Is DataGridViewCheckBoxColumn))
                    dc.Frozen = col.Fixed = FixedStyle.Left
                    ApplyAppearance(dc.DefaultCellStyle, col.AppearanceCell)
                    ApplyAppearance(dc.HeaderCell.Style, col.AppearanceHeader)
                    _dgv.Columns.Add(dc)
                Next
                FitColumns()
                EnsureFocusedColumn()
                BuildAutoFilter()
            Finally
                _building = False
                _syncing = False
            End Try
            DataChanged(True)
            SyncFocusToDisplay()
        End Sub

        ' With ColumnAutoWidth the columns share the grid's width in proportion to their widths; fixed-width columns
        ' keep theirs. (Mono's own Fill mode throws while it paints.)
        Private Sub FitColumns()
            If _dgv Is Nothing OrElse Not OptionsView.ColumnAutoWidth Then Return
            Dim shown = _dgv.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).ToList()
            Dim fill = shown.Where(Function(c) Not ColumnOf(c.Index).OptionsColumn.FixedWidth).ToList()
            Dim space = _dgv.ClientSize.Width - If(_dgv.RowHeadersVisible, _dgv.RowHeadersWidth, 0) - If(_dgv.VerticalBar.Visible, _dgv.VerticalBar.Width, 0) -
                shown.Except(fill).Sum(Function(c) c.Width)
            Dim weight = fill.Sum(Function(c) Math.Max(ColumnOf(c.Index).Width, 5))
            For Each c In fill
                Dim w = Math.Max(ColumnOf(c.Index).Width, 5)
                c.Width = Math.Max(c.MinimumWidth, CInt(Math.Max(space, 0) * w / weight))
                space -= c.Width
                weight -= w
            Next
        End Sub

        Private Shared Sub ApplyAppearance(style As DataGridViewCellStyle, a As AppearanceObject)
            If a Is Nothing Then Return
            If Not a.BackColor.IsEmpty Then style.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then style.ForeColor = a.ForeColor
            If a.Font IsNot Nothing Then style.Font = a.Font
            Select Case a.TextOptions.HAlignment
                Case HorzAlignment.Near : style.Alignment = DataGridViewContentAlignment.MiddleLeft
                Case HorzAlignment.Center : style.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : style.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
        End Sub

        Friend Overrides Sub DataChanged(rowsChanged As Boolean)
            If _dgv Is Nothing OrElse _building Then Return
            If rowsChanged AndAlso _dgv.RowCount <> If(_dgv.Columns.Count = 0, 0, RowCount) Then
                _syncing = True
                Try
                    HideEditor()
                    If _dgv.IsCurrentCellInEditMode Then _dgv.CancelEdit()
                    _dgv.RowCount = If(_dgv.Columns.Count = 0, 0, RowCount)
                Finally
                    _syncing = False
                End Try
            End If
            _dgv.Invalidate()
            _footer.Invalidate()
            UpdateStrips()
        End Sub

        ''' <summary>One text box per visible column in the auto filter row.</summary>
        Private Sub BuildAutoFilter()
            For Each b In _autoFilterBoxes.Values
                _autoFilterPanel.Controls.Remove(b)
                b.Dispose()
            Next
            _autoFilterBoxes.Clear()
            ' Each filter cell is a plain TextBox whatever the column's type or editor, while
            ' DevExpress's auto filter row uses the column's kind of editor, such as a check box
            ' for a Boolean column.
            For Each col In GetVisibleColumnList()
                Dim c = col
                Dim tb As New TextBox()
                If AutoFilterTexts.ContainsKey(c) Then tb.Text = AutoFilterTexts(c)
                AddHandler tb.TextChanged, Sub()
                                               If tb.Text = "" Then AutoFilterTexts.Remove(c) Else AutoFilterTexts(c) = tb.Text
                                               RefreshData()
                                           End Sub
                _autoFilterBoxes(c) = tb
                _autoFilterPanel.Controls.Add(tb)
            Next
            PositionAutoFilter()
        End Sub

        Friend Overrides Sub ClearAutoFilter()
            MyBase.ClearAutoFilter()
            For Each b In _autoFilterBoxes.Values
                b.Text = ""
            Next
        End Sub

        Private Sub PositionAutoFilter()
            If _autoFilterPanel Is Nothing OrElse Not _autoFilterPanel.Visible Then Return
            For i = 0 To _dgv.Columns.Count - 1
                Dim col = ColumnOf(i)
                Dim tb As TextBox = Nothing
                If col Is Nothing OrElse Not _autoFilterBoxes.TryGetValue(col, tb) OrElse tb.IsDisposed Then Continue For
                Dim r = _dgv.GetColumnDisplayRectangle(i, False)
                tb.Visible = r.Width > 0
                If r.Width > 0 Then tb.Bounds = New Rectangle(r.X, 1, r.Width, 22)
            Next
        End Sub

        ''' <summary>Shows the find panel, the new item row and the footer as the options say.</summary>
        Private Sub UpdateStrips()
            If _autoFilterPanel.Visible <> OptionsView.ShowAutoFilterRow Then
                _autoFilterPanel.Visible = OptionsView.ShowAutoFilterRow
                PositionAutoFilter()
            End If
            _findPanel.Visible = OptionsFind.AlwaysVisible
            _footer.Visible = OptionsView.ShowFooter
            Dim pos = OptionsView.NewItemRowPosition
            _newRowLink.Visible = pos <> NewItemRowPosition.None AndAlso OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly AndAlso OptionsBehavior.AllowAddRows <> DefaultBoolean.False
            _newRowLink.Dock = If(pos = NewItemRowPosition.Bottom, DockStyle.Bottom, DockStyle.Top)
        End Sub

        Friend Overrides Sub SyncFocusToDisplay()
            If _dgv Is Nothing OrElse _building OrElse _dgv.Columns.Count = 0 Then Return
            Dim h = FocusedRowHandle
            If Not IsValidRowHandle(h) OrElse h >= _dgv.RowCount Then Return
            Dim ci = 0
            If FocusedColumn IsNot Nothing Then
                For i = 0 To _dgv.Columns.Count - 1
                    If _dgv.Columns(i).Tag Is FocusedColumn Then ci = i
                Next
            ElseIf _dgv.CurrentCell IsNot Nothing Then
                ci = _dgv.CurrentCell.ColumnIndex
            End If
            ' The open editor's value goes to its cell before the focus leaves it.
            If _editor IsNot Nothing AndAlso (_editorRow <> h OrElse _dgv.Columns(ci).Tag IsNot _editorColumn) Then
                PostEditor()
                HideEditor()
            End If
            If _dgv.CurrentCell IsNot Nothing AndAlso _dgv.CurrentCell.RowIndex = h AndAlso _dgv.CurrentCell.ColumnIndex = ci Then Return
            _syncing = True
            Try
                HideEditor()
                _dgv.CurrentCell = _dgv(ci, h)
            Catch ex As InvalidOperationException
            Finally
                _syncing = False
            End Try
        End Sub

        Private Function ColumnOf(index As Integer) As GridColumn
            If index < 0 OrElse index >= _dgv.Columns.Count Then Return Nothing
            Return TryCast(_dgv.Columns(index).Tag, GridColumn)
        End Function

        Private Sub Dgv_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing OrElse Not IsValidRowHandle(e.RowIndex) Then Return
            Dim v = GetRowCellValue(e.RowIndex, col)
            Dim dc = _dgv.Columns(e.ColumnIndex)
            If TypeOf dc Is DataGridViewCheckBoxColumn Then
                e.Value = DevExpress.XtraGrid.CriteriaNode.Truth(DevExpress.XtraGrid.CriteriaNode.Norm(v))
            ElseIf TypeOf dc Is DataGridViewImageColumn Then
                If TypeOf v Is Image Then
                    e.Value = v
                ElseIf TypeOf v Is Byte() AndAlso CType(v, Byte()).Length > 0 Then
                    Try
                        e.Value = Image.FromStream(New IO.MemoryStream(CType(v, Byte())))
                    Catch ex As Exception
                        e.Value = Nothing
                    End Try
                End If
            Else
                e.Value = FormatCellValue(col, v)
            End If
        End Sub

        Private Sub Dgv_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If _syncing OrElse Not _dgv.IsCurrentCellInEditMode OrElse TypeOf _dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then Return
            Dim v As Object = e.FormattedValue
            Dim err = ValidateEditorValue(v)
            If err IsNot Nothing Then
                e.Cancel = True
                _dgv.Rows(e.RowIndex).ErrorText = err
            Else
                _dgv.Rows(e.RowIndex).ErrorText = ""
            End If
        End Sub

        Private Sub Dgv_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing OrElse Not IsValidRowHandle(e.RowIndex) Then Return
            Dim old = FormatCellValue(col, GetRowCellValue(e.RowIndex, col))
            If TypeOf e.Value Is String AndAlso CStr(e.Value) = old Then Return
            SetRowCellValue(e.RowIndex, col, e.Value)
        End Sub

        Private Sub Dgv_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs)
            If _dgv.IsCurrentCellDirty AndAlso TypeOf _dgv.CurrentCell Is DataGridViewCheckBoxCell Then _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        Private Sub Dgv_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing OrElse Not OptionsBehavior.Editable OrElse Not col.OptionsColumn.AllowEdit Then
                e.Cancel = True
                Return
            End If
            ' The cell's editor is open already (the click that opened it reaches the grid too).
            If _editor IsNot Nothing AndAlso _editorRow = e.RowIndex AndAlso _editorColumn Is col Then
                e.Cancel = True
                Return
            End If
            If Not RaiseShowingEditor() Then
                e.Cancel = True
                Return
            End If
            If col.ColumnEdit IsNot Nothing AndAlso Not TypeOf _dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                e.Cancel = True
                ShowRepositoryEditor(col, e.RowIndex, e.ColumnIndex)
            End If
        End Sub

        Private Sub Dgv_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
            RaiseHiddenEditor()
        End Sub

        Private Sub Dgv_CurrentCellChanged(sender As Object, e As EventArgs)
            If _syncing OrElse _building OrElse _dgv.CurrentCell Is Nothing Then Return
            Dim col = ColumnOf(_dgv.CurrentCell.ColumnIndex)
            Dim h = _dgv.CurrentCell.RowIndex
            If h <> FocusedRowHandle Then
                ' As in DevExpress, the editor is closed and BeforeLeaveRow raised while the row left is still the focused
                ' one (Mono's grid raises no RowValidating); a refused value or row keeps the focus where it was.
                If IsValidRowHandle(FocusedRowHandle) AndAlso Not (CloseEditorForGrid() AndAlso RaiseBeforeLeaveRow(FocusedRowHandle)) Then
                    _dgv.BeginInvoke(New MethodInvoker(AddressOf SyncFocusToDisplay))
                    Return
                End If
                If h <> FocusedRowHandle AndAlso IsValidRowHandle(h) Then SetFocusedRow(h, True)
            End If
            If col IsNot Nothing AndAlso col IsNot FocusedColumn Then SetFocusedColumnFromDisplay(col)
        End Sub

        Private Sub Dgv_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 Then Return
            Dim col = ColumnOf(e.ColumnIndex)
            Dim me2 As New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            RaiseEvent RowClick(Me, New RowClickEventArgs(me2, e.RowIndex))
            RaiseEvent RowCellClick(Me, New RowCellClickEventArgs(me2, e.RowIndex, col))
        End Sub

        ''' <summary>
        ''' A left click sorts by this column alone, ascending first and then alternating, and
        ''' columns that group keep their sort. Unlike DevExpress, Shift+click adds no further sort
        ''' column and Ctrl+click does not clear the sort.
        ''' </summary>
        Private Sub Dgv_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing OrElse Not OptionsCustomization.AllowSort OrElse e.Button <> MouseButtons.Left Then Return
            Dim next1 = If(col.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Data.ColumnSortOrder.Descending, DevExpress.Data.ColumnSortOrder.Ascending)
            BeginUpdate()
            For Each c In Columns
                If c IsNot col AndAlso c.GroupIndex < 0 Then c.SortOrder = DevExpress.Data.ColumnSortOrder.None
            Next
            SortInfo.Clear()
            col.SortOrder = next1
            EndUpdate()
        End Sub

        Private Sub Dgv_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If Not IsValidRowHandle(e.RowIndex) Then Return
            Dim col = ColumnOf(e.ColumnIndex)
            ' RowStyle is raised once for each cell formatted, with a new AppearanceObject each
            ' time, and HighPriority is never read, so a focused row keeps the selection colours.
            ' DevExpress raises it per row and lets HighPriority override the focus colours.
            If RowStyleEvent IsNot Nothing Then
                Dim a As New AppearanceObject()
                RaiseEvent RowStyle(Me, New RowStyleEventArgs(e.RowIndex, a))
                ApplyAppearance(e.CellStyle, a)
            End If
            For Each r In FormatRules
                If r.Enabled AndAlso r.Rule IsNot Nothing AndAlso (r.ApplyToRow OrElse r.ColumnApplyTo Is col OrElse (r.ColumnApplyTo Is Nothing AndAlso r.Column Is col)) Then
                    If r.Rule.Matches(Me, r.Column, e.RowIndex) Then r.Rule.Apply(e.CellStyle, _dgv.Font)
                End If
            Next
        End Sub

        Private Sub Dgv_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            ' A cell whose column or row went away while the grid painted (the program refilled it from an event on the
            ' way) is not painted: WinForms would throw in the paint.
            Dim grid = CType(sender, DataGridView)
            If e.ColumnIndex >= grid.Columns.Count OrElse e.RowIndex >= grid.Rows.Count Then
                e.Handled = True
                Return
            End If
            If CustomDrawCellEvent Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
                PaintCellButtons(e)
                Return
            End If
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing OrElse Not IsValidRowHandle(e.RowIndex) Then Return
            Dim a As New AppearanceObject()
            Dim args As New RowCellCustomDrawEventArgs(e.Graphics, e.CellBounds, a, e.RowIndex, col, GetRowCellValue(e.RowIndex, col), Convert.ToString(e.FormattedValue))
            Try
                RaiseEvent CustomDrawCell(Me, args)
            Catch ex As Exception
                ' A handler that fails (frmBank compares an empty balance's text with 0) leaves the cell to the grid's
                ' own drawing: an exception in the paint would end every window of the program.
                Return
            End Try
            If args.Handled Then
                e.Handled = True
            Else
                ApplyAppearance(e.CellStyle, a)
                If args.DisplayText <> Convert.ToString(e.FormattedValue) AndAlso TypeOf _dgv.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then
                    e.PaintBackground(e.CellBounds, _dgv.Rows(e.RowIndex).Selected)
                    TextRenderer.DrawText(e.Graphics, args.DisplayText, If(e.CellStyle.Font, _dgv.Font), e.CellBounds, If(_dgv.Rows(e.RowIndex).Selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                    e.Handled = True
                End If
                PaintCellButtons(e)
            End If
        End Sub

        ' The focused cell of a column with a button editor shows the editor's buttons, as DevExpress draws them.
        Private Sub PaintCellButtons(e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.RowIndex <> FocusedRowHandle Then Return
            Dim col = ColumnOf(e.ColumnIndex)
            Dim item = TryCast(If(col Is Nothing, Nothing, col.ColumnEdit), DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            If item Is Nothing OrElse col IsNot FocusedColumn Then Return
            Dim painter As DevExpress.XtraEditors.ButtonEdit = Nothing
            If Not _buttonPainters.TryGetValue(item, painter) Then
                painter = TryCast(item.CreateEditor(), DevExpress.XtraEditors.ButtonEdit)
                _buttonPainters(item) = painter
            End If
            If painter Is Nothing Then Return
            Dim r = e.CellBounds
            Dim selected = (e.State And DataGridViewElementStates.Selected) <> 0
            If Not e.Handled Then
                Using b As New SolidBrush(If(selected, e.CellStyle.SelectionBackColor, e.CellStyle.BackColor))
                    e.Graphics.FillRectangle(b, r)
                End Using
                e.Paint(e.ClipBounds, DataGridViewPaintParts.Border)
            End If
            Dim left = painter.DrawButtons(e.Graphics, New Rectangle(r.X, r.Y, r.Width - 1, r.Height - 1))
            If Not e.Handled AndAlso item.TextEditStyle <> DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor Then
                Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
                Dim a = e.CellStyle.Alignment.ToString()
                If a.EndsWith("Right") Then flags = flags Or TextFormatFlags.Right Else If a.EndsWith("Center") Then flags = flags Or TextFormatFlags.HorizontalCenter
                TextRenderer.DrawText(e.Graphics, Convert.ToString(e.FormattedValue), If(e.CellStyle.Font, _dgv.Font), New Rectangle(r.X + 2, r.Y, Math.Max(0, left - r.X - 2), r.Height),
                                      If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), flags)
            End If
            e.Handled = True
        End Sub

        Private Sub Dgv_Paint(sender As Object, e As PaintEventArgs)
            If RowCount > 0 OrElse CustomDrawEmptyForegroundEvent Is Nothing Then Return
            Dim top = If(_dgv.ColumnHeadersVisible, _dgv.ColumnHeadersHeight, 0)
            Dim r As New Rectangle(0, top, _dgv.ClientSize.Width, Math.Max(0, _dgv.ClientSize.Height - top))
            Try
                RaiseEvent CustomDrawEmptyForeground(Me, New CustomDrawEventArgs(e.Graphics, r, Appearance.Empty))
            Catch ex As Exception
            End Try
        End Sub

        ' Where a fixed column is drawn while the grid is scrolled sideways, else Empty: Mono's grid keeps no column out
        ' of its horizontal scrolling, so the fixed columns are drawn at their edge over the scrolled ones.
        Private Function FixedBounds(index As Integer) As Rectangle
            Dim fixedTo = ColumnOf(index).Fixed
            If fixedTo = FixedStyle.None Then Return Rectangle.Empty
            Dim left = If(_dgv.RowHeadersVisible, _dgv.RowHeadersWidth, 0)
            Dim right = _dgv.ClientSize.Width - If(_dgv.VerticalBar.Visible, _dgv.VerticalBar.Width, 0)
            Dim side = Enumerable.Range(0, _dgv.Columns.Count).Where(Function(i) ColumnOf(i).Fixed = fixedTo).ToList()
            Dim shown = Function(i As Integer)
                            Dim r = _dgv.GetColumnDisplayRectangle(i, True)
                            Return r.Width >= _dgv.Columns(i).Width AndAlso r.X >= left AndAlso r.Right <= right
                        End Function
            If side.All(shown) Then Return Rectangle.Empty
            Dim x = If(fixedTo = FixedStyle.Left, left + side.Where(Function(i) i < index).Sum(Function(i) _dgv.Columns(i).Width),
                       right - side.Where(Function(i) i >= index).Sum(Function(i) _dgv.Columns(i).Width))
            Return New Rectangle(x, 0, _dgv.Columns(index).Width, If(_dgv.ColumnHeadersVisible, _dgv.ColumnHeadersHeight, 0))
        End Function

        Private Sub PaintFixed(g As Graphics)
            For i = 0 To _dgv.Columns.Count - 1
                Dim b = FixedBounds(i)
                If b.IsEmpty Then Continue For
                Dim dc = _dgv.Columns(i)
                Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis
                Using grid As New Pen(_dgv.GridColor)
                    If b.Height > 0 Then
                        g.FillRectangle(SystemBrushes.Control, b)
                        g.DrawRectangle(grid, b.X, b.Y, b.Width - 1, b.Height - 1)
                        TextRenderer.DrawText(g, dc.HeaderText, If(_dgv.ColumnHeadersDefaultCellStyle.Font, _dgv.Font), b, SystemColors.ControlText, flags)
                    End If
                    For r = Math.Max(_dgv.FirstDisplayedScrollingRowIndex, 0) To _dgv.RowCount - 1
                        Dim rr = _dgv.GetRowDisplayRectangle(r, True)
                        If rr.Height = 0 Then Continue For
                        If rr.Y >= _dgv.ClientSize.Height Then Exit For
                        Dim cell As New Rectangle(b.X, rr.Y, b.Width, rr.Height)
                        Dim style = _dgv.Rows(r).Cells(i).InheritedStyle
                        Dim selected = (_dgv.Rows.GetRowState(r) And DataGridViewElementStates.Selected) <> 0
                        Using back As New SolidBrush(If(selected, style.SelectionBackColor, style.BackColor))
                            g.FillRectangle(back, cell)
                        End Using
                        g.DrawRectangle(grid, cell.X, cell.Y, cell.Width - 1, cell.Height - 1)
                        TextRenderer.DrawText(g, GetRowCellDisplayText(r, ColumnOf(i)), If(style.Font, _dgv.Font), cell, If(selected, style.SelectionForeColor, style.ForeColor), flags)
                    Next
                End Using
            Next
        End Sub

        Private Sub Footer_Paint(sender As Object, e As PaintEventArgs)
            e.Graphics.Clear(SystemColors.Control)
            Dim font = If(Appearance.FooterPanel.Font, _dgv.Font)
            Dim pinned = Enumerable.Range(0, _dgv.Columns.Count).Select(Function(i) FixedBounds(i)).Where(Function(b) Not b.IsEmpty).ToList()
            For i = 0 To _dgv.Columns.Count - 1
                Dim col = ColumnOf(i)
                If col Is Nothing OrElse col.Summary.Count = 0 Then Continue For
                Dim r = FixedBounds(i)
                If r.IsEmpty Then
                    r = _dgv.GetColumnDisplayRectangle(i, False)
                    ' a column under a fixed one shows no total
                    If pinned.Any(Function(b) b.Left < r.Right AndAlso r.Left < b.Right) Then Continue For
                End If
                If r.Width <= 0 Then Continue For
                Dim text = String.Join(" ", col.Summary.Select(Function(s) s.GetDisplayText(s.SummaryValue)))
                TextRenderer.DrawText(e.Graphics, text, font, New Rectangle(r.X, 2, r.Width, _footer.Height - 4), SystemColors.ControlText, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        ' ---- printing: the page header the code sets and the footer's totals as the screen shows them ----

        Friend Overrides Function GetPrintHeader() As String
            Return OptionsPrint.RtfPageHeader
        End Function

        Friend Overrides Function GetPrintFooter() As String()
            If Not OptionsView.ShowFooter Then Return Nothing
            Dim cells = GetVisibleColumnList().Select(Function(c) String.Join(" ", c.Summary.Select(Function(s) s.GetDisplayText(s.SummaryValue)))).ToArray()
            Return If(cells.Any(Function(t) t <> ""), cells, Nothing)
        End Function

        ' ---- selection ----

        Public Overrides Function GetSelectedRows() As Integer()
            If _dgv IsNot Nothing AndAlso _dgv.SelectedRows.Count > 0 Then
                Return _dgv.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).Where(Function(h) IsValidRowHandle(h)).OrderBy(Function(h) h).ToArray()
            End If
            Return MyBase.GetSelectedRows()
        End Function

        Public Overrides Sub SelectAll()
            If _dgv IsNot Nothing AndAlso OptionsSelection.MultiSelect Then _dgv.SelectAll()
        End Sub

        Public Overrides Sub ClearSelection()
            _dgv?.ClearSelection()
        End Sub

        Public Overrides Sub SelectRow(rowHandle As Integer)
            If _dgv IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < _dgv.RowCount Then _dgv.Rows(rowHandle).Selected = True
        End Sub

        Public Sub BestFitColumns(Optional fast As Boolean = False)
            If _dgv Is Nothing OrElse OptionsView.ColumnAutoWidth Then Return
            _dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            ' Mono does not repaint the resized columns by itself: clicks would land on columns other than those shown.
            _dgv.Invalidate()
        End Sub

        ' ---- editors ----

        Public Overrides Sub ShowEditor()
            If _dgv Is Nothing Then Return
            SyncFocusToDisplay()
            If _dgv.CurrentCell IsNot Nothing Then _dgv.BeginEdit(True)
        End Sub

        Private Sub ShowRepositoryEditor(col As GridColumn, rowIndex As Integer, colIndex As Integer)
            HideEditor()
            Dim ed As DevExpress.XtraEditors.BaseEdit = col.ColumnEdit.CreateEditor()
            If ed Is Nothing Then Return
            _editor = ed
            _editorColumn = col
            _editorRow = rowIndex
            ed.Bounds = _dgv.GetCellDisplayRectangle(colIndex, rowIndex, False)
            ' a fixed column drawn at the grid's edge has its editor there, under the mouse that opened it
            If Not FixedBounds(colIndex).IsEmpty Then ed.Left = FixedBounds(colIndex).X
            _dgv.Controls.Add(ed)
            Dim v = GetRowCellValue(rowIndex, col)
            ed.EditValue = If(TypeOf v Is DBNull, Nothing, v)
            AddHandler ed.Leave, Sub(s, e)
                                     If s IsNot _editor Then Return
                                     PostEditor()
                                     _dgv.BeginInvoke(New MethodInvoker(Sub() If _editor Is s Then HideEditor()))
                                 End Sub
            AddHandler ed.KeyDown, AddressOf Editor_KeyDown
            HookDoubleClick(ed, ed)
            ed.Focus()
        End Sub

        ' The open editor's value is posted and the editor closed before the grid moves on (its Leave comes after the
        ' grid has left the row under Mono); False when the column refuses the value.
        Private Function CloseEditorForGrid() As Boolean
            If _editor Is Nothing Then Return True
            If Not PostEditor() Then Return False
            HideEditor()
            _dgv.Focus()
            Return True
        End Function

        ' The cell under the mouse as the click comes down, before the focus events the click raises change the rows.
        Private Function Dgv_BeforeMouseDown(e As MouseEventArgs) As Boolean
            _pressed = Nothing
            _openedAt = Date.MinValue
            Dim hit = _dgv.HitTest(e.X, e.Y)
            _clickRow = If(hit.Type = DataGridViewHitTestType.Cell, hit.RowIndex, InvalidRowHandle)
            _clickColumn = If(hit.Type = DataGridViewHitTestType.Cell, ColumnOf(hit.ColumnIndex), Nothing)
            Return _editor Is Nothing OrElse CloseEditorForGrid()
        End Function

        ' A click on an editable cell opens its editor, as DevExpress does on the mouse down; on a button of the editor
        ' it presses that button, which is clicked when the mouse comes up on it.
        Private Sub Dgv_AfterMouseDown(e As MouseEventArgs)
            If e.Button <> MouseButtons.Left OrElse _clickColumn Is Nothing OrElse _clickColumn IsNot FocusedColumn OrElse _clickRow <> FocusedRowHandle Then Return
            Dim dc = _dgv.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) c.Tag Is _clickColumn)
            If dc Is Nothing OrElse TypeOf dc Is DataGridViewCheckBoxColumn OrElse (TypeOf dc Is DataGridViewImageColumn AndAlso _clickColumn.ColumnEdit Is Nothing) Then Return
            If Not _dgv.ContainsFocus Then _dgv.Focus()
            If _editor Is Nothing AndAlso Not _dgv.IsCurrentCellInEditMode Then ShowEditor()
            If _editor Is Nothing Then Return
            _openedAt = Date.Now
            _openedPoint = _dgv.PointToScreen(e.Location)
            Dim be = TryCast(_editor, DevExpress.XtraEditors.ButtonEdit)
            If be Is Nothing Then Return
            For Each nb In EditorButtons(be)
                Dim r = nb.RectangleToScreen(nb.ClientRectangle)
                If nb.Enabled AndAlso r.Contains(_openedPoint) Then
                    _pressed = nb
                    be.OnNativeButtonMouseDown(CType(nb.Tag, DevExpress.XtraEditors.Controls.EditorButton), nb, New MouseEventArgs(e.Button, 1, _openedPoint.X - r.X, _openedPoint.Y - r.Y, 0))
                End If
            Next
        End Sub

        Private Sub Dgv_MouseUpOnButton(sender As Object, e As MouseEventArgs)
            Dim nb = _pressed
            _pressed = Nothing
            Dim be = TryCast(_editor, DevExpress.XtraEditors.ButtonEdit)
            If nb Is Nothing OrElse be Is Nothing OrElse nb.IsDisposed OrElse Not be.Contains(nb) Then Return
            If nb.RectangleToScreen(nb.ClientRectangle).Contains(_dgv.PointToScreen(e.Location)) Then be.PerformClick(CType(nb.Tag, DevExpress.XtraEditors.Controls.EditorButton))
        End Sub

        ' The native controls that show an editor's buttons.
        Private Shared Function EditorButtons(c As Control) As IEnumerable(Of Control)
            Return c.Controls.Cast(Of Control)().SelectMany(Function(k) If(TypeOf k.Tag Is DevExpress.XtraEditors.Controls.EditorButton, {k}, EditorButtons(k)))
        End Function

        ' The second click of a double click, on the editor the first click opened, is the editor's double click.
        Private Sub HookDoubleClick(ed As DevExpress.XtraEditors.BaseEdit, c As Control)
            AddHandler c.MouseDown, Sub(s, e)
                                        Dim p = Control.MousePosition
                                        Dim size = SystemInformation.DoubleClickSize
                                        If ed IsNot _editor OrElse e.Button <> MouseButtons.Left OrElse (Date.Now - _openedAt).TotalMilliseconds > SystemInformation.DoubleClickTime OrElse
                                            Math.Abs(p.X - _openedPoint.X) > size.Width OrElse Math.Abs(p.Y - _openedPoint.Y) > size.Height Then Return
                                        _openedAt = Date.MinValue
                                        _dgv.BeginInvoke(New MethodInvoker(Sub() If Not ed.IsDisposed Then ed.PerformDoubleClick()))
                                    End Sub
            AddHandler c.ControlAdded, Sub(s, e) HookDoubleClick(ed, e.Control)
            For Each child As Control In c.Controls
                HookDoubleClick(ed, child)
            Next
        End Sub

        Private Sub Editor_KeyDown(sender As Object, e As KeyEventArgs)
            If sender IsNot _editor Then Return
            If e.KeyCode = Keys.Enter Then
                ' The value is posted, then the grid takes the Enter as it does in its own cells (the next row).
                PostEditor()
                HideEditor()
                _dgv.Focus()
                e.Handled = True
                _dgv.EnterAfterEditor()
            ElseIf e.KeyCode = Keys.Escape Then
                HideEditor()
                _dgv.Focus()
            End If
        End Sub

        ''' <summary>Writes the open editor's value to its cell.</summary>
        Public Overrides Function PostEditor() As Boolean
            If _editor IsNot Nothing Then
                Dim v As Object = CType(_editor, DevExpress.XtraEditors.BaseEdit).EditValue
                Dim err = ValidateEditorValue(v)
                If err IsNot Nothing Then
                    MessageBox.Show(err, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
                Dim old = GetRowCellValue(_editorRow, _editorColumn)
                If Not Object.Equals(DevExpress.XtraGrid.CriteriaNode.Norm(old), DevExpress.XtraGrid.CriteriaNode.Norm(v)) Then SetRowCellValue(_editorRow, _editorColumn, If(v, DBNull.Value))
                Return True
            End If
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then Return _dgv.EndEdit()
            Return True
        End Function

        Public Overrides Sub HideEditor()
            If _editor IsNot Nothing Then
                Dim ed = _editor
                _editor = Nothing
                _dgv.Controls.Remove(ed)
                ed.Dispose()
                RaiseHiddenEditor()
            ElseIf _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode AndAlso Not _syncing Then
                _dgv.CancelEdit()
                _dgv.EndEdit()
            End If
        End Sub

        Public Overrides Sub CloseEditor()
            PostEditor()
            HideEditor()
        End Sub

        ''' <summary>True while a cell's editor is open.</summary>
        Public ReadOnly Property IsEditing As Boolean
            Get
                Return _editor IsNot Nothing OrElse (_dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode)
            End Get
        End Property

        ''' <summary>Shows the focused row's fields in a dialog; Update writes them to the row.</summary>
        Public Sub ShowEditForm()
            Dim h = FocusedRowHandle
            If Not IsValidRowHandle(h) Then Return
            ' A hidden column whose OptionsEditForm.Visible is True has its editor in the form too.
            Dim shown = GetVisibleColumnList()
            Dim cols = shown.Concat(Columns.Cast(Of GridColumn)().Where(Function(c) c.OptionsEditForm.Visible = DefaultBoolean.True AndAlso Not shown.Contains(c))).Where(Function(c) c.OptionsEditForm.Visible <> DefaultBoolean.False AndAlso c.UnboundNode Is Nothing).ToList()
            Dim f As New Form() With {.Text = "Edit", .Width = Math.Max(200, OptionsEditForm.PopupEditFormWidth), .StartPosition = FormStartPosition.CenterParent, .ShowInTaskbar = False}
            Dim table As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .Padding = New System.Windows.Forms.Padding(8)}
            Dim perRow = Math.Max(1, OptionsEditForm.EditFormColumnCount)
            table.ColumnCount = perRow * 2
            For i = 0 To perRow - 1
                table.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
                table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / perRow))
            Next
            Dim editors As New List(Of KeyValuePair(Of GridColumn, Control))
            Dim n = 0
            For Each c In cols
                Dim v = GetRowCellValue(h, c)
                Dim ed As Control
                Dim u = If(Nullable.GetUnderlyingType(c.ColumnType), c.ColumnType)
                If c.ColumnEdit IsNot Nothing Then
                    Dim be = c.ColumnEdit.CreateEditor()
                    be.EditValue = If(TypeOf v Is DBNull, Nothing, v)
                    ed = be
                ElseIf u Is GetType(Boolean) Then
                    ed = New CheckBox() With {.Checked = DevExpress.XtraGrid.CriteriaNode.Truth(DevExpress.XtraGrid.CriteriaNode.Norm(v))}
                Else
                    ed = New TextBox() With {.Text = FormatCellValue(c, v)}
                End If
                ed.Dock = DockStyle.Fill
                ed.Enabled = c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly
                table.Controls.Add(New Label() With {.Text = c.Caption & ":", .AutoSize = True, .Anchor = AnchorStyles.Left}, (n Mod perRow) * 2, n \ perRow)
                table.Controls.Add(ed, (n Mod perRow) * 2 + 1, n \ perRow)
                editors.Add(New KeyValuePair(Of GridColumn, Control)(c, ed))
                n += 1
            Next
            Dim buttons As New FlowLayoutPanel() With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 36}
            Dim cancel As New Button() With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
            Dim ok As New Button() With {.Text = "Update"}
            buttons.Controls.Add(cancel)
            buttons.Controls.Add(ok)
            f.Controls.Add(table)
            f.Controls.Add(buttons)
            f.CancelButton = cancel
            f.AcceptButton = ok
            f.Height = Math.Min(600, 90 + 30 * ((n + perRow - 1) \ perRow))
            AddHandler ok.Click,
                Sub()
                    For Each kv In editors
                        If Not kv.Value.Enabled Then Continue For
                        Dim v As Object
                        If TypeOf kv.Value Is CheckBox Then
                            v = CType(kv.Value, CheckBox).Checked
                        ElseIf TypeOf kv.Value Is TextBox Then
                            v = kv.Value.Text
                        Else
                            v = CType(kv.Value, DevExpress.XtraEditors.BaseEdit).EditValue
                        End If
                        Dim err = ValidateEditorValue(v, kv.Key)
                        If err IsNot Nothing Then
                            MessageBox.Show(err, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            kv.Value.Focus()
                            Return
                        End If
                        Dim old = GetRowCellValue(h, kv.Key)
                        If TypeOf kv.Value Is TextBox AndAlso CStr(v) = FormatCellValue(kv.Key, old) Then Continue For
                        If Object.Equals(DevExpress.XtraGrid.CriteriaNode.Norm(old), DevExpress.XtraGrid.CriteriaNode.Norm(v)) Then Continue For
                        Try
                            SetRowCellValue(h, kv.Key, If(v, DBNull.Value))
                        Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException
                            ' A value the column cannot take (letters for a number) is refused with its message; the form stays open.
                            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            kv.Value.Focus()
                            Return
                        End Try
                    Next
                    If UpdateCurrentRow() Then f.DialogResult = DialogResult.OK
                End Sub
            Dim args As New ShowingPopupEditFormEventArgs(f)
            RaiseEvent ShowingPopupEditForm(Me, args)
            If Not args.Allow Then Return
            Dim owner = If(GridControl IsNot Nothing, GridControl.FindForm(), Nothing)
            If f.ShowDialog(owner) <> DialogResult.OK AndAlso IsNewItemRow(h) Then DeleteRow(h)
            f.Dispose()
        End Sub

        ''' <summary>
        ''' This has an empty body here. The form from ShowEditForm is modal and closes through its
        ''' own buttons, while DevExpress's CloseEditForm closes an open edit form without saving
        ''' it.
        ''' </summary>
        Public Sub CloseEditForm()
        End Sub
    End Class

End Namespace
