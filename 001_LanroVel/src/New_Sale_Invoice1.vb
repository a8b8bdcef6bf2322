' Declares the controls and data components of a DevExpress ribbon form: flyout panels with tab
' panes, text edits and labels, grid columns with in-place repository editors, table adapters, a
' binding source and a second typed dataset. It also holds two private state fields, formMode and
' OldValue, which any partial part of this class can share. Dispose releases the designer's
' component container before handing cleanup to the base ribbon form.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports System.ServiceModel
Imports System.Drawing.Printing
Imports System.Text
Imports LanroVel.BrasatixPOS_DAL
Imports LanroVel.ClsMain
Imports DevExpress.Spreadsheet
Imports System.ServiceModel.Syndication
Imports System.Runtime.InteropServices

Imports WebSocket4Net


Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field can be reached from anywhere in the assembly. Because the field
    ''' is WithEvents, a Handles clause in this class stays tied to the field rather than to one
    ''' object: assigning a new control to the field detaches the handlers from the old instance and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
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
    Friend WithEvents txtDis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBillAmt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that grid columns use for in-place editing. One item
    ''' can serve several columns, so changing its properties changes the editor in every column
    ''' that uses it.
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
    ''' <summary>
    ''' FlyoutPanel3 and TabPane2 repeat the member types declared for FlyoutPanel1 and TabPane1: a
    ''' tab pane, navigation pages, WindowsUIButtonPanels, text edits and labels.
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
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' A typed TableAdapter holds no rows itself. It moves rows between the database and whatever
    ''' DataTable is passed to its Fill or Update call, so the dataset instance it fills is chosen
    ''' by the caller.
    ''' </summary>
    Friend WithEvents QuotationTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.QuotationTableAdapter
    Friend WithEvents Quotation_ListTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Quotation_ListTableAdapter
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ReferenceTextEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForReference1 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' This is a second, separate dataset instance from DrateNex_OfficeDataSet. Rows filled into one
    ''' are not seen by binding sources bound to the other.
    ''' </summary>
    Friend WithEvents DrateNex_OfficeDataSet1 As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents SalesMan_MasterTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter
    ''' <summary>
    ''' A BindingSource exposes only the rows of the DataSource and DataMember it currently points
    ''' to.
    ''' </summary>
    Friend WithEvents SalesMan_MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ColSalesman_ID As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A lookup repository item keeps the key value in the cell and shows the matching display text
    ''' from its own data source.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

    ''' <summary>
    ''' A class-level Dim is Private, so only this class, across all its partial files, can read or
    ''' change the mode.
    ''' </summary>
    Dim formMode As Mode

    ''' <summary>
    ''' As a Double field, this starts at 0 until code assigns it, so a read before any assignment
    ''' yields 0 rather than an error.
    ''' </summary>
    Dim OldValue As Double

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is Nothing when the designer created no container-managed
        ' components. It is disposed only when disposing is True, meaning the call came from
        ' Dispose(). During finalization, other managed objects may already be gone and must not
        ' be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not disposing is True, so the base ribbon form always gets to
        ' release its window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
