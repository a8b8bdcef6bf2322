' Stand-in for DevExpress (tile view): TileView shows one tile per row of its data, painted with
' the template's elements (column values, texts and images); pressing and clicking a tile focuses its
' row and raises ItemPress and ItemClick.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Class TileViewColumn
        Inherits GridColumn
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Tile

    Public Enum TileViewEditingMode
        [Default]
        Inplace
        EditForm
    End Enum

    Public Enum TileViewLayoutMode
        [Default]
        List
        Kanban
    End Enum

    Public Class TileViewOptionsTiles
        Public Property AllowItemHover As Boolean = True
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property HighlightFocusedTileOnGridLoad As Boolean
        Public Property IndentBetweenGroups As Integer = 24
        Public Property IndentBetweenItems As Integer = 8
        Public Property ItemBorderVisibility As DevExpress.XtraEditors.TileItemBorderVisibility
        Public Property ItemSize As Size = New Size(248, 120)
        ''' <summary>
        ''' A LayoutMode of Kanban is laid out here exactly like Default, because LayoutChanged only
        ''' tests for List. In DevExpress, Kanban mode places each group's tiles in a column of its
        ''' own.
        ''' </summary>
        Public Property LayoutMode As TileViewLayoutMode
        Public Property Orientation As Orientation = Orientation.Horizontal
        Public Property Padding As System.Windows.Forms.Padding = New System.Windows.Forms.Padding(12)
        Public Property ItemPadding As System.Windows.Forms.Padding = New System.Windows.Forms.Padding(6)
        Public Property ScrollMode As DevExpress.XtraEditors.TileControlScrollMode
        ''' <summary>
        ''' ShowGroupText is never read in this stub, so a caption is painted for every group
        ''' whenever a GroupColumn is set. In DevExpress, setting it to False hides the group
        ''' captions.
        ''' </summary>
        Public Property ShowGroupText As Boolean = True
    End Class

    Public Class TileViewOptionsBehavior
        Public Property AllowSmoothScrolling As Boolean
        ''' <summary>
        ''' Neither EditingMode nor Editable is read anywhere in this stub, so a tile's values can
        ''' never be edited. In DevExpress, an editable tile view lets the user edit the tile's
        ''' values in the chosen editing mode.
        ''' </summary>
        Public Property EditingMode As TileViewEditingMode
        Public Property Editable As Boolean = True
    End Class

    Public Class TileViewOptionsView
        Public Property AnimationType As GridAnimationType
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
    End Class

    Public Class TileViewAppearances
        Public ReadOnly Property EmptySpace As New AppearanceObject()
        Public ReadOnly Property GroupText As New AppearanceObject()
        Public ReadOnly Property ItemFocused As New AppearanceObject()
        Public ReadOnly Property ItemHovered As New AppearanceObject()
        Public ReadOnly Property ItemNormal As New AppearanceObject()
        Public ReadOnly Property ItemPressed As New AppearanceObject()
        Public ReadOnly Property ItemSelected As New AppearanceObject()
    End Class

    Public Class TileViewColumnSet
        Public Property GroupColumn As TileViewColumn
        ''' <summary>
        ''' BackgroundImageColumn and CheckedColumn are ignored when tiles are painted here.
        ''' DevExpress draws the column's image as the tile's background and checks each tile by
        ''' that column's value.
        ''' </summary>
        Public Property BackgroundImageColumn As TileViewColumn
        Public Property CheckedColumn As TileViewColumn
    End Class

    Public Class TileViewElementAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Selected As New AppearanceObject()
    End Class

    ''' <summary>One element of the tile template: a column's value, a text or an image.</summary>
    Public Class TileViewItemElement
        Public Property Column As TileViewColumn
        Public Property Text As String = ""
        Public Property Image As Image
        Public Property AnchorAlignment As AnchorAlignment
        Public Property AnchorElementIndex As Integer = -1
        Public Property AnchorIndent As Integer
        Public Property AnchorOffset As Point
        Public Property ImageAlignment As DevExpress.XtraEditors.TileItemContentAlignment
        Public Property ImageLocation As Point
        Public Property ImageScaleMode As DevExpress.XtraEditors.TileItemImageScaleMode
        Public Property ImageSize As Size
        Public Property MaxWidth As Integer
        Public Property Width As Integer
        Public Property Height As Integer
        Public Property StretchHorizontal As Boolean
        Public Property StretchVertical As Boolean
        Public Property TextAlignment As DevExpress.XtraEditors.TileItemContentAlignment
        Public Property TextLocation As Point
        Public ReadOnly Property Appearance As New TileViewElementAppearances()
    End Class

    Public Class TileViewItemElementCollection
        Inherits System.Collections.ObjectModel.Collection(Of TileViewItemElement)
    End Class

    ''' <summary>A tile as the events see it: its row and its colours.</summary>
    Public Class TileViewItem
        Friend Sub New(rowHandle As Integer, normal As AppearanceObject)
            Me.RowHandle = rowHandle
            AppearanceItem = New TileViewElementAppearances()
            If normal IsNot Nothing Then
                AppearanceItem.Normal.BackColor = normal.BackColor
                AppearanceItem.Normal.ForeColor = normal.ForeColor
                AppearanceItem.Normal.BorderColor = normal.BorderColor
                AppearanceItem.Normal.Font = normal.Font
            End If
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property AppearanceItem As TileViewElementAppearances
        Public Property Checked As Boolean
        Public Property Text As String = ""
    End Class

    Public Class TileViewItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As TileViewItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As TileViewItem
    End Class

    Public Class TileViewItemCustomizeEventArgs
        Inherits EventArgs

        Public Sub New(item As TileViewItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As TileViewItem
        Public ReadOnly Property RowHandle As Integer
            Get
                Return Item.RowHandle
            End Get
        End Property
    End Class

    Public Delegate Sub TileViewItemClickEventHandler(sender As Object, e As TileViewItemClickEventArgs)
    Public Delegate Sub TileViewItemCustomizeEventHandler(sender As Object, e As TileViewItemCustomizeEventArgs)

    ''' <summary>The scrolling panel that paints the tiles.</summary>
    Friend Class TilePanel
        Inherits Panel

        Public Sub New()
            DoubleBuffered = True
            AutoScroll = True
            SetStyle(ControlStyles.Selectable, True)
            TabStop = True
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Focus()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Left, Keys.Right, Keys.Up, Keys.Down, Keys.Enter
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function
    End Class

    Public Class TileView
        Inherits ColumnView

        Private _panel As TilePanel
        Private ReadOnly _tiles As New List(Of KeyValuePair(Of Integer, Rectangle))
        Private ReadOnly _groupHeaders As New List(Of KeyValuePair(Of String, Rectangle))
        Private _hot As Integer = -1
        Private _pressed As Integer = -1

        Public ReadOnly Property OptionsTiles As New TileViewOptionsTiles()
        Public ReadOnly Property OptionsBehavior As New TileViewOptionsBehavior()
        Public ReadOnly Property OptionsView As New TileViewOptionsView()
        Public ReadOnly Property Appearance As New TileViewAppearances()
        Public ReadOnly Property ColumnSet As New TileViewColumnSet()
        Public ReadOnly Property TileTemplate As New TileViewItemElementCollection()
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property FocusBorderColor As Color = Color.Empty

        Public Event ItemClick As TileViewItemClickEventHandler
        Public Event ItemPress As TileViewItemClickEventHandler
        ''' <summary>
        ''' This stub never raises ItemDoubleClick: a double-click on the panel raises only the
        ''' view's and the grid's DoubleClick. DevExpress raises ItemDoubleClick when a tile is
        ''' double-clicked.
        ''' </summary>
        Public Event ItemDoubleClick As TileViewItemClickEventHandler
        Public Event ItemCustomize As TileViewItemCustomizeEventHandler

        Friend Overrides Function GetViewControl() As Control
            If _panel Is Nothing Then
                _panel = New TilePanel()
                AddHandler _panel.Paint, AddressOf Panel_Paint
                AddHandler _panel.Resize, Sub() LayoutChanged()
                AddHandler _panel.MouseDown, AddressOf Panel_MouseDown
                AddHandler _panel.MouseUp, AddressOf Panel_MouseUp
                AddHandler _panel.MouseMove, AddressOf Panel_MouseMove
                AddHandler _panel.MouseLeave, Sub()
                                                  _hot = -1
                                                  _panel.Invalidate()
                                              End Sub
                AddHandler _panel.DoubleClick, Sub(s, e)
                                                   RaiseDoubleClick(e)
                                                   GridControl?.RaiseGridDoubleClick(e)
                                               End Sub
                AddHandler _panel.Click, Sub(s, e)
                                             RaiseClick(e)
                                             GridControl?.RaiseGridClick(e)
                                         End Sub
                AddHandler _panel.KeyDown, AddressOf Panel_KeyDown
                AddHandler _panel.KeyPress, Sub(s, e) RaiseKeyPress(e)
                AddHandler _panel.KeyUp, Sub(s, e) RaiseKeyUp(e)
                If Not Appearance.EmptySpace.BackColor.IsEmpty Then _panel.BackColor = Appearance.EmptySpace.BackColor
                LayoutChanged()
            End If
            Return _panel
        End Function

        Friend Overrides Sub DataChanged(rowsChanged As Boolean)
            If rowsChanged Then LayoutChanged() Else _panel?.Invalidate()
        End Sub

        Friend Overrides Sub SyncFocusToDisplay()
            If _panel Is Nothing Then Return
            For Each t In _tiles
                If t.Key = FocusedRowHandle Then
                    Dim r = t.Value
                    r.Offset(_panel.AutoScrollPosition)
                    If Not _panel.ClientRectangle.Contains(r) Then _panel.AutoScrollPosition = New Point(Math.Max(0, t.Value.X - 10), Math.Max(0, t.Value.Y - 10))
                End If
            Next
            _panel.Invalidate()
        End Sub

        ''' <summary>Places the tiles: rows of tiles (vertical) or columns of tiles (horizontal), with group headers.</summary>
        Public Overrides Sub LayoutChanged()
            If _panel Is Nothing OrElse IsLocked Then Return
            _tiles.Clear()
            _groupHeaders.Clear()
            If Not Appearance.EmptySpace.BackColor.IsEmpty Then _panel.BackColor = Appearance.EmptySpace.BackColor
            Dim p0 = OptionsTiles.Padding
            Dim pad As New System.Windows.Forms.Padding(Math.Max(0, p0.Left), Math.Max(0, p0.Top), Math.Max(0, p0.Right), Math.Max(0, p0.Bottom))
            Dim gap = OptionsTiles.IndentBetweenItems
            Dim size = OptionsTiles.ItemSize
            Dim client = _panel.ClientSize
            If OptionsTiles.LayoutMode = TileViewLayoutMode.List Then size = New Size(Math.Max(50, client.Width - pad.Horizontal - SystemInformation.VerticalScrollBarWidth), size.Height)
            Dim horizontal = OptionsTiles.Orientation = Orientation.Horizontal AndAlso OptionsTiles.LayoutMode <> TileViewLayoutMode.List
            Dim perLine As Integer
            If horizontal Then
                perLine = If(OptionsTiles.RowCount > 0, OptionsTiles.RowCount, Math.Max(1, (client.Height - pad.Vertical - SystemInformation.HorizontalScrollBarHeight + gap) \ (size.Height + gap)))
            Else
                perLine = If(OptionsTiles.ColumnCount > 0, OptionsTiles.ColumnCount, Math.Max(1, (client.Width - pad.Horizontal - SystemInformation.VerticalScrollBarWidth + gap) \ (size.Width + gap)))
            End If
            Dim groupCol = ColumnSet.GroupColumn
            Dim groupTextH = If(groupCol IsNot Nothing, 24, 0)
            Dim x = pad.Left, y = pad.Top, pos = 0
            Dim lastGroup As String = Nothing
            Dim maxRight = 0, maxBottom = 0
            For h = 0 To RowCount - 1
                If groupCol IsNot Nothing Then
                    Dim g = GetRowCellDisplayText(h, groupCol)
                    If lastGroup Is Nothing OrElse g <> lastGroup Then
                        ' a new group starts a new line (or column) after an indent, under its caption
                        If pos > 0 Then
                            If horizontal Then x += size.Width + gap Else y += size.Height + gap
                            pos = 0
                        End If
                        If lastGroup IsNot Nothing Then
                            If horizontal Then x += OptionsTiles.IndentBetweenGroups Else y += OptionsTiles.IndentBetweenGroups
                        End If
                        lastGroup = g
                        If horizontal Then
                            _groupHeaders.Add(New KeyValuePair(Of String, Rectangle)(g, New Rectangle(x, pad.Top, size.Width, groupTextH)))
                        Else
                            _groupHeaders.Add(New KeyValuePair(Of String, Rectangle)(g, New Rectangle(pad.Left, y, Math.Max(size.Width, client.Width - pad.Horizontal), groupTextH)))
                            y += groupTextH
                        End If
                    End If
                End If
                Dim r As Rectangle
                If horizontal Then
                    r = New Rectangle(x, pad.Top + groupTextH + pos * (size.Height + gap), size.Width, size.Height)
                Else
                    r = New Rectangle(pad.Left + pos * (size.Width + gap), y, size.Width, size.Height)
                End If
                _tiles.Add(New KeyValuePair(Of Integer, Rectangle)(h, r))
                maxRight = Math.Max(maxRight, r.Right)
                maxBottom = Math.Max(maxBottom, r.Bottom)
                pos += 1
                If pos >= perLine Then
                    pos = 0
                    If horizontal Then x += size.Width + gap Else y += size.Height + gap
                End If
            Next
            _panel.AutoScrollMinSize = New Size(maxRight + pad.Right, maxBottom + pad.Bottom)
            _panel.Invalidate()
        End Sub

        Private Function HitTile(p As Point) As Integer
            p.Offset(-_panel.AutoScrollPosition.X, -_panel.AutoScrollPosition.Y)
            For Each t In _tiles
                If t.Value.Contains(p) Then Return t.Key
            Next
            Return -1
        End Function

        Private Sub Panel_MouseDown(sender As Object, e As MouseEventArgs)
            RaiseMouseDown(e)
            Dim h = HitTile(e.Location)
            _pressed = h
            If h < 0 OrElse e.Button <> MouseButtons.Left Then Return
            FocusedRowHandle = h
            _panel.Invalidate()
            RaiseEvent ItemPress(Me, New TileViewItemClickEventArgs(CreateItem(h)))
        End Sub

        Private Sub Panel_MouseUp(sender As Object, e As MouseEventArgs)
            RaiseMouseUp(e)
            Dim h = HitTile(e.Location)
            Dim p = _pressed
            _pressed = -1
            _panel.Invalidate()
            If h < 0 OrElse h <> p OrElse e.Button <> MouseButtons.Left Then Return
            RaiseEvent ItemClick(Me, New TileViewItemClickEventArgs(CreateItem(h)))
        End Sub

        Private Sub Panel_MouseMove(sender As Object, e As MouseEventArgs)
            If Not OptionsTiles.AllowItemHover Then Return
            Dim h = HitTile(e.Location)
            If h <> _hot Then
                _hot = h
                _panel.Invalidate()
            End If
        End Sub

        Private Sub Panel_KeyDown(sender As Object, e As KeyEventArgs)
            RaiseKeyDown(e)
            If e.Handled OrElse RowCount = 0 Then Return
            Select Case e.KeyCode
                Case Keys.Right, Keys.Down
                    ' Here each arrow key steps the focus one row handle forward or back, whatever
                    ' the orientation or column count. DevExpress moves the focus to the
                    ' neighbouring tile in the direction of the key, so Up and Down in a vertical
                    ' layout skip a whole line of tiles.
                    FocusedRowHandle = Math.Min(RowCount - 1, Math.Max(0, FocusedRowHandle + 1))
                Case Keys.Left, Keys.Up
                    FocusedRowHandle = Math.Max(0, FocusedRowHandle - 1)
                Case Keys.Enter, Keys.Space
                    If IsValidRowHandle(FocusedRowHandle) Then
                        RaiseEvent ItemPress(Me, New TileViewItemClickEventArgs(CreateItem(FocusedRowHandle)))
                        RaiseEvent ItemClick(Me, New TileViewItemClickEventArgs(CreateItem(FocusedRowHandle)))
                    End If
            End Select
        End Sub

        Private Function CreateItem(h As Integer) As TileViewItem
            Dim item As New TileViewItem(h, Appearance.ItemNormal)
            Return item
        End Function

        Private Sub Panel_Paint(sender As Object, e As PaintEventArgs)
            Dim g = e.Graphics
            g.TranslateTransform(_panel.AutoScrollPosition.X, _panel.AutoScrollPosition.Y)
            Dim groupFont = If(Appearance.GroupText.Font, _panel.Font)
            For Each gh In _groupHeaders
                TextRenderer.DrawText(g, gh.Key, groupFont, gh.Value, If(Appearance.GroupText.ForeColor.IsEmpty, SystemColors.ControlText, Appearance.GroupText.ForeColor), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            Next
            For Each t In _tiles
                PaintTile(g, t.Key, t.Value)
            Next
        End Sub

        Private Sub PaintTile(g As Graphics, h As Integer, r As Rectangle)
            Dim item = CreateItem(h)
            If ItemCustomizeEvent IsNot Nothing Then
                Try
                    RaiseEvent ItemCustomize(Me, New TileViewItemCustomizeEventArgs(item))
                Catch ex As Exception
                End Try
            End If
            Dim normal = item.AppearanceItem.Normal
            ' When no back colour has been set, this stub paints tiles with a fixed blue and white
            ' text. DevExpress takes those colours from the current skin.
            Dim back = If(normal.BackColor.IsEmpty, Color.FromArgb(0, 114, 198), normal.BackColor)
            If h = _hot AndAlso Not Appearance.ItemHovered.BackColor.IsEmpty Then back = Appearance.ItemHovered.BackColor
            If h = _hot AndAlso Appearance.ItemHovered.BackColor.IsEmpty Then back = ControlPaint.Light(back, 0.2F)
            Dim fore = If(normal.ForeColor.IsEmpty, Color.White, normal.ForeColor)
            Dim baseFont = If(normal.Font, If(Appearance.ItemNormal.Font, _panel.Font))
            Using b As New SolidBrush(back)
                g.FillRectangle(b, r)
            End Using
            Dim borderColor = Color.Empty
            If h = FocusedRowHandle Then
                borderColor = If(Not Appearance.ItemFocused.BorderColor.IsEmpty, Appearance.ItemFocused.BorderColor, If(FocusBorderColor.IsEmpty, Color.Orange, FocusBorderColor))
            ElseIf h = _pressed AndAlso Not Appearance.ItemPressed.BorderColor.IsEmpty Then
                borderColor = Appearance.ItemPressed.BorderColor
            ElseIf h = _hot AndAlso Not Appearance.ItemHovered.BorderColor.IsEmpty Then
                borderColor = Appearance.ItemHovered.BorderColor
            ElseIf Not normal.BorderColor.IsEmpty Then
                borderColor = normal.BorderColor
            End If
            If Not borderColor.IsEmpty Then
                Using p As New Pen(borderColor, 2)
                    g.DrawRectangle(p, r.X + 1, r.Y + 1, r.Width - 2, r.Height - 2)
                End Using
            End If
            Dim inner = Rectangle.Inflate(r, -OptionsTiles.ItemPadding.Left, -OptionsTiles.ItemPadding.Top)
            Dim placed As New List(Of Rectangle)
            Dim state = g.Save()
            g.SetClip(r)
            For Each el In TileTemplate
                Dim value As Object = Nothing
                Dim text As String = el.Text
                If el.Column IsNot Nothing Then
                    value = GetRowCellValue(h, el.Column)
                    text = GetRowCellDisplayText(h, el.Column)
                End If
                Dim img As Image = el.Image
                If TypeOf value Is Image Then img = CType(value, Image)
                If TypeOf value Is Byte() AndAlso CType(value, Byte()).Length > 0 Then
                    Try
                        img = Image.FromStream(New IO.MemoryStream(CType(value, Byte())))
                    Catch ex As Exception
                        img = Nothing
                    End Try
                End If
                Dim elRect As Rectangle
                If img IsNot Nothing Then
                    Dim sz = If(el.ImageSize.IsEmpty, New Size(Math.Min(inner.Width, inner.Height), Math.Min(inner.Width, inner.Height)), el.ImageSize)
                    elRect = Place(inner, sz, el.ImageAlignment, el.ImageLocation, el, placed)
                    g.DrawImage(img, Fit(img.Size, elRect))
                    placed.Add(elRect)
                    Continue For
                End If
                If String.IsNullOrEmpty(text) Then
                    placed.Add(Rectangle.Empty)
                    Continue For
                End If
                Dim ap = el.Appearance.Normal
                Dim font = If(ap.Font, baseFont)
                Dim color1 = If(ap.ForeColor.IsEmpty, fore, ap.ForeColor)
                If Not normal.ForeColor.IsEmpty AndAlso ap.ForeColor.IsEmpty Then color1 = normal.ForeColor
                Dim maxW = If(el.StretchHorizontal, inner.Width, If(el.Width > 0, el.Width, If(el.MaxWidth > 0, Math.Min(el.MaxWidth, inner.Width), inner.Width)))
                Dim tsz = TextRenderer.MeasureText(g, text, font, New Size(maxW, inner.Height), TextFormatFlags.WordBreak)
                tsz.Width = Math.Min(tsz.Width, maxW)
                If el.StretchHorizontal Then tsz.Width = inner.Width
                elRect = Place(inner, tsz, el.TextAlignment, el.TextLocation, el, placed)
                Dim flags = TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
                Select Case ap.TextOptions.HAlignment
                    Case HorzAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                    Case HorzAlignment.Far : flags = flags Or TextFormatFlags.Right
                End Select
                TextRenderer.DrawText(g, text, font, elRect, color1, flags)
                placed.Add(elRect)
            Next
            g.Restore(state)
        End Sub

        Private Shared Function Fit(img As Size, box As Rectangle) As Rectangle
            If img.Width <= 0 OrElse img.Height <= 0 Then Return box
            Dim s = Math.Min(box.Width / img.Width, box.Height / img.Height)
            Dim w = CInt(img.Width * s), hh = CInt(img.Height * s)
            Return New Rectangle(box.X + (box.Width - w) \ 2, box.Y + (box.Height - hh) \ 2, w, hh)
        End Function

        ''' <summary>Where an element goes inside the tile: its alignment, location or anchor element.</summary>
        Private Shared Function Place(inner As Rectangle, sz As Size, align As DevExpress.XtraEditors.TileItemContentAlignment, location As Point, el As TileViewItemElement, placed As List(Of Rectangle)) As Rectangle
            If el.AnchorElementIndex >= 0 AndAlso el.AnchorElementIndex < placed.Count AndAlso Not placed(el.AnchorElementIndex).IsEmpty Then
                Dim a = placed(el.AnchorElementIndex)
                Dim p As Point
                Select Case el.AnchorAlignment
                    Case AnchorAlignment.Right : p = New Point(a.Right + el.AnchorIndent, a.Top)
                    Case AnchorAlignment.Left : p = New Point(a.Left - sz.Width - el.AnchorIndent, a.Top)
                    Case AnchorAlignment.Top : p = New Point(a.Left, a.Top - sz.Height - el.AnchorIndent)
                    Case Else : p = New Point(a.Left, a.Bottom + el.AnchorIndent)
                End Select
                p.Offset(el.AnchorOffset)
                Return New Rectangle(p, sz)
            End If
            Dim x = inner.Left, y = inner.Top
            Select Case align
                Case DevExpress.XtraEditors.TileItemContentAlignment.TopCenter, DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter, DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
                    x = inner.Left + (inner.Width - sz.Width) \ 2
                Case DevExpress.XtraEditors.TileItemContentAlignment.TopRight, DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight, DevExpress.XtraEditors.TileItemContentAlignment.BottomRight
                    x = inner.Right - sz.Width
            End Select
            Select Case align
                Case DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft, DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter, DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight
                    y = inner.Top + (inner.Height - sz.Height) \ 2
                Case DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft, DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter, DevExpress.XtraEditors.TileItemContentAlignment.BottomRight
                    y = inner.Bottom - sz.Height
            End Select
            If align = DevExpress.XtraEditors.TileItemContentAlignment.Manual OrElse (align = DevExpress.XtraEditors.TileItemContentAlignment.Default AndAlso Not location.IsEmpty) Then
                x = inner.Left + location.X
                y = inner.Top + location.Y
            ElseIf align <> DevExpress.XtraEditors.TileItemContentAlignment.Default Then
                ' the location shifts the aligned element
                x += location.X
                y += location.Y
            ElseIf align = DevExpress.XtraEditors.TileItemContentAlignment.Default AndAlso placed.Count > 0 Then
                ' an element without a place goes under the previous one
                Dim prev = placed.LastOrDefault(Function(p) Not p.IsEmpty)
                If Not prev.IsEmpty Then y = prev.Bottom + 2
            End If
            Return New Rectangle(x, y, sz.Width, sz.Height)
        End Function

        Friend Overrides Function AutoPopulateColumns() As Boolean
            Return False
        End Function
    End Class

End Namespace
