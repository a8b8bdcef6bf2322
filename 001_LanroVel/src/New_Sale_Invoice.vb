Imports DevExpress.XtraTab
Imports System.Text
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Math
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only dispose the component list when called from Dispose(); when disposing is False the
        ' call comes from the finalizer, and other managed objects must not be touched then.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes every component the designer registered in it, so
            ' those components are released together with the form rather than left for the
            ' finalizer.
            components.Dispose()
        End If
        ' The base form is always disposed, even when there is no component list, and only after
        ' the components have been released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any method in this class with a Handles clause
    ''' naming one of them is attached when the field is assigned and detached when it is reassigned
    ''' or set to Nothing, so replacing a control at run time moves its handlers to the new object.
    ''' </summary>
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A ribbon page group only arranges bar items visually; moving an item between groups changes
    ''' its place on the ribbon, not its behaviour.
    ''' </summary>
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' The validation provider checks only editors that have a rule registered with it, and its
    ''' Validate call reports failure if any of those editors breaks its rule.
    ''' </summary>
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    ''' <summary>
    ''' A flyout panel stays hidden until it is shown as a popup, so controls placed inside it are
    ''' created with the form even while not visible.
    ''' </summary>
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage3 As DevExpress.XtraBars.Navigation.TabNavigationPage
    ''' <summary>
    ''' A button panel raises one ButtonClick event for all its buttons, so a handler must tell the
    ''' pressed button apart from the event arguments.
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
    ''' <summary>
    ''' These TextEdits hold free text, so any arithmetic on discount, rate or bill amount needs a
    ''' conversion, and converting an empty or non-numeric entry throws unless the value is checked
    ''' first.
    ''' </summary>
    Friend WithEvents txtDis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBillAmt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that grid cells share, so its events fire for
    ''' whichever cell is being edited and a handler has to read the focused row to know which one.
    ''' </summary>
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents FlyoutPanelControl1 As DevExpress.Utils.FlyoutPanelControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A SpinEdit returns its Value as Decimal, so mixing it with Double fields such as OldValue
    ''' needs an explicit conversion.
    ''' </summary>
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colLastQuantity As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A BarCheckItem flips its Checked state on every click and raises CheckedChanged after the
    ''' state changes.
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
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A layout item positions one control inside a layout control, and hiding the item rather than
    ''' the control also frees the space it takes.
    ''' </summary>
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForReference1 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' This typed DataSet instance belongs to the form, and its tables stay empty until an adapter
    ''' fills them.
    ''' </summary>
    Friend WithEvents DrateNex_OfficeDataSet1 As DrateNex_OfficeDataSet
    ''' <summary>
    ''' This is a LookUpEdit, so EditValue is the key from its lookup source and not the text the
    ''' user sees.
    ''' </summary>
    Friend WithEvents ReferenceTextEdit1 As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' Controls bound through this BindingSource follow its current data source and filter, so
    ''' changing either updates every bound control at once.
    ''' </summary>
    Friend WithEvents SalesMan_MasterBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The adapter's Fill method loads salesman rows into the table it is given; until it runs,
    ''' lookups bound to that table have no entries to offer.
    ''' </summary>
    Friend WithEvents SalesMan_MasterTableAdapter As DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter
    Friend WithEvents ColSalesman_ID As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A grid lookup stores the key in the row and shows display text taken from its own data
    ''' source, so a row whose key is missing from that source shows no matching text.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

    ''' <summary>
    ''' Holds the default value of Mode until it is assigned.
    ''' </summary>
    Dim formMode As Mode

    ''' <summary>
    ''' Stored as Double, so a decimal amount such as 0.1 is held only approximately.
    ''' </summary>
    Dim OldValue As Double

End Class
