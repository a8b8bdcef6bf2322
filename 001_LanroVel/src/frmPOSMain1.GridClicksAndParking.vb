' Handles the point-of-sale screen's product filter buttons and bill-grid clicks, stores a print
' choice, and parks the current bill in the database so it can be listed later. Clicking the
' weight cell of a bill row in GridView5 either takes a value from serialtohere or asks the user
' through a flyout dialog, then writes the quantity and a weight label back into the row.
' SimpleButton3_Click drives parking: it asks for a name into CustomerNm, calls save_Park, and
' clears the bill only when save_Park has set parkSaved. save_Park writes one Park header and one
' Park_List1 row per grid row under one transaction, linked by the code from GETCODE_Park.
Imports System.Data.SqlClient
Imports System.Configuration
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout.Customization
Imports System.IO
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports DevExpress.XtraNavBar
Imports System.Data.OleDb
Imports System.Threading.Thread
Imports System.Threading.WaitHandle
Imports Bunifu
Imports DevExpress.XtraRichEdit

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Only the glyph button acts. The editor text is emptied, and the Tag column filter on
    ''' TileView1, 3, 4 and 5 is replaced by the same fixed LIKE criterion. An exception is
    ''' swallowed, and it leaves the remaining views in that order unchanged.
    ''' </summary>
    Private Sub GridLookUpEdit4_Properties_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GridLookUpEdit4.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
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
    ''' Same steps as the Tag handler, applied to the Brand column of the four tile views.
    ''' </summary>
    Private Sub GridLookUpEdit2_Properties_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GridLookUpEdit2.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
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
    ''' Same steps as the Tag handler, applied to the Product Type column of the four tile views.
    ''' </summary>
    Private Sub GridLookUpEdit3_Properties_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GridLookUpEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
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

    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only clicks in the posweight column act. The colweightfrommachine cell, compared as the text
    ''' "True", chooses between a weight read and a plain quantity prompt.
    ''' </summary>
    Private Sub GridView5_RowCellClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView5.RowCellClick
        If e.Column.FieldName = "posweight" Then
            If (GridView5.GetFocusedRowCellValue(Me.colweightfrommachine)).ToString = "True" Then
                Dim a As Double
                Try
                    ' If serialtohere returns, its value becomes the quantity directly, and the
                    ' dialog below is shown only when it throws.
                    a = serialtohere()
                Catch ex As Exception
                    ' frmCustomWeightAsk is built with the row's measure and prefilled with the
                    ' current quantity, then shown modally as a flyout over the parent form.
                    Dim weightAsk As New frmCustomWeightAsk((GridView5.GetFocusedRowCellValue(Me.colmesure)).ToString)
                    weightAsk.TextEdit1.Text = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, Me.colQuantity)
                    Dim f As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, weightAsk)
                    f.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Office2013
                    f.ShowDialog()
                    Dim b As Integer
                    ' b is ComboBoxEdit1 times 1000 plus ComboBoxEdit2, so 2 and 350 give 2350.
                    ' The comparison and sum use VB's implicit text-to-number conversion, and
                    ' because this runs inside the Catch, non-numeric text throws out of the
                    ' handler.
                    If weightAsk.ComboBoxEdit1.Text > 0 Then
                        b = (1000 * weightAsk.ComboBoxEdit1.Text)
                    Else
                        b = 0
                    End If
                    b = b + weightAsk.ComboBoxEdit2.Text
                    ' The quantity written back comes from the dialog's TextEdit1, converted
                    ' implicitly to Double.
                    a = weightAsk.TextEdit1.Text
                End Try
                ' On this path the row gets the quantity, the flag set to True, and a label made
                ' of value, space and measure, so 1.25 with measure kg gives "1.25 kg".
                SetRowValue(GridView5, Me.colQuantity, a)
                SetRowValue(GridView5, Me.colweightfrommachine, True)
                SetRowValue(GridView5, Me.colposweight, a.ToString + " " + (GridView5.GetFocusedRowCellValue(Me.colmesure)))
            Else
                ' Rows not flagged for machine weight get an ItemQuantity prompt prefilled with
                ' the current quantity.
                Dim quantityAsk As New ItemQuantity
                quantityAsk.TextEdit1.Text = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, Me.colQuantity)
                Dim f As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, quantityAsk)
                f.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Office2013
                f.ShowDialog()
                Dim a As String = quantityAsk.TextEdit1.Text
                Me.GridView5.SetRowCellValue(Me.GridView5.FocusedRowHandle, Me.colQuantity, a)
                ' The measure is appended only when it is not the text "0", so quantity 3 with
                ' measure "0" shows "3", and with "pcs" shows "3 pcs".
                Me.GridView5.SetRowCellValue(Me.GridView5.FocusedRowHandle, Me.colposweight, a.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, Me.colmesure).ToString <> "0", " " + (GridView5.GetRowCellValue(GridView5.FocusedRowHandle, Me.colmesure)), ""))
            End If
            ' Focus moves to visible column 2 and then to column 0, opening an editor each time.
            ' UpdateCurrentRow then commits the edits to the bound row before focus returns to
            ' TextEdit2.
            Me.GridView5.FocusedRowHandle = Me.GridView5.FocusedRowHandle
            Me.GridView5.FocusedColumn = Me.GridView5.VisibleColumns(2)
            Me.GridView5.ShowEditor()

            Me.GridView5.FocusedRowHandle = Me.GridView5.FocusedRowHandle
            Me.GridView5.FocusedColumn = Me.GridView5.VisibleColumns(0)
            Me.GridView5.ShowEditor()
            Me.GridView5.UpdateCurrentRow()
            Me.TextEdit2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' If the host form was shown modally, setting its DialogResult to Yes closes it with that
    ''' result. The alert is shown over the same form.
    ''' </summary>
    Private Sub SimpleButton11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton11.Click
        Me.FindForm.DialogResult = DialogResult.Yes
        alert(Me.FindForm, "Welcome to Management", "You're Fliped Into Management Studio For Accounting")
    End Sub

    ''' <summary>
    ''' Opens frmdiscountbig with all three of its boxes seeded with the line amount, rate without
    ''' GST times quantity, so 50 times 4 gives 200.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit6_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit6.ButtonClick
        Dim a As New frmdiscountbig
        ' EditRecordInvoiceID is seeded with the row quantity before the dialog runs, and its
        ' value after the dialog is used below.
        EditRecordInvoiceID = GetRowValue(GridView5, colQuantity)
        a.ftotal.Text = (GetRowValue(GridView5, colWithoutGSTRate_New)) * GetRowValue(GridView5, colQuantity)
        a.stotal.Text = (GetRowValue(GridView5, colWithoutGSTRate_New)) * GetRowValue(GridView5, colQuantity)
        a.TextEdit3.Text = (GetRowValue(GridView5, colWithoutGSTRate_New)) * GetRowValue(GridView5, colQuantity)
        Dim flyoutDialog As DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, a)
        flyoutDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Office2013
        Dim result As DialogResult = flyoutDialog.ShowDialog()
        ' Any result other than OK leaves the row unchanged.
        If result = DialogResult.OK Then
            ' The value EditRecordInvoiceID holds when the dialog returns OK is divided by the row
            ' quantity and stored in GridColumn3, so 40 with quantity 4 gives 10.
            SetRowValue(GridView5, GridColumn3, EditRecordInvoiceID / GetRowValue(GridView5, colQuantity))
            Me.GridView5.FocusedRowHandle = Me.GridView5.FocusedRowHandle
            Me.GridView5.FocusedColumn = Me.GridView5.VisibleColumns(2)
            Me.GridView5.ShowEditor()
            Me.GridView5.UpdateCurrentRow()

        End If

    End Sub

    ''' <summary>
    ''' Stores the selected index 0 to 5 as text under the regposwiprint setting for _ProductName.
    ''' Any other index, including -1 when nothing is selected, writes nothing.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RadioGroup1.SelectedIndexChanged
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

    End Sub


    ''' <summary>
    ''' Set only by save_Park, and read by SimpleButton3_Click right after the call.
    ''' </summary>
    Private parkSaved As Boolean

    Sub save_Park()
        ' It is reset first so that a failure anywhere below leaves it False.
        parkSaved = False
        Try
            Dim A As New DataClasses1DataContext
            Try

                Dim InvoiceCode As Integer
                ' This code becomes both the header's Invoice_ID and each line's Invoice_Code,
                ' which is what links lines to their header.
                InvoiceCode = GETCODE_Park()
                Try
                    ' Pending edits in the Company binding are saved first. A failure here is
                    ' logged and shown but does not stop the park save.
                    Me.Validate()
                    Me.CompanyBindingSource.EndEdit()
                    Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                Catch ex As Exception
                    ' The log keeps the message plus the stack trace from its last letter c
                    ' onward. If no c were found, Substring(-1) would throw inside this Catch and
                    ' reach the outer handler.
                    System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "Pos Save1" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                    ErrorMessage(ex)
                End Try
                Dim newJVMails As New Park
                With newJVMails

                    .Company_Code = _CompanyCode
                    ' Invoice and grand totals both subtract the number Val reads from
                    ' LabelControl12, which is 0 for non-numeric text, so a 500 total and label
                    ' "20" give 480.
                    .Total_Invoice = GetTotal(Me.colTotalAmt_) - Val(Me.LabelControl12.Text)
                    .Total_Discount = GetTotal(Me.colTotalDiscount)
                    .Total_Taxable = GetTotal(Me.colTaxableValues)
                    ' Total tax is the sum of the four tax column totals, and each total is also
                    ' stored in its own field.
                    .Total_Tax = GetTotal(Me.colIGSTAmt_) + GetTotal(Me.colSGSTAmt_) + GetTotal(Me.colCGSTAmt_) + GetTotal(Me.colCESSAmt_)
                    .Total_IGST = GetTotal(Me.colIGSTAmt_)
                    .Total_CGST = GetTotal(Me.colCGSTAmt_)
                    .Total_CESS = GetTotal(Me.colCESSAmt_)
                    .Total_SGST = GetTotal(Me.colSGSTAmt_)
                    .Grand_Total = GetTotal(Me.colTotalAmt_) - Val(Me.LabelControl12.Text)
                    .Invoice_ID = InvoiceCode
                    .Business_Name = CustomerNm
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName

                End With

                ' The connection is opened explicitly so that the transaction set on the data
                ' context covers both SubmitChanges calls.
                A.Connection.Open()
                A.Transaction = A.Connection.BeginTransaction()
                A.Parks.InsertOnSubmit(newJVMails)
                ' The header is submitted on its own before any line, inside one transaction
                ' that is committed only after the last line.
                A.SubmitChanges()
                '<-----------------------------------SECOND TABLE BILL LIST--------------------------------------------------------->
                For i As Integer = 0 To Me.GridView5.DataRowCount - 1
                    ' The item cell is converted to Integer, so a non-numeric item throws and the
                    ' transaction is never committed.
                    Dim TPIN As Integer = Me.GridView5.GetRowCellValue(i, Me.colItem)
                    Dim qty As Double = Me.GridView5.GetRowCellValue(i, colQuantity)
                    Dim w As New Park_List1
                    With w
                        .Item = Convert.ToString(Me.GridView5.GetRowCellValue(i, Me.colItem))
                        .Type = Convert.ToString(Me.GridView5.GetRowCellValue(i, Me.colType))
                        .HSN_SAC = Convert.ToString(Me.GridView5.GetRowCellValue(i, Me.GridColumn1))
                        .Saving = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colWithoutGSTRate_New))
                        .Quantity = qty
                        ._1_Rate = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.GridColumn2))
                        ._1_Discount = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.GridColumn3))
                        .Total_Discount = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colTotalDiscount))
                        .Taxable_Values = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colTaxableValues))
                        .CGST = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colCGST))
                        .CGST_Amt_ = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colCGSTAmt_))
                        .SGST = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colSGST))
                        .SGST_Amt_ = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colSGSTAmt_))
                        .IGST = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colIGST))
                        .IGST_Amt_ = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colIGSTAmt_))
                        .CESS = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colCESS))
                        .CESS_Amt_ = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colCESSAmt_))
                        .Total_Amt_ = Convert.ToDouble(Me.GridView5.GetRowCellValue(i, Me.colTotalAmt_))
                        .Company_Code = _CompanyCode
                        .Invoice_Code = InvoiceCode
                        .mesure = Convert.ToString(Me.GridView5.GetRowCellValue(i, Me.colmesure))


                    End With
                    A.Park_List1s.InsertOnSubmit(w)
                    ' Lines are queued here and submitted together after the loop, so either all
                    ' lines are saved or none are.

                Next
                A.SubmitChanges()
                ' parkSaved becomes True only after this commit succeeds.
                A.Transaction.Commit()
                parkSaved = True

            Catch ex As Exception
                ' Insert or commit errors are logged and shown. The transaction stays uncommitted,
                ' and the Finally closes the connection.
                System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "Pos Save Park 2" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            Finally
                A.Connection.Close()
            End Try
        Catch ex As Exception
            ' This outer handler logs ex.ToString rather than only the message and shows nothing
            ' to the user.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "Pos Save Park " & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click 'Park Invoice
        'take order
        Try
            ' An empty bill grid makes the button do nothing.
            If Me.GridView5.DataRowCount <> 0 Then
                ' globalchangenames is False while the name dialog and the save run. An exception
                ' before the restore leaves it False.
                globalchangenames = False
                Dim parkname As New FrmPark_Invoice

                Dim FlyoutDialog = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, parkname)
                FlyoutDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Office2013
                FlyoutDialog.ShowDialog()
                ' The typed name is taken however the dialog was closed and becomes the header's
                ' Business_Name.
                CustomerNm = parkname.TextEdit1.Text

                save_Park()

                globalchangenames = True
                ' The current bill is emptied only after save_Park returns. save_Park handles its
                ' own errors, so the bill is cleared only if saving succeeded.
                If parkSaved Then
                    Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
                    rr()
                End If

                ' CustomerNm is cleared whether or not the save succeeded.
                CustomerNm = ""

            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "POS Take Order" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    ''' <summary>
    ''' Shows Panel1 filled with the Park rows for this company, counter and user, and disables the
    ''' other panels until SimpleButton12 re-enables them.
    ''' </summary>
    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Panel1.Visible = True
            Me.ParkTableAdapter.FillBy1(Me.DrateNex_OfficeDataSet.Park, _CompanyCode, GblCounterName, _UserName)

            Panel1.BringToFront()
            Me.PanelControl3.Enabled = False
            Me.PanelControl1.Enabled = False
            Me.PanelControl12.Enabled = False
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "POS Parkes Invoice" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    Private Sub SimpleButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton12.Click
        Panel1.Visible = False
        Me.PanelControl12.Enabled = True
        Me.PanelControl3.Enabled = True
        Me.PanelControl1.Enabled = True
    End Sub
    ''' <summary>
    ''' Centres Panel1, PnlPaymentOption and PanelControl6 in the control, 20 pixels above centre,
    ''' so width 1000 and panel width 400 give Left 300. The Double result is rounded when assigned.
    ''' </summary>
    Private Sub frmPOSMainScreen_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        Me.Panel1.Left = Me.Size.Width / 2 - Me.Panel1.Size.Width / 2
        Me.Panel1.Top = Me.Size.Height / 2 - Me.Panel1.Size.Height / 2 - 20
        Me.PnlPaymentOption.Left = Me.Size.Width / 2 - Me.PnlPaymentOption.Size.Width / 2
        Me.PnlPaymentOption.Top = Me.Size.Height / 2 - Me.PnlPaymentOption.Size.Height / 2 - 20
        Me.PanelControl6.Left = Me.Size.Width / 2 - Me.PanelControl6.Size.Width / 2
        Me.PanelControl6.Top = Me.Size.Height / 2 - Me.PanelControl6.Size.Height / 2 - 20
    End Sub


    ''' <summary>
    ''' Double-clicking only shows Panel2, and btnClose hides it again.
    ''' </summary>
    Private Sub RepUnPark_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepUnPark.DoubleClick

        Panel2.Visible = True

    End Sub


    Private Sub SimpleButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Panel2.Visible = False
    End Sub

End Class
