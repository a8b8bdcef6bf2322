' Stand-in for DevExpress (grid): the grid views' event arguments, delegates and enums.
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)
    Public Delegate Sub FocusedColumnChangedEventHandler(sender As Object, e As FocusedColumnChangedEventArgs)
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)
    Public Delegate Sub RowAllowEventHandler(sender As Object, e As RowAllowEventArgs)
    Public Delegate Sub RowObjectEventHandler(sender As Object, e As RowObjectEventArgs)
    Public Delegate Sub RowEventHandler(sender As Object, e As RowEventArgs)
    Public Delegate Sub RowCellCustomDrawEventHandler(sender As Object, e As RowCellCustomDrawEventArgs)
    Public Delegate Sub CustomDrawEventHandler(sender As Object, e As CustomDrawEventArgs)

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedColumn As GridColumn, focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub

        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
    End Class

    Public Class RowEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Class RowAllowEventArgs
        Inherits RowEventArgs

        Public Sub New(rowHandle As Integer, allow As Boolean)
            MyBase.New(rowHandle)
            Me.Allow = allow
        End Sub

        Public Property Allow As Boolean
    End Class

    Public Class RowObjectEventArgs
        Inherits RowEventArgs

        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As Object
    End Class

    Public Class CellValueChangedEventArgs
        Inherits RowEventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            MyBase.New(rowHandle)
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Class CustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(graphics As Graphics, bounds As Rectangle, appearance As DevExpress.Utils.AppearanceObject)
            Me.Graphics = graphics
            Me.Bounds = bounds
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle

        Private _cache As DevExpress.Utils.Drawing.GraphicsCache
        ''' <summary>
        ''' In this stub the cache is built over Graphics on first read and reused for later reads
        ''' of the same arguments. In DevExpress the grid supplies the cache it paints with.
        ''' </summary>
        Public ReadOnly Property Cache As DevExpress.Utils.Drawing.GraphicsCache
            Get
                If _cache Is Nothing Then _cache = New DevExpress.Utils.Drawing.GraphicsCache(Graphics)
                Return _cache
            End Get
        End Property
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public Property Handled As Boolean
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits CustomDrawEventArgs

        Public Sub New(graphics As Graphics, bounds As Rectangle, appearance As DevExpress.Utils.AppearanceObject, rowHandle As Integer, column As GridColumn, cellValue As Object, displayText As String)
            MyBase.New(graphics, bounds, appearance)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.DisplayText = displayText
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Delegate Sub RowCellClickEventHandler(sender As Object, e As RowCellClickEventArgs)
    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)
    Public Delegate Sub InitNewRowEventHandler(sender As Object, e As InitNewRowEventArgs)
    Public Delegate Sub ShowingPopupEditFormEventHandler(sender As Object, e As ShowingPopupEditFormEventArgs)

    Public Class RowClickEventArgs
        Inherits MouseEventArgs

        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public Property Handled As Boolean
    End Class

    Public Class RowCellClickEventArgs
        Inherits RowClickEventArgs

        Public Sub New(e As MouseEventArgs, rowHandle As Integer, column As GridColumn)
            MyBase.New(e, rowHandle)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridColumn
        ''' <summary>
        ''' In this stub the value is read from the column's view on each access, so it is Nothing
        ''' when the column has no view or that view is not a ColumnView. DevExpress sets the cell
        ''' value when it raises the event.
        ''' </summary>
        Public ReadOnly Property CellValue As Object
            Get
                Dim v = TryCast(Column?.View, DevExpress.XtraGrid.Views.Base.ColumnView)
                Return v?.GetRowCellValue(RowHandle, Column)
            End Get
        End Property
    End Class

    Public Class RowStyleEventArgs
        Inherits DevExpress.XtraGrid.Views.Base.RowEventArgs

        Public Sub New(rowHandle As Integer, appearance As DevExpress.Utils.AppearanceObject)
            MyBase.New(rowHandle)
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public Property HighPriority As Boolean
    End Class

    Public Class InitNewRowEventArgs
        Inherits DevExpress.XtraGrid.Views.Base.RowEventArgs

        Public Sub New(rowHandle As Integer)
            MyBase.New(rowHandle)
        End Sub
    End Class

    Public Class ShowingPopupEditFormEventArgs
        Inherits EventArgs

        Public Sub New(editForm As Form)
            Me.EditForm = editForm
        End Sub

        Public ReadOnly Property EditForm As Form
        Public Property Allow As Boolean = True
    End Class

    ''' <summary>ValidatingEditor's arguments for a value typed into the edit form: names the field's column.</summary>
    Public Class EditFormValidateEditorEventArgs
        Inherits DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs

        Public Sub New(column As GridColumn)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridColumn
    End Class

    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Enum GridEditingMode
        [Default]
        Inplace
        EditForm
        EditFormInplace
        EditFormInplaceHideCurrentRow
    End Enum

    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

End Namespace
