' Declares, as one part of a partial class, the controls, data components and event of a
' DevExpress user control; other parts of the class create, lay out and use them. Each field is
' WithEvents, so a method elsewhere in the class can handle its events with a Handles clause, and
' assigning a new object to the field moves those handlers to it. Grid columns, lookups, combo
' boxes and check boxes sit beside typed table adapters, binding sources and SQL data sources. No
' loading or binding happens here, so each field holds Nothing until it is assigned.
Imports System.Data.SqlClient
Imports LanroVel.clsMain
Imports BunifuAnimatorNS
Imports Bunifu
Imports WebSocket4Net
Imports System.Net.Mail
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.Office.Layout
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json
Imports System.Text
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports System.Web.UI
Imports System.Drawing.Image
Imports DevExpress.DataAccess.Sql
Imports System.Threading
Imports System.Math

Imports DevExpress.XtraCharts
Imports System.Drawing.Printing

Imports DevExpress.XtraEditors.Mask.MaskSettings
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Panel3 and Panel6 are Public, so code outside this assembly can reach them, while the Friend
    ''' fields below are visible only inside the assembly.
    ''' </summary>
    Public WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Order_TypeBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed table adapter from the project's generated DataSet; it sits beside the binding source
    ''' declared just above it.
    ''' </summary>
    Friend WithEvents Order_TypeTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Order_TypeTableAdapter
    Friend WithEvents ColOrderType_Id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCaptain_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColWaiter_Id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository button edit is a shared in-place editor for grid cells, so a handler on it runs
    ''' for every cell that uses it, and the handler must work out which row was clicked.
    ''' </summary>
    Friend WithEvents RptbtnDelete As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColRemarkbtn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepbtnRemark As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' Lookup editors pick one row from a list, and their values come from whatever data source
    ''' they are given.
    ''' </summary>
    Friend WithEvents CmbCaptain As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbWaiter As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Captain_MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Waiter_MasterBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Table adapters for the captain and waiter tables, declared beside the matching binding
    ''' sources above.
    ''' </summary>
    Friend WithEvents Captain_MasterTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Captain_MasterTableAdapter
    Friend WithEvents Waiter_MasterTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Waiter_MasterTableAdapter
    Friend WithEvents SimpleButton22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton23 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton24 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Six independent check edits; each keeps its own checked state.
    ''' </summary>
    Friend WithEvents ChkKotPrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkDuplicatePrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkNoPrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkPayOption As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkDirectPrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkQuickCust As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CmbOrderType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton25 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' SqlDataSource components hold query definitions and return no rows until they are filled.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents SqlDataSource3 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents ColTable_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColBusiness_BusinessName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCounter_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColPOSfinalpayment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkISPaid As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CmbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton26 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource4 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents SimpleButton27 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PnlTableType As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton30 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton31 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblOldType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblQty As System.Windows.Forms.Label
    Friend WithEvents LabelControl54 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl55 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl56 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Shared, so the event belongs to the class rather than to an instance: a handler added
    ''' through frmPOSMain.EnterKeyPressed hears raises from every instance, and it stays attached,
    ''' keeping its target object alive, until it is removed.
    ''' </summary>
    Public Shared Event EnterKeyPressed As EnterKeyEventHandler

    ''' <summary>
    ''' Dim at class level makes this field Private to the class; each instance has its own copy,
    ''' which starts at 0 until code sets it.
    ''' </summary>
    Dim Gbl_Amount As Double

End Class
