' Designer half of a DevExpress form: it declares the form's controls as fields and releases the
' designer's component container when the form is disposed.
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports System.Security.Principal
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSaleRecord_Print
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit dispose; when disposing is False,
        ' this step is skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs in every case.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls.
    ''' </summary>
    Friend WithEvents btn_Cheque As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDiscount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkPayOption As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmbLayout As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' A class-level Dim is private to the form and starts at 0 until assigned.
    ''' </summary>
    Dim G_printFormate As Integer

End Class
