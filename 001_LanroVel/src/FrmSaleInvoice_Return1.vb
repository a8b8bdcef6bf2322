' Declares the ribbon form used for sale invoice returns: its editors, labels, grid columns,
' repository editors, flyout and tab pages, binding sources, typed table adapters, and two private
' state fields, plus the disposal of its component container. Every control and data field is
' declared WithEvents, so event handlers attached with Handles clauses follow whatever instance is
' assigned to the field. The Dispose override frees the component container before handing control
' to the base ribbon form.
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is only released on an explicit Dispose, when disposing is True, and only
        ' if it was created; the Nothing check avoids a NullReferenceException on a form whose
        ' container was never built.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether disposing is True or False, after the container is released,
        ' so RibbonForm still frees its own window and resources in either case.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object detaches the Handles-bound
    ''' handlers from the old instance and attaches them to the new one; setting a field to Nothing
    ''' silently stops its events.
    ''' </summary>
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
    ''' Repository items carry editor settings that the grid applies to in-place cell editors, so a
    ''' change to one affects every column that uses it.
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
    ''' <summary>
    ''' This spin editor is a repository item like the button and check editors, so it edits cells
    ''' in place rather than standing on the form by itself.
    ''' </summary>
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
    Friend WithEvents Sale_Invoice_ReturnBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Two fields have the same adapter type; each is its own reference, so a fill and a later
    ''' update must go through the field that was actually used.
    ''' </summary>
    Friend WithEvents Sale_Invoice_ReturnTableAdapter As DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    Friend WithEvents Sale_Invoice_ReturnTableAdapter1 As DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    Friend WithEvents Sale_Invoice_ReturnListTableAdapter As DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnListTableAdapter
    Friend WithEvents Sale_InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_InvoiceTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Sale_InvoiceTableAdapter
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Dim at class level makes this field Private; until it is assigned it holds the default value
    ''' of Mode.
    ''' </summary>
    Dim formMode As Mode

    ''' <summary>
    ''' Private Double that starts at 0, so code that reads it before the first assignment gets zero
    ''' rather than an error.
    ''' </summary>
    Dim OldValue As Double

End Class
