' Event handlers for the point-of-sale order screen. They set the salesman or remark on the
' focused order line through popup flyout dialogs, list and delete parked orders, fill captain and
' waiter from the chosen table, and wipe the company's parked and KOT data. They also save the
' print-option check boxes with setreg. GridView5 holds the order being entered, GridView4 and
' SqlDataSource3 show the parked orders, and _CompanyCode limits every query and deletion. Most
' handlers catch exceptions and append the message to log.txt in the Setting folder under the
' startup path, so failures do not reach the user.
#Region "Imports"
Imports LanroVel.GlobalModule
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports LanroVel.NewsDBMLDataContext
Imports LanroVel.DataClasses1DataContext
Imports System.Data.OleDb
Imports System.IO
Imports System.Security
Imports System.Security.Cryptography
Imports System.IO.Compression
Imports System.ComponentModel
Imports WebSocket4Net
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraPrinting
Imports DevExpress.Charts.Model
Imports LanroVel.DrateNex_Office
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
#End Region

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Preocessing Of Pay Modes Multiple"

#Region "Get Current Tab PayModes"

#End Region
#End Region



#Region "Other Events..."

    ''' <summary>
    ''' Opens the salesman picker as a popup flyout over the host form and writes the chosen
    ''' salesman ID into the focused GridView5 row.
    ''' </summary>
    Private Sub btnSalesMan_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnSalesMan.ButtonClick
        Try
            Dim Frm = New Salesman_Select

            ' EditRecordInvoiceID is set from the focused row's colQuantity cell before the dialog
            ' is shown, so it holds that row's value while the picker is open.
            EditRecordInvoiceID = CStr(GetRowValue(GridView5, colQuantity))
            Dim flyout = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, Frm)
            flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
            ' Only an OK result changes the row, so cancelling leaves the existing salesman in
            ' place.
            If flyout.ShowDialog = Windows.Forms.DialogResult.OK Then
                SetRowValue(GridView5, ColSalesman_ID, Frm.cmbSales.EditValue)
                ' Re-focusing the row, moving to the third visible column, opening its editor and
                ' calling UpdateCurrentRow commits the new value; GridView5 needs at least three
                ' visible columns for this to work.
                GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
            End If
        Catch ex As Exception
            ' The logged text is the full exception plus the stack trace from its last "c" onward.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Sales Man Entry" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Runs the day-end form with the global cash amount, then refreshes the sale totals and the
    ''' KOT number once Child returns.
    ''' </summary>
    Private Sub BtnDayEndProcess_Click(sender As Object, e As EventArgs) Handles BtnDayEndProcess.Click
        Try
            Child(New FrmDayEndProcess(GblCashAmount), False)
            Fill_SaleAmt()
            Get_KotNo()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Day End Process" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton8_Click_1(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Try
            ' The registry value regposwiprint is converted with CInt and passed to the print
            ' form; a missing or non-numeric value throws here and is logged instead.
            Child(New FrmSaleRecord_Print(CInt(getreg(_ProductName, "regposwiprint"))), False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton8.Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Bound to both the repository button's double-click and btnDelete, it deletes the parked
    ''' order selected in GridView4, header first and then its lines.
    ''' </summary>
    Private Sub RptbtnDelete_DoubleClick(sender As Object, e As EventArgs) Handles RptbtnDelete.DoubleClick, btnDelete.Click
        Try
            Dim db As DataClasses1DataContext = New DataClasses1DataContext
            Dim InvoiceID As Integer = CInt(GetRowValue(GridView4, colInvoiceID))
            ' The invoice IDs are compared as strings, and only a park header of the current
            ' company matches.
            Dim ParkRow As Park = (From i As Park In db.Parks
                                   Where (CStr(i.Invoice_ID) = InvoiceID.ToString) AndAlso i.Company_Code = _CompanyCode
                                   Select i).FirstOrDefault()
            ' If no header matches, Nothing is passed to DeleteOnSubmit, which throws, so the
            ' catch runs and the line rows are not deleted.
            db.Parks.DeleteOnSubmit(ParkRow)
            db.SubmitChanges()

            ' AsEnumerable loads every Park_List1 row and filters it in memory by Invoice_Code and
            ' company.
            Dim ParkListRows = From i As Park_List1 In db.Park_List1s.AsEnumerable
                      Where (CStr(i.Invoice_Code) = InvoiceID.ToString) AndAlso i.Company_Code = _CompanyCode
                      Select i
            If ParkListRows Is Nothing Then Exit Sub
            ' Each line is submitted on its own, so a failure partway leaves the earlier deletions
            ' committed.
            For Each ListRow As Park_List1 In ParkListRows
                db.Park_List1s.DeleteOnSubmit(ListRow)
                db.SubmitChanges()
            Next
            ' The data source is rebuilt with the XPO provider prefix and the company parameter,
            ' then refilled so the parked list no longer shows the deleted order.
            SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource3.Queries(0).Parameters(0).Value = _CompanyCode
            SqlDataSource3.Fill()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnDelete" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Switches the screen to the parked-orders view. It refreshes the list, disables the three
    ''' entry panels and clears the order header selectors.
    ''' </summary>
    Private Sub SimpleButton17_Click(sender As Object, e As EventArgs) Handles SimpleButton17.Click
        Try
            PnlViewOrder.Visible = True
            SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource3.Queries(0).Parameters(0).Value = _CompanyCode
            SqlDataSource3.Fill()
            PnlViewOrder.BringToFront()
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
            cmbSales.EditValue = 0
            ' Setting the table to 0 raises cmdTable_EditValueChanged, which skips the lookup for
            ' 0, so captain and waiter are cleared on the next two lines.
            cmdTable.EditValue = 0
            CmbType.SelectedIndex = -1
            CmbCaptain.EditValue = 0
            CmbWaiter.EditValue = 0
            ' Index 0 selects the first order type, while CmbType gets -1, which leaves it with no
            ' selection.
            CmbOrderType.SelectedIndex = 0
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS View Order Button" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Without a Try block, any exception from the flyout or the grid calls goes to the caller.
    ''' </summary>
    Private Sub RepbtnRemark_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepbtnRemark.ButtonClick
        Dim Frm = New FrmRemrak_Add
        Dim flyout = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, Frm)
        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
        If flyout.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The remark text is committed with the same focus, editor and update sequence that
            ' the salesman handler uses.
            SetRowValue(GridView5, ColRemark, Frm.TextEdit1.Text)
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()
        End If
        ' Focus goes back to TextEdit2 whether the dialog returned OK or not.
        TextEdit2.Focus()
    End Sub

    ''' <summary>
    ''' When a table is chosen, fills captain and waiter with the ones stored on that table's master
    ''' row; a value of 0 leaves them unchanged.
    ''' </summary>
    Private Sub cmdTable_EditValueChanged(sender As Object, e As EventArgs) Handles cmdTable.EditValueChanged
        Try
            If cmdTable.EditValue <> 0 Then
                Dim Db As NewsDBMLDataContext = New NewsDBMLDataContext
                ' Both sides are compared as numbers, for example an EditValue of "7" gives Val
                ' 7.0, which matches Table_ID 7; if several rows match, the descending order makes
                ' FirstOrDefault take the first one.
                Dim TableRow As tblTable_Master = (From i As tblTable_Master In Db.tblTable_Masters
                                                   Where (CType(i.Table_ID, Double) = Val(cmdTable.EditValue)) AndAlso i.Company_ID = _CompanyCode
                                                   Order By i.Table_ID Descending
                                                   Select i).FirstOrDefault()
                If TableRow IsNot Nothing Then
                    CmbCaptain.EditValue = TableRow.Captain_ID
                    CmbWaiter.EditValue = TableRow.Waiter_ID
                Else
                    CmbCaptain.EditValue = 0
                    CmbWaiter.EditValue = 0
                End If
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS cmdTable.EditValueChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Cancels editing on GridView5 rows whose "Invoice Code" cell is not "0", so only rows with
    ''' code 0 can be edited.
    ''' </summary>
    Private Sub GridView5_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GridView5.ShowingEditor
        Try
            Dim View As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            ' A cell value of "12" cancels the editor and "0" allows it; this also applies to the
            ' ShowEditor calls from the salesman and remark handlers. An empty cell makes ToString
            ' throw, which is logged, and the editor is not cancelled.
            If (View.GetRowCellValue(View.FocusedRowHandle, View.Columns("Invoice Code"))).ToString() <> "0" Then
                e.Cancel = True
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridView5.ShowingEditor" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton22_Click_1(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        Try
            Child(New FrmTableDetail(), False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton22.Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Resets the company's KOT numbering and deletes all of its parked orders, parked lines, KOT
    ''' entries and KOT lines, then reloads the KOT number.
    ''' </summary>
    Private Sub SimpleButton24_Click(sender As Object, e As EventArgs) Handles SimpleButton24.Click
        Try
            ' EndEdit pushes the zeroed Kot_No into the DataSet, so the adapter's Update then
            ' writes it to the Company table before any deletions start.
            SetCurrentRowValueViaBinding(CompanyBindingSource, "Kot_No", 0)
            CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Dim db As DataClasses1DataContext = New DataClasses1DataContext
            Dim ParkRows As IEnumerable(Of Park) = From i As Park In db.Parks.AsEnumerable
                                             Where i.Company_Code = _CompanyCode
                                             Select i
            If ParkRows IsNot Nothing Then
                ' ToList takes a snapshot first, so deleting rows does not disturb the
                ' enumeration.
                For Each ParkRow As Park In ParkRows.ToList()
                    ' Each row is submitted on its own, so an error partway leaves Kot_No at 0 and
                    ' the earlier tables already cleared.
                    db.Parks.DeleteOnSubmit(ParkRow)
                    db.SubmitChanges()
                Next
            End If
            Dim ParkListRows As IEnumerable(Of Park_List1) = From i As Park_List1 In db.Park_List1s.AsEnumerable
                                                    Where (i.Company_Code = _CompanyCode)
                                                    Select i
            If ParkListRows IsNot Nothing Then
                For Each ListRow As Park_List1 In ParkListRows.ToList()
                    db.Park_List1s.DeleteOnSubmit(ListRow)
                    db.SubmitChanges()
                Next
            End If

            ' KOT headers and then their list rows are removed in the same way, filtered by
            ' company code.
            Dim KotRows As IEnumerable(Of Kot_Entry) = (From i As Kot_Entry In db.Kot_Entries.AsEnumerable
                                                   Where (i.Company_Code = _CompanyCode)
                                                   Select i)
            If Not KotRows Is Nothing Then
                For Each KotRow As Kot_Entry In KotRows.ToList()
                    db.Kot_Entries.DeleteOnSubmit(KotRow)
                    db.SubmitChanges()
                Next
            End If

            Dim KotListRows As IEnumerable(Of Kot_EntryList) = (From i As Kot_EntryList In db.Kot_EntryLists.AsEnumerable
                                                        Where (i.Company_Code = _CompanyCode)
                                                        Select i)
            If Not KotListRows Is Nothing Then
                For Each KotListRow As Kot_EntryList In KotListRows.ToList()
                    db.Kot_EntryLists.DeleteOnSubmit(KotListRow)
                    db.SubmitChanges()
                Next
            End If
            ' Get_KotNo runs only after all four tables have been cleared.
            Get_KotNo()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton24.Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Each print-option check box saves "1" when checked and "0" when cleared as its own registry
    ''' value under _ProductName; this one saves regposDuplicatePrint.
    ''' </summary>
    Private Sub ChkDuplicatePrint_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDuplicatePrint.CheckedChanged
        Try
            If ChkDuplicatePrint.Checked Then
                setreg(_ProductName, "regposDuplicatePrint", "1")
            Else
                setreg(_ProductName, "regposDuplicatePrint", "0")
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ChkDuplicatePrint.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Saves regposDirectPrint as "1" or "0" on every change of the check box.
    ''' </summary>
    Private Sub ChkDirectPrint_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDirectPrint.CheckedChanged
        Try
            If ChkDirectPrint.Checked Then
                setreg(_ProductName, "regposDirectPrint", "1")
            Else
                setreg(_ProductName, "regposDirectPrint", "0")
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ChkDirectPrint.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Saves regposPayOption as "1" or "0" to match the check state.
    ''' </summary>
    Private Sub ChkPayOption_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPayOption.CheckedChanged
        Try
            If ChkPayOption.Checked Then
                setreg(_ProductName, "regposPayOption", "1")
            Else
                setreg(_ProductName, "regposPayOption", "0")
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ChkPayOption.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Saves regposNoPrint as "1" or "0", and any registry write error is logged.
    ''' </summary>
    Private Sub ChkNoPrint_CheckedChanged(sender As Object, e As EventArgs) Handles ChkNoPrint.CheckedChanged
        Try
            If ChkNoPrint.Checked Then
                setreg(_ProductName, "regposNoPrint", "1")
            Else
                setreg(_ProductName, "regposNoPrint", "0")
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ChkNoPrint.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#End Region

End Class
