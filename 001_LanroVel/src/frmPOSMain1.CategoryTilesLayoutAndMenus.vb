' Event handlers for a point-of-sale user control, covering category and item tiles, layout and
' sort menus, cart quantity buttons and menu commands. Pressing a category tile looks up that
' group's id and filters the item tile view chosen by the CmbLayout text.
' CmbLayout_SelectedIndexChanged uses the same layout-name mapping to decide which grid control is
' visible, so the two handlers must stay in step. The plus and minus buttons edit the focused row
' of GridView5 in place, and the menu buttons open child screens or side panels. Every handler
' catches its own exceptions and appends a labelled entry to Setting\log.txt under the startup
' path.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraLayout
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Gallery
Imports System.Net.Sockets
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions
Imports System
Imports System.Web
Imports WebSocket4Net
Imports Newtonsoft.Json
Partial Public Class frmPOSMain1
    Inherits XtraUserControl

    ''' <summary>
    ''' Handles a press on a category tile. An empty group name from GetRowValue does nothing.
    ''' </summary>
    Private Sub TileView2_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView2.ItemPress
        Try
            If GetRowValue(TileView2, Me.colGroupName) <> "" Then
                Try
                    Dim dbdatacontext As New DataClasses1DataContext
                    Dim groupName As String
                    groupName = GetRowValue(TileView2, Me.colGroupName)

                    ' If several groups in the current company share the name, Order By id
                    ' Descending with FirstOrDefault picks the newest one. For example, ids 4 and
                    ' 9 both named "Drinks" give a filter on 9. No match returns Nothing, and the
                    ' item filter is then left as it was.
                    Dim itemGroup = (From i In dbdatacontext.Tbl_ItemGroups
                                Where i.GroupName = groupName And (i.CompanyCode = GlobalModule._CompanyCode)
                                Order By i.id Descending
                                Select i).FirstOrDefault()

                    If itemGroup IsNot Nothing Then
                        ' The layout text picks which item tile view gets the filter. Any text
                        ' other than LayOut2, LayOut3 or LayOut4, including empty, falls through
                        ' to TileView1. This matches the Else branch of
                        ' CmbLayout_SelectedIndexChanged.
                        If CmbLayout.Text = "LayOut2" Then
                            ' ColumnFilterInfo built from a single value makes an equality filter,
                            ' so only items whose Group column equals the found id stay visible.
                            TileView3.Columns("Group").FilterInfo = New ColumnFilterInfo(itemGroup.id)
                        ElseIf CmbLayout.Text = "LayOut3" Then
                            TileView4.Columns("Group").FilterInfo = New ColumnFilterInfo(itemGroup.id)
                        ElseIf CmbLayout.Text = "LayOut4" Then
                            TileView5.Columns("Group").FilterInfo = New ColumnFilterInfo(itemGroup.id)
                        Else
                            TileView1.Columns("Group").FilterInfo = New ColumnFilterInfo(itemGroup.id)
                        End If
                    End If
                Catch ex As Exception
                    ' The inner catch labels query and filter failures "POS Filter", apart from
                    ' failures reading the tile value, which the outer catch logs as "POS
                    ' Category".
                    IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Filter" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Category" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Sorting is applied to all four item tile views, whichever one is visible, so switching
    ''' layout later keeps the chosen order. Any text other than exactly "Ascending" or "Descending"
    ''' clears the sort.
    ''' </summary>
    Private Sub ComboBoxEdit3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbOrder.SelectedIndexChanged
        Try
            If CmbOrder.Text = "Ascending" Then
                TileView1.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                TileView3.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                TileView4.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                TileView5.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            ElseIf CmbOrder.Text = "Descending" Then
                TileView1.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                TileView3.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                TileView4.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                TileView5.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Else
                TileView1.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
                TileView3.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
                TileView4.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
                TileView5.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Order By Tileview" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Exactly one of the four grid controls is left visible. Unrecognised layout text shows
    ''' GridControl1. Failures are logged under the same label as the sort handler.
    ''' </summary>
    Private Sub CmbLayout_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbLayout.SelectedIndexChanged
        Try
            If CmbLayout.Text = "LayOut2" Then
                GridControl6.Visible = True
                GridControl1.Visible = False
                GridControl7.Visible = False
                GridControl8.Visible = False
            ElseIf CmbLayout.Text = "LayOut3" Then
                GridControl7.Visible = True
                GridControl6.Visible = False
                GridControl1.Visible = False
                GridControl8.Visible = False
            ElseIf CmbLayout.Text = "LayOut4" Then
                GridControl8.Visible = True
                GridControl7.Visible = False
                GridControl6.Visible = False
                GridControl1.Visible = False
            Else
                GridControl1.Visible = True
                GridControl6.Visible = False
                GridControl7.Visible = False
                GridControl8.Visible = False
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Order By Tileview" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the parked-invoice panel. The Park table is refilled for the current company code each
    ''' time, so the list reflects the database at the moment of the click.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            Panel1.Visible = True
            Me.ParkTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Park, _CompanyCode)
            Panel1.BringToFront()
            ' These three panels are disabled while the park panel is up. This handler does not
            ' re-enable them.
            Me.PanelControl3.Enabled = False
            Me.PanelControl1.Enabled = False
            Me.PanelControl12.Enabled = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes Invoice" & Environment.NewLine & ex.Message.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            ' Opens the staff report as a child screen through Child.
            Child(New StaffMasterRpt_Pos, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Report" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the staff-management panel. Opening it clears its fields through Clear_StaffManage
    ''' and puts focus on ComboBoxEdit1. Closing it leaves the entered values in place.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            If PnlStaffManage.Visible = True Then
                PnlStaffManage.Visible = False
            Else
                PnlStaffManage.BringToFront()
                PnlStaffManage.Visible = True
                Clear_StaffManage()
                ComboBoxEdit1.Focus()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            ' Opens a receipt screen in NewRow mode.
            Child(New PosReceipt(Mode.NewRow), False)

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        Try
            ' Hides the staff panel without clearing it. Failures share the "POS Receipt" log
            ' label with the receipt button.
            PnlStaffManage.Visible = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Adds one to the focused cart row's quantity. The cell value is converted to Integer, so a
    ''' null cell raises an error that is logged.
    ''' </summary>
    Private Sub btnPlus_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPlus.ButtonClick
        Try
            Dim Qty As Integer = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, Me.colQuantity) + 1
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, Me.colQuantity, Qty)
            ' Rebuilds the weight text as the quantity followed by the measure, unless the measure
            ' is "0". For example, quantity 2 with measure "kg" becomes 3 and "3 kg". With measure
            ' "0" it becomes just "3".
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, Me.colposweight, Qty.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))
            ' Moves focus to the third visible column and opens its editor, then returns to the
            ' first visible column and opens that editor. Focus ends on the first column. At least
            ' three visible columns are needed, or the index fails and the error is logged.
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            ' Commits the changed cells of the focused row to the grid's data source.
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Plus" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Subtracts one from the focused row's quantity. It goes no lower than 1: at quantity 1 the
    ''' result is 0, and the handler leaves without changing anything.
    ''' </summary>
    Private Sub btnMinus_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnMinus.ButtonClick
        Try
            Dim Qty As Integer = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, Me.colQuantity) - 1
            If Qty < 1 Then Exit Sub
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, Me.colQuantity, Qty)
            ' Uses the same quantity-plus-measure text as btnPlus, for example 3 and "kg" give 2
            ' and "2 kg".
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, Me.colposweight, Qty.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))


            ' Uses the same focus and editor sequence as btnPlus, so both buttons leave the grid
            ' in the same state.
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Minus" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCurrentSms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCurrentSms.ItemClick
        Try
            ' Passes today's date as a yyyy-MM-dd string, SMS mode and no attachment stream.
            Child(New FrmPosCurrentSms(Now.Date.ToString("yyyy-MM-dd"), NotifyMode.SMS, Nothing), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Current SMS" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnClosingSms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClosingSms.ItemClick
        Try

            ' Closing-SMS screen with the same date format and no attachment, as in the
            ' current-SMS handler.
            Child(New FrmPosClosingSms(Now.Date.ToString("yyyy-MM-dd"), NotifyMode.SMS, Nothing), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Closing SMS" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCurrentEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCurrentEmail.ItemClick
        Try
            ' WaitStart runs before the report is loaded and exported, which can take noticeable
            ' time.
            WaitStart()
            ' The report path is relative, so it resolves against the process's current directory
            ' rather than Application.StartupPath.
            Dim rpt As XtraReport = XtraReport.FromFile("Report\Sale Invoice.repx", True)
            Dim stream As New MemoryStream()
            ' The report is rendered as defined in the file, since no parameters or data source
            ' are set here, and written as PDF into memory.
            rpt.ExportToPdf(stream)
            ' Rewinds the stream so the email screen reads the PDF from its first byte. Without
            ' this its position would sit at the end.
            stream.Seek(0, SeekOrigin.Begin)
            Child(New FrmPosCurrentSms(Now.Date.ToString("yyyy-MM-dd"), NotifyMode.Email, stream), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Current Email" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnClosingEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClosingEmail.ItemClick
        Try
            WaitStart()
            ' Same load, export and rewind sequence as the current-email handler, passed to the
            ' closing screen in Email mode.
            Dim rpt As XtraReport = XtraReport.FromFile("Report\Sale Invoice.repx", True)
            Dim stream As New MemoryStream()
            rpt.ExportToPdf(stream)
            stream.Seek(0, SeekOrigin.Begin)
            Child(New FrmPosClosingSms(Now.Date.ToString("yyyy-MM-dd"), NotifyMode.Email, stream), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Closing Email" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        Try
            ' Toggles DockPanel2 between auto-hide and visible. In both branches DockPanel1 is
            ' collapsed at once, without its slide animation.
            If DockPanel2.Visibility = DockVisibility.AutoHide Then
                DockPanel2.Visibility = DockVisibility.Visible
                DockPanel1.HideImmediately()
            Else
                DockPanel2.Visibility = DockVisibility.AutoHide
                DockPanel1.HideImmediately()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Visible Dock Plane" & Environment.NewLine & ex.ToString & Environment.NewLine & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
