' Holds the designer-managed half of a DevExpress ribbon form: its disposal logic, its component
' container and the fields for its editors, labels, grid columns, flyout and tab panels, ribbon
' items and typed-dataset data objects. Because every control field is declared WithEvents,
' Handles clauses anywhere in the partial class can attach event handlers to them. The form also
' keeps two private state fields, a mode value and a Double, which live as long as the form
' instance does.
Imports System.Runtime.InteropServices
Imports DevExpress.Utils
Imports System.Text
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dispose is reached with disposing True from an explicit Dispose call and with False from
        ' finalization, and managed objects may only be touched in the True case; components stays
        ' Nothing when the form has no non-visual components, so the check also avoids a null
        ' reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last so the container's items are released before the form's own
        ' handle and child controls are torn down.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As WithEvents fields, assigning a new object to any of these unhooks handlers from the old
    ''' object and hooks them to the new one, so replacing a control at run time keeps its
    ''' Handles-based events working.
    ''' </summary>
    Friend WithEvents WindowsUIButtonPanel3 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabNavigationPage4 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents WindowsUIButtonPanel4 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabNavigationPage5 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents WindowsUIButtonPanel2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents txtDis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBillAmt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are editor templates that grid columns or bar items use to build in-place
    ''' editors for their cells, rather than controls placed on the form by themselves.
    ''' </summary>
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents FlyoutPanelControl1 As DevExpress.Utils.FlyoutPanelControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colLastQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem3 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents FlyoutPanel3 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents TabPane2 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents WindowsUIButtonPanel5 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents WindowsUIButtonPanel6 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TextEdit14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabNavigationPage6 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents WindowsUIButtonPanel7 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TextEdit15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each BindingSource sits between a typed dataset table and the controls bound to it, while
    ''' the matching TableAdapter moves rows between that table and the database through SqlClient.
    ''' </summary>
    Friend WithEvents Sale_Invoice_ReturnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_Invoice_ReturnTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    Friend WithEvents Sale_Invoice_ReturnTableAdapter1 As LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    ''' <summary>
    ''' TextEdit1 and TextEdit2 are LookUpEdit controls despite their names, so each shows a
    ''' dropdown of rows from a data source and holds the chosen row's value field as its EditValue.
    ''' </summary>
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Sale_InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_InvoiceTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_InvoiceTableAdapter
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' A LayoutControlItem wraps one control inside a layout control and supplies its caption and
    ''' size within that layout.
    ''' </summary>
    Friend WithEvents ItemforbusinessName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DrateNex_OfficeDataSet1 As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem


    ''' <summary>
    ''' Never assigned here, so it holds the default value of Mode until some method sets it.
    ''' </summary>
    Private formMode As Mode


    ''' <summary>
    ''' As a field rather than a local, its value persists between method calls on the same form
    ''' instance, starting at 0.0.
    ''' </summary>
    Private OldValue As Double

End Class
