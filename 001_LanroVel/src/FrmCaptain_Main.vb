' Declares the designer-generated fields of a DevExpress user control. The fields cover a grid
' whose tile view lays records out as tiles with many tile columns, a SQL data source component,
' buttons, labels, two combo boxes, two radio groups and panels. Every control field is Friend and
' WithEvents, so code anywhere in the assembly can reach it, and methods of this class can attach
' to its events with Handles clauses. The class also owns a private shared event that all
' instances of the control hold in common.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Text
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout.Customization.Controls
Imports System.Runtime.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' The usual designer holder for non-visual components created together with the control, kept
    ''' so they can be released along with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Tile columns 46 to 72, twenty-seven fields in all, differ only by number, so the designer
    ''' settings or uses elsewhere are the only way to tell which field a column of the view is.
    ''' </summary>
    Friend WithEvents TileViewColumn46 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn47 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn48 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn49 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn50 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn51 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn52 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn53 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn54 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn55 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn56 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn57 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn58 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn59 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn60 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn61 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn62 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn63 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn64 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn65 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn66 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn67 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn68 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn69 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn70 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn71 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn72 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCaptain As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTableName As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A DevExpress data-access component that runs SQL queries and exposes their results as a
    ''' bindable data source.
    ''' </summary>
    Friend WithEvents SqlDataSource4 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The grid control hosts the tile view below, and the tile columns above are the fields that
    ''' view can display on each tile.
    ''' </summary>
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView3 As DevExpress.XtraGrid.Views.Tile.TileView
    ''' <summary>
    ''' Another tile column, named by its field rather than numbered like the others.
    ''' </summary>
    Friend WithEvents colKot_No1 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents lbltype As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' ComboBoxEdit keeps its choices in its Properties.Items collection, so the selected text can
    ''' be read from EditValue or Text.
    ''' </summary>
    Friend WithEvents CmbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ColParkId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A RadioGroup reports the chosen entry through EditValue and SelectedIndex, where
    ''' SelectedIndex is -1 when nothing is selected.
    ''' </summary>
    Friend WithEvents RadioGroup2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadiIsPaid As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbLayout As DevExpress.XtraEditors.ComboBoxEdit

    ''' <summary>
    ''' Because the event is Shared, one invocation list serves every instance, and a handler added
    ''' through one instance stays attached after that instance is gone unless RemoveHandler is
    ''' called. Because it is Private, only this class can add handlers or raise it, and the handler
    ''' signature comes from EnterKeyEventHandler.
    ''' </summary>
    Private Shared Event EnterKeyPressed As EnterKeyEventHandler

End Class
