' Stand-in for DevExpress WinForms (simple controls): XtraTabControl and XtraTabPage, tab pages that show
' their controls.
Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly fAppearance As New DevExpress.Utils.AppearanceObject()

        Public Sub New()
            AddHandler fAppearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            fAppearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                ' This gives Nothing when the selected page is a plain TabPage, which this stub
                ' can hold because it is built on the WinForms TabControl. A DevExpress tab
                ' control holds only XtraTabPage pages.
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private ReadOnly fAppearance As New PageAppearance()

        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub

        Public ReadOnly Property Appearance As PageAppearance
            Get
                Return fAppearance
            End Get
        End Property
    End Class

    Public Class PageAppearance
        Private ReadOnly fHeader As New DevExpress.Utils.AppearanceObject()

        Public ReadOnly Property Header As DevExpress.Utils.AppearanceObject
            Get
                Return fHeader
            End Get
        End Property
    End Class

End Namespace
