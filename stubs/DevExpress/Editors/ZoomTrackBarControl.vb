' Stand-in for DevExpress WinForms (basic editors): ZoomTrackBarControl, hosting a TrackBar whose thumb
' (dragged, clicked, or moved by the arrow keys and the wheel) sets EditValue, a whole number from the item's
' Minimum to its Maximum (0 to 10 unless set).
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ZoomTrackBarControl
        Inherits BaseEdit

        Private fBar As TrackBar
        Private fShowing As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemZoomTrackBar()
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            fBar = New TrackBar With {.AutoSize = False, .TickStyle = TickStyle.None, .LargeChange = 5}
            ApplyRange()
            AddHandler fBar.ValueChanged, Sub()
                                              If Not fShowing Then SetEditValueFromInner(fBar.Value)
                                          End Sub
            Return fBar
        End Function

        Protected Overrides Sub OnPropertiesChanged()
            ApplyRange()
            MyBase.OnPropertiesChanged()
        End Sub

        Private Sub ApplyRange()
            Dim item As RepositoryItemZoomTrackBar = CType(Properties, RepositoryItemZoomTrackBar)
            fShowing = True
            fBar.SetRange(item.Minimum, item.Maximum)
            fShowing = False
        End Sub

        Protected Overrides Sub UpdateInner()
            Dim d As Decimal
            ' An EditValue that is Nothing or not numeric leaves the thumb where it was. A
            ' fraction goes through CInt, which rounds halves to even (2.5 gives 2, 3.5 gives 4),
            ' and the result is then clamped to the bar's Minimum..Maximum.
            If EditValue Is Nothing OrElse Not Decimal.TryParse(EditValue.ToString(), d) Then Return
            fShowing = True
            fBar.Value = Math.Max(fBar.Minimum, Math.Min(fBar.Maximum, CInt(d)))
            fShowing = False
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ' The settings of a zoom track bar.
    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem

        Private fMinimum As Integer
        Private fMaximum As Integer = 10

        Public Property Minimum As Integer
            Get
                Return fMinimum
            End Get
            Set(value As Integer)
                fMinimum = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return fMaximum
            End Get
            Set(value As Integer)
                fMaximum = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.ZoomTrackBarControl(Me)
        End Function
    End Class

End Namespace
