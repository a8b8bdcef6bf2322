' Handles item lookup, tile filtering, scale weighing and line-grid clicks for the point-of-sale
' screen. Pressing Enter in GridLookUpEdit1 routes, by the text of CmbLayout, to a routine that
' briefly filters that layout's tile view to the looked-up id, runs the view's tile click handler,
' then puts the old filter back. Lookup edits 2 to 5 set or replace column filters shared by
' TileView1, TileView3, TileView4 and TileView5. Clicking the weight cell of a GridView5 line with
' an empty Invoice Code takes a weight from a serial scale or a typed quantity and writes it back
' to the row. Other handlers reset the current sale, open a line discount dialog and store a print
' setting.
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports WebSocket4Net
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.Export
Imports DevExpress.XtraPrintingLinks
Imports System.Reflection.Emit
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports LanroVel.Pagesizes
Imports DevExpress.XtraReports.UI
Imports Bunifu.Framework.UI
Imports Bunifu.Framework.Lib
Imports System.Net.WebRequestMethods
Imports File = System.IO.File
Imports System.Math
Imports SuperSocket.ClientEngine

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Runs the tile click handler of TileView4 for the item focused in GridLookUpEdit1's popup
    ''' view. It expects a focused row there, because the id is read from it to build the filter.
    ''' </summary>
    Public Sub jigar2()
        ' The user's filter is saved so it can be restored at the end, whichever branch runs.
        Dim currentfilter As String = TileView4.ActiveFilterString
        TileView4.ActiveFilterString = "[id] = " & GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString

        ' An id that no row of TileView4 matches leaves zero rows, so the message is shown and no
        ' click is raised.
        If TileView4.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            ' The click handler is passed Nothing for both arguments, so it works from the
            ' filtered view, where the single matching row is what remains.
            TileView4_ItemClick(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If

        ' Without this restore, TileView4 would stay narrowed to the one item after the lookup.
        TileView4.ActiveFilterString = currentfilter
    End Sub


    ''' <summary>
    ''' Same steps as jigar2, for TileView5: filter to the looked-up id, run its click handler,
    ''' clear and focus TextEdit2, then restore the saved filter.
    ''' </summary>
    Public Sub jigar3()
        Dim currentfilter As String = TileView5.ActiveFilterString
        TileView5.ActiveFilterString = "[id] = " & GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString

        If TileView5.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            TileView5_ItemClick(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If

        TileView5.ActiveFilterString = currentfilter
    End Sub

    ''' <summary>
    ''' Enter dispatches by exact layout text: "LayOut2" goes to jigar1, "LayOut3" to jigar2,
    ''' "LayOut4" to jigar3, and any other text, empty included, goes to jigar. Focus then returns
    ''' to the lookup for the next entry.
    ''' </summary>
    Private Sub GridLookUpEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridLookUpEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If CmbLayout.Text = "LayOut2" Then
                jigar1()
                GridLookUpEdit1.Focus()
            ElseIf CmbLayout.Text = "LayOut3" Then
                jigar2()
                GridLookUpEdit1.Focus()
            ElseIf CmbLayout.Text = "LayOut4" Then
                jigar3()
                GridLookUpEdit1.Focus()
            Else
                jigar()
                GridLookUpEdit1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Filters the Tag column of all four tile views to the id focused in GridView2. Any exception,
    ''' such as no focused row, is swallowed and the filters are left as they were up to that point.
    ''' </summary>
    Private Sub GridLookUpEdit5_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit5.EditValueChanged

        Try

            TileView1.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView3.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView4.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView5.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same as the GridLookUpEdit5 handler, and it also reads GridView2 rather than this edit's own
    ''' value.
    ''' </summary>
    Private Sub GridLookUpEdit4_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit4.EditValueChanged
        Try

            TileView1.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView3.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView4.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView5.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the screen for a new sale. The overall discount is set through the binding and then
    ''' read back, so the label shows the stored value. Every line in GridView5 is deleted before rr
    ''' runs. Lookups go to 0, CmbType to no selection, order type to its first entry, KOT printing
    ''' on, and Invoice_No1 is emptied.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount", 0)
        LabelControl12.Text = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString
        GridView5.SelectAll()
        GridView5.DeleteSelectedRows()
        rr()
        cmbSales.EditValue = 0
        cmdTable.EditValue = 0
        CmbType.SelectedIndex = -1
        CmbCaptain.EditValue = 0
        CmbWaiter.EditValue = 0
        CmbOrderType.SelectedIndex = 0
        ChkKotPrint.Checked = True
        Invoice_No1 = ""
        TextEdit2.Focus()
    End Sub

    Private Function serialtohere()

        Dim com1 As IO.Ports.SerialPort = Nothing
        Try
            Dim incomming As String
            Dim index As Integer
            Dim i5 As Integer()

            i5 = New Integer(6) {}

            index = -1

            com1 = My.Computer.Ports.OpenSerialPort("COM5")
            ' ReadTimeout is in milliseconds, so a scale that sends no line for 9.6 seconds raises
            ' a timeout, which is logged and raised again as "No".
            com1.ReadTimeout = 9600
            While True
                incomming = com1.ReadLine()

                If incomming Is Nothing Then
                    Throw New Exception("No")
                End If

                index += 1

                ' Each line is converted implicitly to Integer, so a line that is not a number
                ' throws, and that counts as a failure like any other.
                i5(index) = incomming

                ' index reaches 5 after the sixth reading, so the comparison runs once per group
                ' of six.
                If index > 4 Then
                    If i5(0) = i5(5) Then
                        Return i5(0)
                    Else
                        i5(0) = 0
                        i5(1) = 0
                        i5(2) = 0
                        i5(3) = 0
                        i5(4) = 0
                        i5(5) = 0
                        index = -1
                    End If
                End If

            End While

        Catch ex As Exception
            ' Failure details are appended under the Setting folder beside the executable before
            ' the caller is told.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

            Throw New Exception("No")

        Finally
            If com1 IsNot Nothing Then com1.Close()
        End Try
    End Function

    Private Sub PictureEdit4_EditValueChanged(sender As Object, e As EventArgs) Handles PictureEdit4.EditValueChanged

    End Sub

    ''' <summary>
    ''' Runs SimpleButton9's click once and then stops the timer, so each Start gives a single
    ''' delayed call.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        SimpleButton9_Click(Nothing, Nothing)
        Timer1.Stop()
    End Sub

    Private Sub SimpleButton7_Click_1(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Application.Exit()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        ' Minimizes the form that hosts this user control, not the control itself.
        FindForm.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' The Delete button clears the lookup text and replaces the Tag filter on all four tile views
    ''' with the fixed LIKE criterion. Errors are swallowed.
    ''' </summary>
    Private Sub GridLookUpEdit4_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles GridLookUpEdit4.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            Try
                GridLookUpEdit4.Text = ""
                TileView1.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] LIKE %''%")
                TileView3.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] LIKE %''%")
                TileView4.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] LIKE %''%")
                TileView5.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] LIKE %''%")
            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Same as the Tag clear button, for the Brand column.
    ''' </summary>
    Private Sub GridLookUpEdit2_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles GridLookUpEdit2.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            Try
                GridLookUpEdit2.Text = ""
                TileView1.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] LIKE %''%")
                TileView3.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] LIKE %''%")
                TileView4.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] LIKE %''%")
                TileView5.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] LIKE %''%")
            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Same as the Tag clear button, for the Product Type column.
    ''' </summary>
    Private Sub GridLookUpEdit3_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles GridLookUpEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            Try
                GridLookUpEdit3.Text = ""
                TileView1.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] LIKE %''%")
                TileView3.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] LIKE %''%")
                TileView4.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] LIKE %''%")
                TileView5.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] LIKE %''%")
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Only clicks on the posweight cell of a line whose Invoice Code cell is empty are handled.
    ''' Any exception in the whole sequence is swallowed.
    ''' </summary>
    Private Sub GridView5_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles GridView5.RowCellClick
        Try
            Dim View As GridView = TryCast(sender, GridView)

            If e.Column.FieldName = "posweight" Then


                If View.GetRowCellValue(View.FocusedRowHandle, View.Columns("Invoice Code")).ToString = "" Then

                    ' Lines flagged for machine weight try the scale first and fall back to
                    ' frmCustomWeightAsk when serialtohere throws.
                    If GridView5.GetFocusedRowCellValue(colweightfrommachine).ToString = "True" Then

                        Dim DSize As Double
                        Try
                            DSize = serialtohere()

                        Catch
                            Dim ItemForm As New frmCustomWeightAsk(GridView5.GetFocusedRowCellValue(colmesure).ToString)
                            ItemForm.TextEdit1.Text = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)
                            Dim Flyout1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm(), ItemForm)
                            Flyout1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                            Flyout1.ShowDialog()
                            Dim grams As Integer
                            ' The grams total computed here is not used later. Only TextEdit1 of
                            ' the dialog sets the weight.
                            If ItemForm.ComboBoxEdit1.Text > 0 Then
                                grams = 1000 * ItemForm.ComboBoxEdit1.Text
                            Else
                                grams = 0
                            End If
                            grams = grams + ItemForm.ComboBoxEdit2.Text

                            DSize = ItemForm.TextEdit1.Text
                        End Try

                        SetRowValue(GridView5, colQuantity, DSize)
                        SetRowValue(GridView5, colweightfrommachine, True)

                        ' The display string joins the weight and the measure, for example 1.5 and
                        ' "kg" give "1.5 kg".
                        SetRowValue(GridView5, colposweight, (DSize.ToString & " ") + GridView5.GetFocusedRowCellValue(colmesure))


                    Else
                        Dim DSize As String

                        ' For lines not weighed by machine, the ItemQuantity flyout is prefilled
                        ' with the current quantity. Its text is used however the flyout closes.
                        Dim ItemForm As New ItemQuantity
                        ItemForm.TextEdit1.Text = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)
                        Dim Flyout1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm(), ItemForm)
                        Flyout1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup

                        Flyout1.ShowDialog()
                        DSize = ItemForm.TextEdit1.Text

                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, DSize)

                        ' The measure is appended only when it is not "0", so a quantity of 3 with
                        ' measure "0" shows just "3".
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, DSize.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))


                    End If
                    ' Focus moves to visible column 2 and then column 0, opening the editor each
                    ' time, and UpdateCurrentRow then commits the row's new values. Focus then
                    ' goes back to the search box.
                    GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
                    GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                    GridView5.ShowEditor()

                    GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
                    GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                    GridView5.ShowEditor()
                    GridView5.UpdateCurrentRow()
                    TextEdit2.Focus()
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton11_Click_1(sender As Object, e As EventArgs) Handles SimpleButton11.Click


        Try
            ' Sets the host form's DialogResult to Yes, which the code that showed the form can
            ' read, then shows the welcome alert.
            FindForm.DialogResult = Windows.Forms.DialogResult.Yes
            alert(FindForm, "Welcome to Management", "You're Fliped Into Management Studio For Accounting")
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Uses the shared EditRecordInvoiceID field to pass a value through frmdiscountbig. Before the
    ''' dialog opens it holds the line quantity. The dialog's three total boxes get rate without GST
    ''' times quantity, for example 100 × 3 gives 300.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit6_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit6.ButtonClick
        Dim ItemForm As New frmdiscountbig
        EditRecordInvoiceID = GetRowValue(GridView5, colQuantity)
        ItemForm.ftotal.Text = GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)
        ItemForm.stotal.Text = GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)
        ItemForm.TextEdit3.Text = GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)
        Dim Flyout1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm(), ItemForm)
        Flyout1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
        If Flyout1.ShowDialog = DialogResult.OK Then
            ' On OK, whatever EditRecordInvoiceID holds is divided by the quantity into
            ' GridColumn3. If the dialog left it at 3 with a quantity of 3, the column receives 1.
            ' The editor steps that follow commit the row.
            SetRowValue(GridView5, GridColumn3, EditRecordInvoiceID / GetRowValue(GridView5, colQuantity))
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()
        End If

    End Sub

    ''' <summary>
    ''' Stores the selected index, 0 to 6, as text under "regposwiprint". For example, index 3
    ''' stores "3". Any other index, such as -1 when nothing is selected, writes nothing.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.SelectedIndex = 0 Then
            setreg(_ProductName, "regposwiprint", "0")
        End If
        If RadioGroup1.SelectedIndex = 1 Then
            setreg(_ProductName, "regposwiprint", "1")
        End If
        If RadioGroup1.SelectedIndex = 2 Then
            setreg(_ProductName, "regposwiprint", "2")
        End If
        If RadioGroup1.SelectedIndex = 3 Then
            setreg(_ProductName, "regposwiprint", "3")
        End If

        If RadioGroup1.SelectedIndex = 4 Then
            setreg(_ProductName, "regposwiprint", "4")
        End If
        If RadioGroup1.SelectedIndex = 5 Then
            setreg(_ProductName, "regposwiprint", "5")
        End If
        If RadioGroup1.SelectedIndex = 6 Then
            setreg(_ProductName, "regposwiprint", "6")
        End If
    End Sub
End Class
