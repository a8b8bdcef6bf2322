' Designer-generated half of a DevExpress user control that declares its grid columns, a
' button-edit repository item and a button as WithEvents fields, and frees its component container
' when disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmKotMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on explicit disposal (not from a finalizer), and only
        ' when the designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base control still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColKotNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColQuantity_Pending As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColStart_Date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColEnd_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColProcess As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ColDetailKot As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Shared, so one event serves all instances.
    ''' </summary>
    Private Shared Event EnterKeyPressed As EnterKeyEventHandler

End Class
