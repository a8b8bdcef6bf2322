' Declares the designer half of a DevExpress XtraForm for expense entry, holding its component
' container, the Dispose override that releases it, and the WithEvents fields for every control
' and data component. Editors such as DateDateEdit, AmountSpinEdit, RemarkTextEdit and
' NotesMemoEdit sit inside DataLayoutControl1, arranged by the layout group and item fields.
' Expense rows come through TblExpensesBindingSource, the DatasetExtra typed dataset and
' TblExpensesTableAdapter. Lookup editors draw their rows from the numbered BindingSource and
' SqlDataSource fields, while company rows come from a second typed dataset.
Imports System.Text
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmNew_Expenses
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is False when called from a finalizer, where managed objects such as
        ' the components container must not be touched. The Nothing check covers a form whose
        ' container was never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the XtraForm still releases its
        ' window handle and child controls. Leaving it out would leak them.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these fields. The layout control
    ''' hosts the editors, and each LayoutControlItem places one control inside a
    ''' LayoutControlGroup.
    ''' </summary>
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DateDateEdit As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' This binding source, DatasetExtra and TblExpensesTableAdapter form the typed-dataset path
    ''' for expense rows: the adapter fills and updates the dataset table, and the binding source
    ''' links its current row to the editors.
    ''' </summary>
    Friend WithEvents TblExpensesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatasetExtra As LanroVel.DatasetExtra
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RemarkTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAllPurchases As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNotes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRemark As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategory As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TblExpensesTableAdapter As LanroVel.DatasetExtraTableAdapters.tblExpensesTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Each GridLookUpEdit shows a dropdown grid whose GridView (GridLookUpEdit1View, GridView1,
    ''' GridView2) lists the GridColumn fields declared below as its columns.
    ''' </summary>
    Friend WithEvents AllPurchasesGridLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
    ''' <summary>
    ''' These numbered BindingSource and SqlDataSource fields supply lookup data through DevExpress
    ''' data access, separate from the typed-dataset adapters.
    ''' </summary>
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridLookUpEdit1View As GridView
    Friend WithEvents CategoryGridLookUpEdit As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInvoiceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusinessName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrandTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridLookUpEdit1 As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBusinessName1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource3 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource4 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents NotesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AmountSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' BarManager1 owns the bar items and the four dock controls, which are the form areas where
    ''' bars can dock. PopupMenu1 and BarButtonItem1 to 3 belong to the same manager.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents colCategoryName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubCategory As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The tabbed group splits the layout into tab pages, each a LayoutControlGroup holding its own
    ''' layout items.
    ''' </summary>
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' A second typed dataset whose CompanyTableAdapter fills the table behind
    ''' CompanyBindingSource, kept apart from DatasetExtra.
    ''' </summary>
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colVendorName As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' BehaviorManager1 attaches DevExpress behaviors to controls on the form without subclassing
    ''' them.
    ''' </summary>
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents ImageComboBoxEdit1 As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents colid1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusiness_id As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' LblPayment is shown in the layout through the lblPay item, like the other editors and their
    ''' items.
    ''' </summary>
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPay As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' A private string field. It has no initializer, so it holds Nothing until code assigns it.
    ''' </summary>
    Private act As String
End Class
