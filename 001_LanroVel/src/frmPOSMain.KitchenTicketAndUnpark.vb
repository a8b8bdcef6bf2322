' Implements the POS screen's kitchen ticket printing, the Take Order button that saves a kitchen
' order and parks the bill, and the parked-orders overlay from which a bill is loaded back into
' the billing grid (GridView5). Parking and unparking share Invoice_No1, SetParkNo and the
' DrateNex_OfficeDataSet item list: parking clears them after a save, and unparking refills them
' from Park_List1s rows. While the parked-orders panel (PnlViewOrder) is open, PanelControl1, 3
' and 12 are disabled, and each path that closes it enables them again. Every handler catches its
' own exceptions and appends them to Setting\log.txt under the startup path.
Imports System.Drawing.Image
Imports System.IO
Imports System.Data.SqlClient 'microsoft sql adapter.
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports System.Data.Linq.SqlClient
Imports System.Drawing
Imports System.Linq

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Builds a POS_KitchenPrint report for the given id and KOT number and sends it straight to
    ''' the printer named in KitchenPrinter.txt. Errors while building the report and errors while
    ''' printing are logged under different labels, so the log shows which stage failed.
    ''' </summary>
    Public Function Report_kitchen(ByVal id As String, ByVal Kot_NO As Integer)
        Try
            Call WaitStart()
            Dim materialReport = New POS_KitchenPrint(id, Kot_NO)
            Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(materialReport)
            Call WaitStop()
            Try
                Dim st As String = String.Empty
                Dim path As String
                ' The release output folder is removed from the startup path, so a build running
                ' from X\bin\x86\Release reads X\KitchenPrinter.txt.
                path = Application.StartupPath.Replace("\bin\x86\Release", "")
                Dim filePAth As String
                filePAth = path & "\KitchenPrinter.txt"
                ' When the file is absent, the printer name stays at its initial value.
                If IO.File.Exists(filePAth) Then
                    st = IO.File.ReadAllText(filePAth).Trim()
                End If
                printTool.PrinterSettings.PrinterName = st
                printTool.Print()
            Catch ex As Exception
                Dim File As String = Application.StartupPath & "\\Setting\\log.txt"
                ' Each log entry holds a label, the exception text and the tail of the stack trace
                ' from its last "c".
                IO.File.AppendAllText(File, Environment.NewLine & "Pos Reprot Kitchen Print" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
        Catch ex As Exception
            ' The wait indicator is stopped here as well, because the report constructor can throw
            ' before the WaitStop above runs.
            Call WaitStop()
            Dim File As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(File, Environment.NewLine & "Pos  Reprot Kitchen1 Reprot" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    ''' <summary>
    ''' Take Order: does nothing when the bill grid has no rows, and warns when no order type is
    ''' chosen. A table order also needs a table. Otherwise the KOT entry is saved before the park,
    ''' and the bill is then reset for the next order.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            If GridView5.DataRowCount <> 0 Then
                If CmbOrderType.Text <> "" Then
                    ' WaitStart is already running when the table warning shows, and WaitStop
                    ' below ends it on either branch.
                    Call WaitStart()
                    If CmbOrderType.Text.ToLower = "table" Then
                        If cmdTable.Text <> "" Then
                            ' globalchangenames is held False only for the duration of the two
                            ' saves and is set True again straight after them.
                            globalchangenames = False
                            Save_KOTEntry()
                            save_Park()
                            globalchangenames = True
                            ' The bill is cleared only if its lines were parked.
                            If parkSaved Then
                                Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
                                rr()
                                CustomerNm = ""
                                cmbSales.EditValue = 0
                                cmdTable.EditValue = 0
                                CmbType.SelectedIndex = -1
                                CmbCaptain.EditValue = 0
                                CmbWaiter.EditValue = 0
                                CmbOrderType.SelectedIndex = 0
                                Invoice_No1 = ""
                                SetParkNo = 0
                                ' A fresh KOT number is fetched after the reset, so the next order
                                ' does not reuse the number just saved.
                                Call Get_KotNo()
                            End If
                        Else
                            XtraMessageBox.Show("Frist Select Table!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            cmdTable.Focus()
                            cmdTable.SelectAll()
                        End If
                    Else
                        globalchangenames = False
                        ' Non-table orders take a new park code before saving. Table orders keep
                        ' whatever SetParkNo already holds.
                        SetParkNo = GETCODE_Park()
                        Save_KOTEntry()
                        save_Park()
                        globalchangenames = True
                        ' This reset mirrors the table branch, but here Get_KotNo runs before the
                        ' combos are cleared instead of after.
                        If parkSaved Then
                            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
                            rr()
                            Call Get_KotNo()
                            CustomerNm = ""
                            cmbSales.EditValue = 0
                            cmdTable.EditValue = 0
                            CmbType.SelectedIndex = -1
                            CmbCaptain.EditValue = 0
                            CmbWaiter.EditValue = 0
                            CmbOrderType.SelectedIndex = 0
                            SetParkNo = 0
                            Invoice_No1 = ""
                        End If
                    End If
                    Call WaitStop()
                Else
                    XtraMessageBox.Show("Frist Select Order Type!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    CmbOrderType.Focus()
                    CmbOrderType.SelectAll()
                End If
            End If
        Catch ex As Exception
            ' The catch also stops the wait indicator, because an exception skips the WaitStop on
            ' the normal path.
            Call WaitStop()
            Dim File As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(File, Environment.NewLine & "POS Take Order" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the parked-orders overlay, filled with the Park rows for this company, counter and
    ''' user. It disables the three main panels so that only the overlay can be used until it is
    ''' closed or an order is unparked.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs)
        Try
            PnlViewOrder.Visible = True
            ParkTableAdapter.FillBy1(Me.DrateNex_OfficeDataSet.Park, _CompanyCode, GblCounterName, _UserName)
            PnlViewOrder.BringToFront()
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            Dim File As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(File, Environment.NewLine & "POS Parkes Invoice" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Closes the parked-orders overlay and enables the panels that SimpleButton8_Click disabled.
    ''' </summary>
    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click


        PnlViewOrder.Visible = False
        PanelControl12.Enabled = True
        PanelControl3.Enabled = True
        PanelControl1.Enabled = True

    End Sub

    ''' <summary>
    ''' Centres each overlay panel on the control and lifts it 20 pixels above centre. For example,
    ''' a width of 1000 and a panel 400 wide give Left = 500 - 200 = 300; a height of 800 and a
    ''' panel 300 high give Top = 400 - 150 - 20 = 230.
    ''' </summary>
    Private Sub frmPOSMainScreen_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        PnlViewOrder.Left = (Me.Size.Width / 2) - (PnlViewOrder.Size.Width / 2)
        PnlViewOrder.Top = (Me.Size.Height / 2) - (PnlViewOrder.Size.Height / 2) - 20
        PnlPaymentOption.Left = (Me.Size.Width / 2) - (PnlPaymentOption.Size.Width / 2)
        PnlPaymentOption.Top = (Me.Size.Height / 2) - (PnlPaymentOption.Size.Height / 2) - 20
        PnlShortcut.Left = (Me.Size.Width / 2) - (PnlShortcut.Size.Width / 2)
        PnlShortcut.Top = (Me.Size.Height / 2) - (PnlShortcut.Size.Height / 2) - 20
        ' PnlTableType is placed using its own size.
        PnlTableType.Left = (Me.Size.Width / 2) - (PnlTableType.Size.Width / 2)
        PnlTableType.Top = (Me.Size.Height / 2) - (PnlTableType.Size.Height / 2) - 20
    End Sub

    ''' <summary>
    ''' Double-clicking a parked order loads it back into the billing grid. Items are matched on the
    ''' park's invoice ID, which is their invoice code, and Invoice_No1 takes it too.
    ''' </summary>
    Private Sub RepUnPark_DoubleClick(sender As Object, e As EventArgs) Handles RepUnPark.DoubleClick
        Try
            Invoice_No1 = GetRowValue(GridView4, colInvoiceID)
            Dim database As New DataClasses1DataContext
            ' AsEnumerable makes the Where clause run in memory as rows are enumerated, and the
            ' query only executes in the For Each below.
            Dim ParkListRows = From i In database.Park_List1s.AsEnumerable Where i.Invoice_Code = GetRowValue(GridView4, colInvoiceID) And i.Company_Code = _CompanyCode Select i
            If ParkListRows Is Nothing Then
                Exit Sub
            End If
            ' The current bill is emptied before the parked lines are added, so unparking replaces
            ' the bill instead of merging into it.
            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            For Each i In ParkListRows
                ' Each parked line becomes a new grid row. Quantity fills both the quantity and
                ' the weight column, Saving fills both rate columns, and Taxable_Values fills both
                ' the taxable and the pre-GST total.
                GridView5.AddNewRow()
                SetRowValue(GridView5, colItem, i.Item)
                SetRowValue(GridView5, colType, i.Type)
                SetRowValue(GridView5, colWithoutGSTRate_New, i.Saving)
                SetRowValue(GridView5, GridColumn1, i.HSN_SAC)
                SetRowValue(GridView5, colQuantity, i.Quantity)
                SetRowValue(GridView5, colposweight, i.Quantity)
                SetRowValue(GridView5, GridColumn2, i._1_Rate)
                SetRowValue(GridView5, GridColumn3, i._1_Discount)
                SetRowValue(GridView5, colTotalDiscount, i.Total_Discount)
                SetRowValue(GridView5, colTaxableValues, i.Taxable_Values)
                SetRowValue(GridView5, colwithoutGSTTotal, i.Taxable_Values)
                SetRowValue(GridView5, colTotalAmt_, i.Total_Amt_)
                SetRowValue(GridView5, colCGST, i.CGST)
                SetRowValue(GridView5, colCGSTAmt_, i.CGST_Amt_)
                SetRowValue(GridView5, colSGST, i.SGST)
                SetRowValue(GridView5, colSGSTAmt_, i.SGST_Amt_)
                SetRowValue(GridView5, colIGST, i.IGST)
                SetRowValue(GridView5, colIGSTAmt_, i.IGST_Amt_)
                SetRowValue(GridView5, colCESS, i.CESS)
                SetRowValue(GridView5, colCESSAmt_, i.CESS_Amt_)

                SetRowValue(GridView5, colweightfrommachine, True)
                SetRowValue(GridView5, stablerate, i.Saving)
                SetRowValue(GridView5, colmesure, i.mesure)
                ' Unlike btnUnpark, this path carries the KOT number, invoice code and remark onto
                ' each line.
                SetRowValue(GridView5, ColKot_No, i.Kot_No)
                SetRowValue(GridView5, colInvoiceCode, i.Invoice_Code)
                SetRowValue(GridView5, ColRemark, i.Remark)
                ' After each row is committed, the edit handler and the totals routines run, so
                ' the bill totals are recalculated once per restored line.
                LeaveOrEditvalueEvent()
                GridView5.UpdateCurrentRow()
                rr()
                gettingoverallvalues()
            Next

            Dim newsdb As New NewsDBMLDataContext
            ' A table ID of zero means no table is attached, so the table master lookup and the
            ' table type selection are skipped.
            If Convert.ToInt32(GetRowValue(GridView4, ColTable_ID)) <> 0 Then
                Dim tblTableMaster = newsdb.tblTable_Masters.Where(Function(i) i.Table_ID = Convert.ToInt32(GetRowValue(GridView4, Me.ColTable_ID))).FirstOrDefault
                If tblTableMaster IsNot Nothing Then
                    CmbType.SelectedItem = tblTableMaster.Type
                End If
            End If
            ' The header fields come from the selected row of the parked-orders grid, not from the
            ' line rows.
            cmbSales.EditValue = GetRowValue(GridView4, ColSalesman_ID1)
            cmdTable.EditValue = GetRowValue(GridView4, ColTable_ID)
            CmbOrderType.Text = GetRowValue(GridView4, ColOrderType_Id)
            CmbCaptain.EditValue = GetRowValue(GridView4, ColCaptain_ID)
            CmbWaiter.EditValue = GetRowValue(GridView4, ColWaiter_Id)
            LookUpEdit1.EditValue = GetRowValue(GridView4, colBusinessName)

            Dim ParkRow = (From i In database.Parks Where i.Invoice_ID = Convert.ToString(Invoice_No1) And i.Company_Code = _CompanyCode Select i).FirstOrDefault

            ParkListRows = Nothing
            ' Closing the overlay follows the same steps as SimpleButton12_Click, and it also
            ' hides Panel2.
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
            PnlViewOrder.Visible = False
            Panel2.Visible = False
        Catch ex As Exception
            Dim File As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(File, Environment.NewLine & "POS Parkes btnUnparkandDel" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Hides Panel2 only; the parked-orders overlay and the disabled panels are left as they are.
    ''' </summary>
    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Panel2.Visible = False
    End Sub
    ''' <summary>
    ''' Unpark button: restores the selected parked bill much as a double-click does, with these
    ''' differences. The invoice ID is converted to Integer once, up front. Invoice_No1 is not set.
    ''' Each line takes its own salesman instead of a KOT number, invoice code or remark. The table
    ''' type and LookUpEdit1 are left unchanged.
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles btnUnpark.Click
        Try
            Dim InvoiceID As Integer = GetRowValue(GridView4, colInvoiceID)
            Dim database As New DataClasses1DataContext
            Dim ParkListRows = From i In database.Park_List1s.AsEnumerable Where i.Invoice_Code = InvoiceID And i.Company_Code = _CompanyCode Select i
            If ParkListRows Is Nothing Then
                Exit Sub
            End If
            ' As in the double-click path, the existing bill lines are discarded before the parked
            ' lines are added.
            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            For Each i In ParkListRows
                GridView5.AddNewRow()
                SetRowValue(GridView5, colItem, i.Item)
                SetRowValue(GridView5, colType, i.Type)
                SetRowValue(GridView5, colWithoutGSTRate_New, i.Saving)
                SetRowValue(GridView5, GridColumn1, i.HSN_SAC)
                SetRowValue(GridView5, colQuantity, i.Quantity)
                SetRowValue(GridView5, colposweight, i.Quantity)
                SetRowValue(GridView5, GridColumn2, i._1_Rate)
                SetRowValue(GridView5, GridColumn3, i._1_Discount)
                SetRowValue(GridView5, colTotalDiscount, i.Total_Discount)
                SetRowValue(GridView5, colTaxableValues, i.Taxable_Values)
                SetRowValue(GridView5, colwithoutGSTTotal, i.Taxable_Values)
                SetRowValue(GridView5, colTotalAmt_, i.Total_Amt_)
                SetRowValue(GridView5, colCGST, i.CGST)
                SetRowValue(GridView5, colCGSTAmt_, i.CGST_Amt_)
                SetRowValue(GridView5, colSGST, i.SGST)
                SetRowValue(GridView5, colSGSTAmt_, i.SGST_Amt_)
                SetRowValue(GridView5, colIGST, i.IGST)
                SetRowValue(GridView5, colIGSTAmt_, i.IGST_Amt_)
                SetRowValue(GridView5, colCESS, i.CESS)
                SetRowValue(GridView5, colCESSAmt_, i.CESS_Amt_)
                ' Restored lines are flagged as weight-from-machine, the same as in the
                ' double-click path.
                SetRowValue(GridView5, colweightfrommachine, True)
                SetRowValue(GridView5, stablerate, i.Saving)
                SetRowValue(GridView5, colmesure, i.mesure)
                SetRowValue(GridView5, ColSalesman_ID, i.Salesman_ID)
                LeaveOrEditvalueEvent()
                GridView5.UpdateCurrentRow()
                rr()
                gettingoverallvalues()
            Next
            cmbSales.EditValue = GetRowValue(GridView4, ColSalesman_ID1)
            cmdTable.EditValue = GetRowValue(GridView4, ColTable_ID)
            CmbCaptain.EditValue = GetRowValue(GridView4, ColCaptain_ID)
            CmbWaiter.EditValue = GetRowValue(GridView4, ColWaiter_Id)
            ' The order type is set after the table, captain and waiter values have been restored.
            CmbOrderType.Text = GetRowValue(GridView4, ColOrderType_Id)
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
            PnlViewOrder.Visible = False
            Panel2.Visible = False
        Catch ex As Exception
            Dim File As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(File, Environment.NewLine & "POS Parkes btnUnpark" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
