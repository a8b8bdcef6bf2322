' Stand-in for DevExpress (Core): DevExpress.Utils.ToolTipController, its BeforeShow event
' arguments, SuperToolTip, ContextItemClickEventArgs and KeyShortcut. The project attaches the
' controller to no control, so nothing asks it for a tip.
Namespace DevExpress.Utils

    ''' <summary>
    ''' This class is empty here, while DevExpress's SuperToolTip holds items such as a title and
    ''' contents.
    ''' </summary>
    Public Class SuperToolTip
    End Class

    Public Class ToolTipControllerShowEventArgs
        Inherits EventArgs

        Public Sub New(ByVal selectedObject As Object, ByVal toolTip As String)
            Me.SelectedObject = selectedObject
            Me.ToolTip = toolTip
        End Sub

        Public Property SelectedObject As Object
        Public Property ToolTip As String
        Public Property Show As Boolean = True
    End Class

    Public Delegate Sub ToolTipControllerBeforeShowEventHandler(ByVal sender As Object, ByVal e As ToolTipControllerShowEventArgs)

    Public Class ToolTipController
        Inherits Component

        ''' <summary>
        ''' This event is never raised in this stub, unlike DevExpress, which raises it before each
        ''' tip it shows.
        ''' </summary>
        Public Event BeforeShow As ToolTipControllerBeforeShowEventHandler

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

    Public Class ContextItemClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As Object, ByVal dataItem As Object)
            Me.Item = item
            Me.DataItem = dataItem
        End Sub

        Public ReadOnly Property Item As Object
        Public ReadOnly Property DataItem As Object
    End Class

    Public Delegate Sub ContextItemClickEventHandler(ByVal sender As Object, ByVal e As ContextItemClickEventArgs)

    ''' <summary>A keyboard shortcut (as a bar item or menu item holds it).</summary>
    Public Class KeyShortcut
        Public Sub New(ByVal key As Keys)
            _key = key
        End Sub

        Private ReadOnly _key As Keys

        Public ReadOnly Property Key As Keys
            Get
                Return _key
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.Utils.Controls

    Public Enum SnapMode
        None = 0
        OwnerControl = 1
        SnapForms = 2
        All = 3
    End Enum

End Namespace

Namespace DevExpress.Utils.Win

    Public Enum PopupToolWindowAnchor
        TopLeft = 0
        TopCenter = 1
        TopRight = 2
        Left = 3
        Center = 4
        Right = 5
        Bottom = 6
        Top = 7
        Manual = 8
    End Enum

    Public Enum PopupToolWindowAnimation
        Fade = 0
        Slide = 1
    End Enum

End Namespace
