' Designer-generated half of a DevExpress XtraForm that declares the form's editors, layout items,
' validation provider and the BindingSource and typed table adapter pairs feeding them. The
' editors include text, lookup, check, radio group and picture editors, placed through layout
' groups and items. Dispose releases the designer's component container and then hands off to the
' base form, which releases the controls. The one non-designer member is a private mode field.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Add_New_Item
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when called through Dispose(), not from the finalizer, so managed
        ' components are released only then; components stays Nothing if the designer created no
        ' container-owned components, and the check skips that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, including finalization, so the base form always releases its own
        ' controls and window handle after the container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles clauses bind to these controls; Friend makes
    ''' them reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents ItemForGroup As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Each BindingSource here sits beside a typed table adapter from the same
    ''' DrateNex_OfficeDataSet namespace, so an editor bound to a source shows the rows its adapter
    ''' loads.
    ''' </summary>
    Friend WithEvents ItemGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Item_GroupTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Item_GroupTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TblInventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblInventoryTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.tblInventoryTableAdapter
    ''' <summary>
    ''' Holds validation rules per editor; they are checked when its Validate method is called, and
    ''' failing editors show an error icon.
    ''' </summary>
    Friend WithEvents DxValidationProvider2 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    ''' <summary>
    ''' Hosts DevExpress behaviors that are attached to controls at design time.
    ''' </summary>
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents LookUpEdit4 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LookUpEdit3 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ProductTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Product_TypeTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Product_TypeTableAdapter
    Friend WithEvents BrandBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BrandTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.BrandTableAdapter
    Friend WithEvents TagBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TagTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.TagTableAdapter
    Friend WithEvents VariantTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Variant_TypeTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Variant_TypeTableAdapter
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEdit6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LookUpEdit5 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TblOfferBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOfferTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.tblOfferTableAdapter
    ''' <summary>
    ''' Despite its name this is a LookUpEdit, not a TextEdit, declared next to the measurement
    ''' source and adapter.
    ''' </summary>
    Friend WithEvents MeasureTextEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents MeasurementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MeasurementTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.MeasurementTableAdapter
    ''' <summary>
    ''' Unlike the other adapters, this one has no matching BindingSource among these fields.
    ''' </summary>
    Friend WithEvents StateTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.StateTableAdapter

    ''' <summary>
    ''' Dim at class level declares a private field; it has no initializer, so it starts at the
    ''' default value of Mode.
    ''' </summary>
    Dim formMode As Mode

End Class
