' Stand-in for DevExpress WinForms (simple controls): SplitContainerControl, two panels (Panel1, Panel2)
' with a movable splitter between them.
Namespace DevExpress.XtraEditors

    Public Class SplitGroupPanel
        Inherits Panel
    End Class

    Public Class SplitContainerControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly fPanel1 As New SplitGroupPanel()
        Private ReadOnly fPanel2 As New SplitGroupPanel()
        Private ReadOnly fSplitter As New Splitter()
        Private fHorizontal As Boolean = True
        Private fFixedPanel As SplitFixedPanel = SplitFixedPanel.Panel1
        Private fPanelVisibility As SplitPanelVisibility = SplitPanelVisibility.Both
        Private fSplitterPosition As Integer = 100
        Private fLayingOut As Boolean

        Public Sub New()
            fSplitter.MinSize = 0
            fSplitter.MinExtra = 0
            Controls.Add(fPanel1)
            Controls.Add(fPanel2)
            Controls.Add(fSplitter)
            AddHandler fSplitter.SplitterMoved, AddressOf OnSplitterMoved
            ArrangePanels()
        End Sub

        Public ReadOnly Property Panel1 As SplitGroupPanel
            Get
                Return fPanel1
            End Get
        End Property

        Public ReadOnly Property Panel2 As SplitGroupPanel
            Get
                Return fPanel2
            End Get
        End Property

        ' True: the panels side by side; False: one above the other.
        Public Property Horizontal As Boolean
            Get
                Return fHorizontal
            End Get
            Set(value As Boolean)
                fHorizontal = value
                ArrangePanels()
            End Set
        End Property

        Public Property FixedPanel As SplitFixedPanel
            Get
                Return fFixedPanel
            End Get
            Set(value As SplitFixedPanel)
                fFixedPanel = value
                ArrangePanels()
            End Set
        End Property

        Public Property PanelVisibility As SplitPanelVisibility
            Get
                Return fPanelVisibility
            End Get
            Set(value As SplitPanelVisibility)
                fPanelVisibility = value
                ArrangePanels()
            End Set
        End Property

        ' The size of the fixed panel (Panel2 when FixedPanel is Panel2, otherwise Panel1).
        Public Property SplitterPosition As Integer
            Get
                Return fSplitterPosition
            End Get
            Set(value As Integer)
                fSplitterPosition = value
                ArrangePanels()
            End Set
        End Property

        Private Sub OnSplitterMoved(sender As Object, e As SplitterEventArgs)
            If fLayingOut Then Return
            Dim sized As Panel = If(fFixedPanel = SplitFixedPanel.Panel2, CType(fPanel2, Panel), fPanel1)
            fSplitterPosition = If(fHorizontal, sized.Width, sized.Height)
        End Sub

        Private Sub ArrangePanels()
            fLayingOut = True
            SuspendLayout()
            Try
                Dim sized As Panel = If(fFixedPanel = SplitFixedPanel.Panel2, CType(fPanel2, Panel), fPanel1)
                Dim rest As Panel = If(sized Is fPanel1, CType(fPanel2, Panel), fPanel1)
                Dim edge As DockStyle
                If fHorizontal Then
                    edge = If(sized Is fPanel1, DockStyle.Left, DockStyle.Right)
                    sized.Width = fSplitterPosition
                    fSplitter.Width = 5
                Else
                    edge = If(sized Is fPanel1, DockStyle.Top, DockStyle.Bottom)
                    sized.Height = fSplitterPosition
                    fSplitter.Height = 5
                End If
                sized.Dock = edge
                fSplitter.Dock = edge
                rest.Dock = DockStyle.Fill
                ' Docking order: the fill panel first (lowest z-order is docked last).
                rest.BringToFront()
                fSplitter.SendToBack()
                sized.SendToBack()
                fPanel1.Visible = (fPanelVisibility <> SplitPanelVisibility.Panel2)
                fPanel2.Visible = (fPanelVisibility <> SplitPanelVisibility.Panel1)
                fSplitter.Visible = (fPanelVisibility = SplitPanelVisibility.Both)
                If fPanelVisibility <> SplitPanelVisibility.Both Then
                    Dim shown As Panel = If(fPanelVisibility = SplitPanelVisibility.Panel1, CType(fPanel1, Panel), fPanel2)
                    shown.Dock = DockStyle.Fill
                End If
            Finally
                ResumeLayout(True)
                fLayingOut = False
            End Try
        End Sub

        ''' <summary>
        ''' BeginInit is empty in this stub, so every property set before EndInit re-lays the panels
        ''' at once. DevExpress holds that layout back until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ArrangePanels()
        End Sub
    End Class

End Namespace
