Imports DevExpress.XtraEditors
Imports System.Text
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Math


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field is a property under the covers, so assigning a new column object moves
    ''' any Handles-clause handlers from the old instance to the new one, and assigning Nothing
    ''' detaches them; Friend makes these reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents TileViewColumn97 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn98 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn99 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn100 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn101 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn102 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn103 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn104 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn105 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn106 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn107 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn108 As DevExpress.XtraGrid.Columns.TileViewColumn
    ''' <summary>
    ''' A DropDownButton shows its attached DropDownControl when the arrow part is clicked, and
    ''' raises Click for the main part, so two separate actions can hang off one button.
    ''' </summary>
    Friend WithEvents DropDownButton3 As DevExpress.XtraEditors.DropDownButton
    ''' <summary>
    ''' BarButtonItem objects belong to a bar manager and do not appear on their own; they surface
    ''' only through links added to a bar or popup menu, and their ItemClick event fires for every
    ''' link that shows them.
    ''' </summary>
    Friend WithEvents btnCurrentSms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClosingSms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCurrentEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClosingEmail As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A PopupMenu holds links to bar items rather than the items themselves, so one item can
    ''' appear in several menus and a click on any of those links raises the same ItemClick.
    ''' </summary>
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents SimpleButton20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShortCut As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A CheckEdit exposes its state through Checked and EditValue; with the default settings it
    ''' toggles between checked and unchecked, and changing the value from code also raises
    ''' CheckedChanged.
    ''' </summary>
    Friend WithEvents ChkNoPrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton21 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A FlowLayoutPanel places children in the order of its Controls collection and wraps to a new
    ''' row by default, so adding or removing a child shifts the position of every later one.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it, keeping one shared
    ''' current position, so moving that position changes what every bound control shows.
    ''' </summary>
    Friend WithEvents Master_CategoryBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed TableAdapter moves rows between the database and a DataTable; a table it serves
    ''' stays empty until its Fill or GetData method runs against an open connection.
    ''' </summary>
    Friend WithEvents Master_CategoryTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Master_CategoryTableAdapter
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' The choices of a ComboBoxEdit live in Properties.Items, and the picked entry is read back
    ''' through EditValue or SelectedItem, which are Nothing while nothing has been chosen.
    ''' </summary>
    Friend WithEvents CmdPayment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DropDownButton4 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnTodaySales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCashCounter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu3 As DevExpress.XtraBars.PopupMenu

    ''' <summary>
    ''' Shared, so the whole class has one invocation list rather than one per instance. If two of
    ''' these controls exist, a RaiseEvent from either one reaches handlers added by both. A handler
    ''' added with AddHandler stays attached until RemoveHandler is called, and while attached it
    ''' keeps its target object reachable. Being Private, only code inside this class can add
    ''' handlers or raise the event.
    ''' </summary>
    Private Shared Event EnterKeyPressed As EnterKeyEventHandler

End Class
