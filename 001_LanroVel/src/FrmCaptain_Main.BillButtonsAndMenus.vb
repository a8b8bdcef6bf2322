Imports DevExpress.XtraBars.Docking2010
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Skins
Imports Bunifu
Imports BunifuAnimatorNS
Imports Newtonsoft
Imports Newtonsoft.Json
Imports WebSocket4Net

Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Pops up a read-only summary of the bill's tax split. Each line pairs a label with GetTotal
    ''' over one amount column, joined by vbNewLine. The single OK command only closes the flyout;
    ''' its Yes result is not read.
    ''' </summary>
    Private Sub SimpleButton6_Click_2(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dim fa As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction() With {.Caption = ("Tax Details!"), .Description = "IGST " & GetTotal(colIGSTAmt_).ToString & vbNewLine & "CGST " & GetTotal(colCGSTAmt_).ToString & vbNewLine & "SGST " & GetTotal(colSGSTAmt_).ToString & vbNewLine & "CESS " & GetTotal(colCESSAmt_).ToString}
        fa.Commands.Add(New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand() With {.Text = "OK", .Result = DialogResult.Yes})
        Dim fp As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties() With {.ButtonSize = New Size(100, 40), .Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup}
        DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog.Show(Me.FindForm(), fa, fp)
    End Sub


    ''' <summary>
    ''' Enter in the lookup runs jigar and then puts focus back on the lookup, so the next entry can
    ''' be typed without clicking.
    ''' </summary>
    Private Sub GridLookUpEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridLookUpEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then
            jigar()
            GridLookUpEdit1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Clears the current bill: it zeroes OverAllDiscount on the current SaleInvoice row and reads
    ''' it back into the label, so the label shows what the binding holds. It then deletes every row
    ''' of GridView5 and resets the invoice number, order type and KOT print flag. Finally it
    ''' re-enables the take-order button (SimpleButton3).
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        SetCurrentRowValueViaBinding(Me.SaleInvoiceBindingSource, "OverAllDiscount", 0)
        Me.LabelControl12.Text = GetCurrentRowValueViaBinding(Me.SaleInvoiceBindingSource, "OverAllDiscount").ToString
        Me.GridView5.SelectAll()
        Me.GridView5.DeleteSelectedRows()
        rr()
        ChkKotPrint.Checked = True
        Invoice_No1 = ""
        CmbType.SelectedText = ""
        SimpleButton3.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs SimpleButton9_Click once and then stops the timer, so each Start gives a single delayed
    ''' call. The handler is passed Nothing for both arguments, so it must not use sender or e.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        SimpleButton9_Click(Nothing, Nothing)
        Me.Timer1.Stop()
    End Sub

    Private Sub SimpleButton7_Click_1(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Application.Exit ends the whole program, not just this control's form.
        Application.Exit()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        Me.FindForm.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Edits quantity by touch, only for the Quantity column and only on rows whose "Invoice Code"
    ''' cell is an empty string. Rows flagged as machine-weighed try serialtohere first and fall
    ''' back to a manual weight dialog. Other rows get a plain quantity dialog.
    ''' </summary>
    Private Sub GridView5_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView5.RowCellClick
        Try
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            If e.Column.FieldName = "Quantity" AndAlso view.GetRowCellValue(view.FocusedRowHandle, view.Columns("Invoice Code")).ToString = "" Then
                If Me.GridView5.GetFocusedRowCellValue(Me.colweightfrommachine).ToString = "True" Then

                    Dim quantity As Double

                    Try
                        ' Any exception from serialtohere, not just a missing scale, sends control
                        ' to the manual-entry dialog below.
                        quantity = serialtohere()
                    Catch ex As Exception
                        Dim customWeight As New frmCustomWeightAsk(Me.GridView5.GetFocusedRowCellValue(Me.colmesure).ToString)
                        ' Prefills the dialog with the row's current quantity; after ShowDialog
                        ' returns, TextEdit1 becomes the quantity.
                        customWeight.TextEdit1.Text = Me.GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)

                        Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), customWeight)
                        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup 'This Flayout Dialog Form


                        flyout.ShowDialog()
                        Dim grams As Integer
                        If customWeight.ComboBoxEdit1.Text > 0 Then
                            grams = 1000 * customWeight.ComboBoxEdit1.Text
                        Else
                            grams = 0
                        End If
                        grams = grams + customWeight.ComboBoxEdit2.Text

                        quantity = customWeight.TextEdit1.Text



                    End Try
                    ' Writes the quantity, keeps the machine-weight flag set and builds the
                    ' display text as quantity, a space, then the measure. For example, 2.5 with
                    ' measure "KG" gives "2.5 KG".
                    SetRowValue(Me.GridView5, colQuantity, quantity)
                    SetRowValue(Me.GridView5, Me.colweightfrommachine, True)
                    SetRowValue(Me.GridView5, Me.colposweight, (quantity.ToString + " ") + Me.GridView5.GetFocusedRowCellValue(colmesure))
                Else

                    ' Manual path for rows not weighed by machine. The ItemQuantity box starts
                    ' with the current quantity, and its text is read back once the flyout closes.
                    Dim quantityBox As New ItemQuantity
                    quantityBox.TextEdit1.Text = Me.GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)

                    Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), quantityBox)
                    flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup 'This Flayout Dialog Form
                    flyout.ShowDialog()

                    Dim quantityText As String = quantityBox.TextEdit1.Text


                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, quantityText)

                    ' Display text is the quantity alone when the measure cell is "0", otherwise
                    ' quantity, a space and the measure. For example, "3" with "0" gives "3", and
                    ' "3" with "Pcs" gives "3 Pcs".
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, quantityText.ToString + IIf(Not Me.GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString = "0", " " + Me.GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))

                End If
                ' Opening the editor in visible column 2 and then column 0 moves focus off the
                ' Quantity cell. UpdateCurrentRow then posts the row's new values.
                GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()


                GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()


                GridView5.UpdateCurrentRow()
            End If

        Catch ex As Exception
            ' Failures are appended to Setting\log.txt under the startup folder, tagged "POS
            ' Quantity", with the full exception text.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Quantity" & Environment.NewLine & ex.ToString)


        End Try
    End Sub

    ''' <summary>
    ''' Setting DialogResult on the host form closes it when it was shown modally. The alert then
    ''' tells the user they switched to the management side. Errors here are ignored.
    ''' </summary>
    Private Sub SimpleButton11_Click_1(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        Try
            Me.FindForm.DialogResult = Windows.Forms.DialogResult.Yes
            alert(Me.FindForm(), "Welcome to Management", "You're Fliped Into Management Studio For Accounting")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Per-row discount button. EditRecordInvoiceID is loaded with the row's quantity before the
    ''' discount form opens. The form's three totals are set to rate-without-GST times quantity,
    ''' e.g. 120 × 3 = 360.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit6_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit6.ButtonClick

        Dim discountForm As New frmdiscountbig()

        EditRecordInvoiceID = GetRowValue(Me.GridView5, colQuantity)

        discountForm.ftotal.Text = GetRowValue(Me.GridView5, colWithoutGSTRate_New) * GetRowValue(Me.GridView5, colQuantity)
        discountForm.stotal.Text = GetRowValue(Me.GridView5, colWithoutGSTRate_New) * GetRowValue(Me.GridView5, colQuantity)
        discountForm.TextEdit3.Text = GetRowValue(Me.GridView5, colWithoutGSTRate_New) * GetRowValue(Me.GridView5, colQuantity)
        Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), discountForm)
        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
        If flyout.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' On OK, GridColumn3 receives EditRecordInvoiceID divided by the row's quantity at
            ' that moment. The value EditRecordInvoiceID holds when the dialog closes decides the
            ' result, e.g. 360 over a quantity of 3 gives 120. The editor hops to column 2 before
            ' the row is posted.
            SetRowValue(Me.GridView5, Me.GridColumn3, EditRecordInvoiceID / GetRowValue(Me.GridView5, colQuantity))
            Me.GridView5.FocusedRowHandle = Me.GridView5.FocusedRowHandle
            Me.GridView5.FocusedColumn = Me.GridView5.VisibleColumns(2)
            Me.GridView5.ShowEditor()
            Me.GridView5.UpdateCurrentRow()
        End If
    End Sub

    ''' <summary>
    ''' Take order: runs only when the grid has rows and the order type is Table, Pick Up or Home
    ''' Delivery; other types do nothing.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            If Me.GridView5.DataRowCount <> 0 Then
                If lbltype.Text = "Table" Or lbltype.Text = "Pick Up" Or lbltype.Text = "Home Delivery" Then
                    ' globalchangenames is held False while the KOT entry and then the park record
                    ' are saved, and set back to True afterwards. The KOT is saved before the park
                    ' record.
                    globalchangenames = False
                    Save_KOTEntry()

                    save_Park()
                    globalchangenames = True


                    ' After saving, the item table is emptied and the invoice and park numbers are
                    ' reset. Get_KotNo then fetches the next KOT number before FillKotData reloads
                    ' the KOT list.
                    Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()

                    rr()
                    Invoice_No1 = ""
                    SetParkNo = 0


                    Get_KotNo()

                    FillKotData()

                End If

            End If
        Catch ex As Exception
            ' Logs the message followed by the stack trace text from its last "c" character
            ' onward.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Take Order" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Keeps Panel1 and Panel2 centred horizontally and 20 pixels above vertical centre. For
    ''' example, width 1000 and panel width 400 give Left 300; height 800 and panel height 300 give
    ''' Top 800/2 − 150 − 20 = 230.
    ''' </summary>
    Private Sub frmPOSMainScreen_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Panel2.Left = (Me.Size.Width / 2) - (Panel2.Size.Width / 2)
        Panel2.Top = (Me.Size.Height / 2) - (Panel2.Size.Height / 2) - 20
        Panel1.Left = (Me.Size.Width / 2) - (Panel1.Size.Width / 2)
        Panel1.Top = (Me.Size.Height / 2) - (Panel1.Size.Height / 2) - 20
    End Sub

    ''' <summary>
    ''' Launches the Windows on-screen keyboard, preferring the SysWOW64 copy over the system32 one.
    ''' If neither file exists, nothing happens and nothing is logged.
    ''' </summary>
    Private Sub SimpleButton14_Click_1(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        Try
            If System.IO.File.Exists("c:\windows\SysWOW64\osk.exe") Then

                Dim startInfo As New System.Diagnostics.ProcessStartInfo()
                startInfo.FileName = "c:\windows\SysWOW64\osk.exe"
                Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start(startInfo)
            ElseIf System.IO.File.Exists("c:\windows\system32\osk.exe") Then
                Dim startInfo As New System.Diagnostics.ProcessStartInfo()
                startInfo.FileName = "c:\windows\system32\osk.exe"
                Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start(startInfo)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS KeyBoard" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Removes the group filters from both tile views and reloads items for _CompanyCode.
    ''' SqlDataSource2 gets its connection string rebuilt with the XpoProvider prefix and its first
    ''' query's first parameter set to the company code before Fill.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            Me.TileView1.ActiveFilter.Clear()
            Me.TileView4.ActiveFilter.Clear()
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            Me.SqlDataSource2.Queries.Item(0).Parameters.Item(0).Value = _CompanyCode
            Me.SqlDataSource2.Fill()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Clear" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Pressing a group tile filters the item tiles to that group. A blank group name skips
    ''' everything.
    ''' </summary>
    Private Sub TileView2_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView2.ItemPress
        Try
            If GetRowValue(Me.TileView2, Me.colGroupName) <> "" Then
                Try

                    Dim pressedGroup As New v()

                    Dim db As New DataClasses1DataContext()
                    pressedGroup.bdm = GetRowValue(Me.TileView2, Me.colGroupName)
                    ' Matches the group by name within the current company. Ordering by id
                    ' descending makes FirstOrDefault pick the highest id when names repeat; no
                    ' match leaves the filter unchanged.
                    Dim itemGroup = (From i In db.Tbl_ItemGroups Where i.GroupName = pressedGroup.bdm And i.CompanyCode = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                    If itemGroup IsNot Nothing Then
                        ' The filter goes to TileView4 for LayOut1 and to TileView1 otherwise,
                        ' matching the layout switch below.
                        If CmbLayout.Text = "LayOut1" Then
                            Me.TileView4.Columns("Group").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(itemGroup.id)
                        Else
                            Me.TileView1.Columns("Group").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(itemGroup.id)
                        End If

                    End If


                Catch ex As Exception
                    ' Inner failures, from the database lookup or the filter, are logged as "POS
                    ' Filter". Failures reading the pressed tile's group name fall through to the
                    ' outer "POS Category" entry.
                    IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Filter" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try

            End If
        Catch ex1 As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Category" & Environment.NewLine & ex1.ToString & ex1.StackTrace.Substring(ex1.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows GridControl7 for LayOut1 and GridControl1 for any other layout; exactly one of the two
    ''' is visible afterwards.
    ''' </summary>
    Private Sub CmbLayout_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbLayout.SelectedIndexChanged
        Try
            If Me.CmbLayout.Text = "LayOut1" Then
                Me.GridControl7.Visible = True
                Me.GridControl1.Visible = False
            Else
                Me.GridControl1.Visible = True
                Me.GridControl7.Visible = False
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "POS Order By Tileview" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Loads the company's parked bills, then disables the three panels so the bill cannot be
    ''' edited while the parked list is in use.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            Me.ParkTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Park, _CompanyCode)
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes Invoice" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try


            ' Opens the staff report through Child, passing False as the second argument.
            Child(New StaffMasterRpt_Pos, False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "POS Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            ' Opens PosReceipt in NewRow mode through Child, with the same False argument as the
            ' report.
            Child(New PosReceipt(Mode.NewRow), False)

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "POS Receipt" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
