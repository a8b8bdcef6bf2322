' Stand-in for DevExpress (Core): the DevExpress.Data enums and event arguments, and
' DevExpress.Xpo.DB.JoinType, shared by grids, pivots and the query model.
Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        [DateTime] = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum

    Public Class RowDeletedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal row As Object)
            _rowHandle = rowHandle
            _row = row
        End Sub

        Private ReadOnly _rowHandle As Integer
        Private ReadOnly _row As Object

        Public ReadOnly Property RowHandle As Integer
            Get
                Return _rowHandle
            End Get
        End Property

        Public ReadOnly Property Row As Object
            Get
                Return _row
            End Get
        End Property
    End Class

    Public Delegate Sub RowDeletedEventHandler(ByVal sender As Object, ByVal e As RowDeletedEventArgs)

End Namespace

Namespace DevExpress.Data.PivotGrid

    ''' <summary>
    ''' Only five summary kinds are here; DevExpress also has standard deviation, variance and
    ''' custom summaries, so those values have no name in this stub.
    ''' </summary>
    Public Enum PivotSummaryType
        Count = 0
        Sum = 1
        Min = 2
        Max = 3
        Average = 4
    End Enum

End Namespace

Namespace DevExpress.Xpo.DB

    Public Enum JoinType
        Inner = 0
        LeftOuter = 1
        LeftOuterJoin = 1
    End Enum

End Namespace
