' Adds to this partial user control a nested delegate type for handlers that take a sender and key
' event arguments.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Drawing.Printing

Imports DevExpress.XtraEditors
Imports DevExpress.Printing.Core
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Card.ViewInfo
Imports DevExpress.XtraGrid.Views.Card

Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Any Sub with this sender and KeyEventArgs signature can be assigned to this type.
    ''' </summary>
    Public Delegate Sub EnterKeyEventHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
End Class
