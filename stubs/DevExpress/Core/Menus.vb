' Stand-in for DevExpress (Core): DevExpress.Utils.Menu (DXPopupMenu, DXMenuItem,
' MenuManagerHelper). A DXPopupMenu is shown as a WinForms ContextMenuStrip.
Namespace DevExpress.Utils.Menu

    Public Class DXMenuItem
        Public Event Click As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal caption As String, ByVal click As EventHandler)
            Me.Caption = caption
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub

        Public Property Caption As String

        Friend Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class DXPopupMenu
        Inherits DXMenuItem

        Private ReadOnly _items As New List(Of DXMenuItem)

        Public ReadOnly Property Items As List(Of DXMenuItem)
            Get
                Return _items
            End Get
        End Property

        ''' <summary>Builds the WinForms menu for these items (sub-menus nest).</summary>
        Friend Function CreateStrip() As ContextMenuStrip
            Dim strip As New ContextMenuStrip()
            Fill(strip.Items, _items)
            Return strip
        End Function

        Private Shared Sub Fill(ByVal target As ToolStripItemCollection, ByVal items As List(Of DXMenuItem))
            For Each it As DXMenuItem In items
                Dim mi As New ToolStripMenuItem(it.Caption)
                Dim captured As DXMenuItem = it
                Dim subMenu As DXPopupMenu = TryCast(it, DXPopupMenu)
                If subMenu IsNot Nothing Then
                    Fill(mi.DropDownItems, subMenu.Items)
                Else
                    AddHandler mi.Click, Sub(s, e) captured.PerformClick()
                End If
                target.Add(mi)
            Next
        End Sub
    End Class

    Public NotInheritable Class MenuManagerHelper
        Private Sub New()
        End Sub

        ''' <summary>Shows the menu over the control at the point (in the control's coordinates).</summary>
        Public Shared Sub ShowMenu(ByVal menu As DXPopupMenu, ByVal lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel, ByVal manager As IDXMenuManager, ByVal control As Control, ByVal pos As Point)
            ' The lookAndFeel and manager arguments are ignored here, and the menu is a plain
            ' WinForms ContextMenuStrip that is disposed once it closes; DevExpress draws the menu
            ' with the given look and feel.
            If menu Is Nothing OrElse control Is Nothing Then Return
            Dim strip As ContextMenuStrip = menu.CreateStrip()
            AddHandler strip.Closed, Sub(s, e) control.BeginInvoke(New MethodInvoker(AddressOf strip.Dispose))
            strip.Show(control, pos)
        End Sub
    End Class

End Namespace
