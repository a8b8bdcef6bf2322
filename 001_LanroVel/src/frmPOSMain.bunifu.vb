' Declares, on a partial DevExpress user control, a delegate type for methods that take a sender
' and key event arguments.
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports System.Drawing.Imaging
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports Workstation.ServiceModel.Ua

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Its signature matches the standard KeyEventHandler, so methods written for KeyDown or KeyUp
    ''' can be bound to it.
    ''' </summary>
    Public Delegate Sub EnterKeyEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

End Class
