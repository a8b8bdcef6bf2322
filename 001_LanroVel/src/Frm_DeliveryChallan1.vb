' Declares the designer-side half of a DevExpress ribbon form: its disposal logic and the fields
' for its editors, grid columns, tab pages, flyout panels, ribbon items, table adapters and
' binding sources. The controls themselves are created and wired elsewhere in the partial class.
' Because the fields are declared WithEvents, handlers in the other half of the class are attached
' through Handles clauses. The form also keeps two private values, formMode and OldValue, which
' its other code can read and change.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports System.Text
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only on an explicit Dispose call (disposing True) and only
        ' when the container was created, so finalizer-driven disposal never touches managed
        ' objects.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, even when the container is Nothing, so the
        ' window and ribbon resources are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every WithEvents field detaches handlers from its old object and attaches them to the new
    ''' one whenever it is reassigned, so assigning Nothing silently stops its Handles-based events.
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
    ''' <summary>
    ''' Repository items hold shared editor settings; a grid column that uses one renders and edits
    ''' its cells through that single instance, so changing it affects every column bound to it.
    ''' </summary>
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' A FlyoutPanel shows its content through a FlyoutPanelControl, so controls meant to appear in
    ''' the flyout are added to FlyoutPanelControl1 rather than to the panel directly.
    ''' </summary>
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
    ''' <summary>
    ''' Bar check items toggle a Checked state each time they are clicked, and code can read that
    ''' state instead of tracking it separately.
    ''' </summary>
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
    ''' <summary>
    ''' Typed table adapters fill tables of the generated dataset and write changes back; the
    ''' binding sources below expose such tables to bound controls and keep a current-row position.
    ''' </summary>
    Friend WithEvents Delivery_Challan_ListTableAdapter As DrateNex_OfficeDataSetTableAdapters.Delivery_Challan_ListTableAdapter
    Friend WithEvents Delivery_ChallanTableAdapter As DrateNex_OfficeDataSetTableAdapters.Delivery_ChallanTableAdapter
    Friend WithEvents Delivery_ChallanBindingSource As BindingSource
    Friend WithEvents Delivery_Challan_ListBindingSource As BindingSource
    Friend WithEvents Sale_Invoice_Item_ListTableAdapter As DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_Item_ListTableAdapter
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' The barcode editor is placed through this layout item, so its caption and position come from
    ''' the layout control rather than from the editor itself.
    ''' </summary>
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Until some code assigns it, formMode holds its type's default value.
    ''' </summary>
    Private formMode As Mode
    ''' <summary>
    ''' Declared with Dim at class level, so it is Private and starts at 0 until assigned.
    ''' </summary>
    Dim OldValue As Double
End Class
