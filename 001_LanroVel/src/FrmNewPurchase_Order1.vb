' Declares the design-time members of a DevExpress ribbon form: labels, text and memo editors,
' flyout panels holding tab pages and button panels, ribbon buttons and check items, grid
' repository editors, and typed table adapters with their dataset. Every control field is Friend
' WithEvents, so any method of this partial class can bind to a control's events through a Handles
' clause. Assigning a new instance to such a field moves those handlers to the new object. Dispose
' releases the component container, and the two private fields at the end hold per-instance state
' for the rest of the class.
Imports System.ServiceModel
Imports BPMessage
Imports DevExpress.XtraEditors
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters
Imports DevExpress.XtraBars
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, not during finalization, so the
        ' container's managed components are released only then; the Nothing check stops Dispose
        ' from failing when no container was ever assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths and after the components, so the RibbonForm's own
        ' cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Repository items are editor templates that grid columns point to for in-place editing; one
    ''' item can serve several columns, so changing its settings changes each column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents txtGrandtot As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each flyout panel hosts a TabPane whose navigation pages each pair a WindowsUIButtonPanel
    ''' with text editors and labels; the controls are nested, so moving or removing a page also
    ''' takes its editors with it.
    ''' </summary>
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
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage3 As DevExpress.XtraBars.Navigation.TabNavigationPage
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
    ''' <summary>
    ''' txtDis, txtRate and txtBillAmt sit in one tab page with their labels; nothing in this file
    ''' links their values to txtGrandtot, so any such calculation lives in event handlers.
    ''' </summary>
    Friend WithEvents txtDis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBillAmt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' These two button editors give grid cells an edit box with buttons; their ButtonClick events
    ''' can be handled through these WithEvents fields.
    ''' </summary>
    Friend WithEvents RepBtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepbtnTotalAmt As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The three typed table adapters move rows between the database and the matching tables of the
    ''' typed dataset; they share no state with each other, so each one must be called separately to
    ''' fill or save its table.
    ''' </summary>
    Friend WithEvents Purchase_Invoice_OrderTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_OrderTableAdapter
    Friend WithEvents Purchase_Invoice_Order_ListTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_Order_ListTableAdapter
    Friend WithEvents Purchase_Invoice_Item_ListTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_Item_ListTableAdapter
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents ItemforshippingAddress As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemforbillingAddress As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Typed dataset instance whose tables the adapters fill; editors bound to it show whatever
    ''' rows it currently holds.
    ''' </summary>
    Friend WithEvents DrateNex_OfficeDataSet1 As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents txtBorcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RibbonControl2 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Bar check items keep a Checked state that flips on each click, unlike the plain bar buttons
    ''' above.
    ''' </summary>
    Friend WithEvents BarCheckItem4 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem5 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem6 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Starts at zero for each new form and keeps that value until code assigns it.
    ''' </summary>
    Private OldValue As Double
    ''' <summary>
    ''' Holds the form's Mode value, starting at that type's default until set.
    ''' </summary>
    Private formMode As Mode

End Class
