' Stand-in for DevExpress WinForms (basic editors): ProgressBarControl (EditValue is the position) and
' MarqueeProgressBarControl (a bar that keeps moving), hosting a ProgressBar.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ProgressBarControl
        Inherits BaseEdit

        Private fBar As ProgressBar

        Public Sub New()
            MyBase.New()
            EditValue = 0
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
            EditValue = 0
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar()
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            fBar = New ProgressBar With {.Style = ProgressBarStyle.Continuous}
            Return fBar
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return CType(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property

        Public Property ShowProgressInTaskBar As Boolean

        Protected Overrides Sub UpdateInner()
            Dim p As Integer = 0
            Dim v As Object = EditValue
            If v IsNot Nothing AndAlso Not TypeOf v Is DBNull Then
                Dim d As Decimal
                If Decimal.TryParse(v.ToString(), d) Then p = CInt(d)
            End If
            fBar.Minimum = Properties.Minimum
            fBar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            fBar.Value = Math.Max(fBar.Minimum, Math.Min(fBar.Maximum, p))
        End Sub
    End Class

    Public Class MarqueeProgressBarControl
        Inherits BaseEdit

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMarqueeProgressBar()
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            ' The speed is fixed at 30, since this stub gives RepositoryItemMarqueeProgressBar no
            ' MarqueeAnimationSpeed setting.
            Return New ProgressBar With {.Style = ProgressBarStyle.Marquee, .MarqueeAnimationSpeed = 30}
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return CType(MyBase.Properties, RepositoryItemMarqueeProgressBar)
            End Get
        End Property

        Protected Overrides Sub UpdateInner()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        ''' <summary>
        ''' Friend here, so code outside the stub cannot change the range; the DevExpress Minimum
        ''' and Maximum are public.
        ''' </summary>
        Friend Property Minimum As Integer = 0
        Friend Property Maximum As Integer = 100
        ''' <summary>
        ''' Stored only: no title text is drawn over the bar, unlike DevExpress, which shows the
        ''' position as text when ShowTitle is set.
        ''' </summary>
        Public Property ShowTitle As Boolean
        Public Property ProgressViewStyle As DevExpress.XtraEditors.Controls.ProgressViewStyle
        Public Property EndColor As Color
        Public Property FlowAnimationEnabled As Boolean
        Public Property FlowAnimationDelay As Integer
        Public Property AllowAnimationOnValueChanged As DevExpress.Utils.DefaultBoolean

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.ProgressBarControl(Me)
        End Function
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.MarqueeProgressBarControl(Me)
        End Function
    End Class

End Namespace
