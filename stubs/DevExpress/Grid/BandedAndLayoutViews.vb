' Stand-in for DevExpress: the banded grid views (shown as a plain grid of the columns of
' their visible bands, band after band), CardView, and LayoutView (one card per row listing its fields).
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn

        Public Property AutoFillDown As Boolean
        Public Property RowIndex As Integer
        Public Property ColVIndex As Integer
        Public Property OwnerBand As GridBand
    End Class

    Public Class GridBandColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of BandedGridColumn)

        Private ReadOnly _band As GridBand

        Friend Sub New(band As GridBand)
            _band = band
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            item.OwnerBand = _band
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class GridBand
        Inherits Component

        Public Sub New()
            Columns = New GridBandColumnCollection(Me)
        End Sub

        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property VisibleIndex As Integer
        Public Property Width As Integer
        Public Property Visible As Boolean = True
        Public ReadOnly Property Columns As GridBandColumnCollection
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public ReadOnly Property Children As New GridBandCollection()
    End Class

    Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)

        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
    End Class

    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView

        Public ReadOnly Property Bands As New GridBandCollection()

        ' The visible columns of the visible bands, band by band, each band's columns by their row and place in it.
        Friend Overrides Function GetVisibleColumnList() As List(Of GridColumn)
            ' Bands are flattened into one plain row of columns with no band headers. RowIndex
            ' only orders the columns, so columns set on a band's later rows sit beside the
            ' others, and bands nested in Children are never read. DevExpress draws band headers
            ' and lays a band's columns over several rows.
            Return Bands.Where(Function(b) b.Visible).OrderBy(Function(b) b.VisibleIndex).SelectMany(
                Function(b) b.Columns.Where(Function(c) c.VisibleIndex >= 0 AndAlso Columns.Contains(c)).OrderBy(Function(c) c.RowIndex).ThenBy(Function(c) c.ColVIndex)).Cast(Of GridColumn)().ToList()
        End Function
    End Class

    Public Class AdvBandedGridView
        Inherits BandedGridView
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Card

    ''' <summary>A view of cards: drawn like the layout view.</summary>
    Public Class CardView
        Inherits DevExpress.XtraGrid.Views.Layout.CardsViewBase
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class LayoutViewColumn
        Inherits GridColumn

        Public Property LayoutViewField As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Layout

    Public Enum FocusRectStyle
        [Default]
        None
    End Enum

    Public Enum LayoutViewMode
        SingleRecord
        Row
        Column
        MultiRow
        MultiColumn
        Carousel
    End Enum

    Public Class LayoutViewOptionsBehavior
        Public Property AllowRuntimeCustomization As Boolean = True
        Public Property AllowSwitchViewModes As Boolean = True
        Public Property Editable As Boolean = True
    End Class

    Public Class LayoutViewOptionsCarouselMode
        Public Property BottomCardAlphaLevel As Single
    End Class

    Public Class LayoutViewOptionsView
        Public Property AllowHotTrackFields As Boolean = True
        Public Property AnimationType As GridAnimationType
        Public Property FocusRectStyle As FocusRectStyle
        Public Property ViewMode As LayoutViewMode = LayoutViewMode.MultiRow
        Public Property ShowCardCaption As Boolean = True
    End Class

    Public Class LayoutViewCard
        Inherits DevExpress.XtraLayout.LayoutControlGroup
    End Class

    Public Class LayoutViewField
        Inherits DevExpress.XtraLayout.LayoutControlItem

        Public Property EditorPreferredWidth As Integer
    End Class

    ''' <summary>Cards in rows, each listing the visible columns' captions and values; a click focuses the card.</summary>
    Public Class CardsViewBase
        Inherits ColumnView

        Private _panel As DevExpress.XtraGrid.Views.Tile.TilePanel
        Private ReadOnly _cards As New List(Of KeyValuePair(Of Integer, Rectangle))

        Public Property CardMinSize As Size = New Size(220, 0)
        Public Property GridControlBorder As Boolean

        Friend Overrides Function GetViewControl() As Control
            If _panel Is Nothing Then
                _panel = New DevExpress.XtraGrid.Views.Tile.TilePanel()
                AddHandler _panel.Paint, AddressOf Panel_Paint
                AddHandler _panel.Resize, Sub() LayoutChanged()
                AddHandler _panel.MouseDown, Sub(s, e)
                                                 RaiseMouseDown(e)
                                                 Dim p = e.Location
                                                 p.Offset(-_panel.AutoScrollPosition.X, -_panel.AutoScrollPosition.Y)
                                                 For Each c In _cards
                                                     If c.Value.Contains(p) Then FocusedRowHandle = c.Key
                                                 Next
                                             End Sub
                AddHandler _panel.Click, Sub(s, e)
                                             RaiseClick(e)
                                             GridControl?.RaiseGridClick(e)
                                         End Sub
                AddHandler _panel.DoubleClick, Sub(s, e)
                                                   RaiseDoubleClick(e)
                                                   GridControl?.RaiseGridDoubleClick(e)
                                               End Sub
                AddHandler _panel.KeyDown, Sub(s, e) RaiseKeyDown(e)
                LayoutChanged()
            End If
            Return _panel
        End Function

        Friend Overrides Sub DataChanged(rowsChanged As Boolean)
            If rowsChanged Then LayoutChanged() Else _panel?.Invalidate()
        End Sub

        Friend Overrides Sub SyncFocusToDisplay()
            _panel?.Invalidate()
        End Sub

        ''' <summary>
        ''' Cards are always the same size and are placed left to right, wrapping into new lines,
        ''' whatever LayoutView.OptionsView.ViewMode or TemplateCard say. In DevExpress those
        ''' settings choose the arrangement (single record, rows, columns, carousel) and the card's
        ''' layout.
        ''' </summary>
        Public Overrides Sub LayoutChanged()
            If _panel Is Nothing OrElse IsLocked Then Return
            _cards.Clear()
            Dim cols = GetVisibleColumnList()
            Dim lineH = _panel.Font.Height + 6
            Dim w = Math.Max(CardMinSize.Width, 120)
            Dim h = Math.Max(CardMinSize.Height, 24 + lineH * cols.Count + 8)
            Dim perLine = Math.Max(1, (_panel.ClientSize.Width - 10) \ (w + 10))
            Dim bottom = 0
            For i = 0 To RowCount - 1
                Dim r As New Rectangle(10 + (i Mod perLine) * (w + 10), 10 + (i \ perLine) * (h + 10), w, h)
                _cards.Add(New KeyValuePair(Of Integer, Rectangle)(i, r))
                bottom = r.Bottom
            Next
            _panel.AutoScrollMinSize = New Size(0, bottom + 10)
            _panel.Invalidate()
        End Sub

        Private Sub Panel_Paint(sender As Object, e As PaintEventArgs)
            Dim g = e.Graphics
            g.TranslateTransform(_panel.AutoScrollPosition.X, _panel.AutoScrollPosition.Y)
            Dim cols = GetVisibleColumnList()
            Dim lineH = _panel.Font.Height + 6
            Using bold As New Font(_panel.Font, FontStyle.Bold)
                For Each c In _cards
                    Dim r = c.Value
                    g.FillRectangle(SystemBrushes.Window, r)
                    g.FillRectangle(If(c.Key = FocusedRowHandle, SystemBrushes.Highlight, SystemBrushes.ControlLight), r.X, r.Y, r.Width, 22)
                    ' The caption band is drawn on every card even when
                    ' OptionsView.ShowCardCaption is False. DevExpress hides the card caption in
                    ' that case.
                    TextRenderer.DrawText(g, "Card " & (c.Key + 1), bold, New Rectangle(r.X + 4, r.Y, r.Width - 8, 22), If(c.Key = FocusedRowHandle, SystemColors.HighlightText, SystemColors.ControlText), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                    g.DrawRectangle(SystemPens.ControlDark, r)
                    Dim y = r.Y + 26
                    For Each col In cols
                        Dim capW = r.Width \ 2
                        TextRenderer.DrawText(g, col.Caption & ":", _panel.Font, New Rectangle(r.X + 4, y, capW - 4, lineH), SystemColors.GrayText, TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                        TextRenderer.DrawText(g, GetRowCellDisplayText(c.Key, col), _panel.Font, New Rectangle(r.X + capW, y, r.Width - capW - 4, lineH), SystemColors.WindowText, TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                        y += lineH
                    Next
                Next
            End Using
        End Sub
    End Class

    Public Class LayoutView
        Inherits CardsViewBase

        Public ReadOnly Property OptionsBehavior As New LayoutViewOptionsBehavior()
        Public ReadOnly Property OptionsCarouselMode As New LayoutViewOptionsCarouselMode()
        Public ReadOnly Property OptionsView As New LayoutViewOptionsView()
        Public ReadOnly Property HiddenItems As New DevExpress.XtraLayout.BaseLayoutItemCollection()
        Public Property TemplateCard As LayoutViewCard
    End Class

End Namespace
