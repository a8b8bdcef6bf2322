' Declares the controls and data components of a DevExpress ribbon form, together with its
' disposal routine and two private state fields. The WithEvents fields let methods elsewhere in
' the class subscribe to these controls' events through Handles clauses. Dispose releases the
' designer's component container before the base form tears itself down. The table adapters and
' binding sources are the form's data path, and formMode and OldValue hold state across event
' handlers.
Imports System.Text
Imports LanroVel.CLS

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal; when disposing is False, as on the
        ' finalizer path, managed objects are left alone. The Nothing check covers a form whose
        ' designer never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs last and on both paths, so the form's own handle and child controls
        ' are released even when no container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different instance to one detaches any
    ''' Handles-based handlers from the old object and attaches them to the new one.
    ''' </summary>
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
    ''' Repository items are editor templates shared by the grid columns that reference them rather
    ''' than controls on the form, so a change to one affects every column using it.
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
    ''' <summary>
    ''' Bar check items hold a checked state that handlers can read; each toggles on its own unless
    ''' it is placed in a group.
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
    ''' <summary>
    ''' Any column whose editor is RebtnDiscount gets its button behaviour, including any
    ''' ButtonClick handler attached through this WithEvents field.
    ''' </summary>
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' These two table adapters and the two binding sources below carry the challan data for this
    ''' form. Each binding source must point at the matching table in DrateNex_OfficeDataSet.
    ''' </summary>
    Friend WithEvents Delivery_Challan_ListTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Delivery_Challan_ListTableAdapter
    Friend WithEvents Delivery_ChallanTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Delivery_ChallanTableAdapter
    Friend WithEvents Delivery_ChallanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Delivery_Challan_ListBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' TxtBarcode sits inside a layout control through ItemForBarcode. Hiding or resizing the
    ''' layout item changes the editor's slot, so the two should be changed together.
    ''' </summary>
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' A class-level Dim is Private, so formMode is visible only inside this class, including its
    ''' partial parts, and holds the default of Mode until code assigns it.
    ''' </summary>
    Dim formMode As Mode
    ''' <summary>
    ''' OldValue is private and starts at 0 until assigned, so any code reading it before assignment
    ''' sees 0.
    ''' </summary>
    Dim OldValue As Double
End Class
