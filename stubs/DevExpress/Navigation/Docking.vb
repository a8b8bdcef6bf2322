' Stand-in for DevExpress (docking): DevExpress.XtraBars.Docking.DockManager, DockPanel and ControlContainer.
' The manager docks its root panels on its form; a panel shows its caption over its content. An auto-hidden
' panel shrinks to a strip at its side and slides out while the mouse is over it.
Namespace DevExpress.XtraBars.Docking.Helpers

    Public Enum ResizeDirection
        [Default]
        None
        Left
        Right
        Top
        Bottom
    End Enum

End Namespace

Namespace DevExpress.XtraBars.Docking

    Public Enum DockingStyle
        Float
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    Public Enum DockVisibility
        Visible
        Hidden
        AutoHide
    End Enum

    Public Class ControlContainer
        Inherits Panel

        Public Sub New()
            Dock = System.Windows.Forms.DockStyle.Fill
        End Sub
    End Class

    Public Class DockPanelOptions
        Public Property ResizeDirection As DevExpress.XtraBars.Docking.Helpers.ResizeDirection
        ''' <summary>
        ''' ShowCloseButton is only stored in this stub, since the caption is a plain label with no
        ''' close button, unlike DevExpress, whose panel caption shows a close button when this is
        ''' true.
        ''' </summary>
        Public Property ShowCloseButton As Boolean = True
    End Class

    Public Class DockPanel
        Inherits Panel

        Private Const StripWidth As Integer = 24
        Private _dock As DockingStyle = DockingStyle.Float
        Private _visibility As DockVisibility = DockVisibility.Visible
        Private _expandedWidth As Integer
        Private ReadOnly _caption As New Label With {.Dock = System.Windows.Forms.DockStyle.Top, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(4, 0, 0, 0)}

        Public Sub New()
            Appearance = New DevExpress.Utils.AppearanceObject()
            AddHandler Appearance.Changed, Sub()
                                               If Appearance.Options.UseBackColor Then
                                                   BackColor = Appearance.BackColor
                                                   _caption.BackColor = Appearance.BackColor
                                               End If
                                           End Sub
            Controls.Add(_caption)
            AddHandler _caption.MouseEnter, Sub() If _visibility = DockVisibility.AutoHide Then SlideOut()
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Options As New DockPanelOptions()
        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public Property SavedDock As DockingStyle
        Public Property SavedIndex As Integer

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                _caption.Text = value
            End Set
        End Property

        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                Select Case value
                    Case DockingStyle.Top : MyBase.Dock = System.Windows.Forms.DockStyle.Top
                    Case DockingStyle.Bottom : MyBase.Dock = System.Windows.Forms.DockStyle.Bottom
                    Case DockingStyle.Left : MyBase.Dock = System.Windows.Forms.DockStyle.Left
                    Case DockingStyle.Right : MyBase.Dock = System.Windows.Forms.DockStyle.Right
                    Case DockingStyle.Fill : MyBase.Dock = System.Windows.Forms.DockStyle.Fill
                    ' In this stub, Float only clears WinForms docking and leaves the panel on its
                    ' current parent, whereas DevExpress moves a floating panel into its own float
                    ' form.
                    Case Else : MyBase.Dock = System.Windows.Forms.DockStyle.None
                End Select
            End Set
        End Property

        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                If value = _visibility Then Return
                If _visibility = DockVisibility.AutoHide Then SlideOut()
                _visibility = value
                Visible = value <> DockVisibility.Hidden
                If value = DockVisibility.AutoHide Then HideImmediately()
            End Set
        End Property

        Private Sub SlideOut()
            If _expandedWidth > 0 Then Width = _expandedWidth
            _expandedWidth = 0
            For Each c As Control In Controls
                c.Visible = True
            Next
            BringToFront()
        End Sub

        ' An auto-hidden panel folds to its strip at once.
        Public Sub HideImmediately()
            If _visibility <> DockVisibility.AutoHide OrElse _expandedWidth > 0 Then Return
            _expandedWidth = Width
            For Each c As Control In Controls
                If c IsNot _caption Then c.Visible = False
            Next
            ' This stub always folds the width, even for a panel docked top or bottom, whereas
            ' DevExpress hides an auto-hidden panel behind a tab strip along whichever edge it is
            ' docked to.
            Width = StripWidth
        End Sub

        ' The content fills what the caption leaves.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot _caption Then e.Control.BringToFront()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            If _visibility = DockVisibility.AutoHide AndAlso Not ClientRectangle.Contains(PointToClient(Cursor.Position)) Then HideImmediately()
        End Sub
    End Class

    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Form As ContainerControl
        Public Property MenuManager As DevExpress.XtraBars.BarManager
        Public ReadOnly Property RootPanels As New List(Of DockPanel)
        Public ReadOnly Property TopZIndexControls As New List(Of String)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' The root panels go onto the form, docked behind the bars and ribbons named in TopZIndexControls.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Form Is Nothing Then Return
            For Each p In RootPanels
                If p.Parent Is Nothing Then Form.Controls.Add(p)
                p.SendToBack()
            Next
            For Each c As Control In Form.Controls.Cast(Of Control)().ToList()
                If TopZIndexControls.Contains(c.GetType().FullName) OrElse (c.GetType().BaseType IsNot Nothing AndAlso TopZIndexControls.Contains(c.GetType().BaseType.FullName)) Then c.SendToBack()
            Next
        End Sub
    End Class

End Namespace
