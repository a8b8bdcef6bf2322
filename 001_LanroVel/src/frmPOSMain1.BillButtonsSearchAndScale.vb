' Drives the point-of-sale screen's bill buttons, product search and weighing-scale input.
' Discount entry writes OverAllDiscount on the current SaleInvoiceBindingSource row and shows it
' in LabelControl12. LabelControl12's TextChanged, like LabelControl8's, reruns
' gettingoverallvalues, which rebuilds the payable amount in LabelControl10 and RoundUpValue.
' Lookup and text edits set column filters on the four tile views, while barcode entry and
' belvivex briefly replace a tile view's filter, fire its ItemPress handler, then restore the
' saved filter. SimpleButton9 starts a fresh invoice row and is also run once by Timer1, and
' serialtohere reads a stable integer from a serial port.
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraGrid.Views.Base
Imports Bunifu.Framework.Lib
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.LookAndFeel
Imports Newtonsoft.Json
Imports WebSocket4Net
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Windows
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Opens ItemQuantity as a modal popup relabelled for discount entry; whatever its TextEdit1
    ''' holds after it closes is written to OverAllDiscount.
    ''' </summary>
    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim frm As New ItemQuantity
        frm.LabelControl3.Text = "Discount"
        Dim flyoutDialog As New FlyoutDialog(Me.FindForm(), frm)
        flyoutDialog.Properties.Style = FlyoutStyle.Popup
        flyoutDialog.ShowDialog()
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount", frm.TextEdit1.Text)
        ' The text gets .00 only when the value has no decimal point, so 50 shows as 50.00 while
        ' 12.5 stays 12.5. Setting this label fires LabelControl12_TextChanged, which recomputes
        ' the totals.
        LabelControl12.Text = IIf(GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString.Contains("."), GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString, GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString & ".00")
    End Sub
    ''' <summary>
    ''' Computes the payable amount as the LabelControl8 total minus the LabelControl12 discount.
    ''' Any label that does not parse as a number counts as 0.
    ''' </summary>
    Sub gettingoverallvalues()
        Dim OVERALLDISC As Double
        Dim TOTALTAXAMT As Double
        Dim TOTALAMT As Double

        Try
            TOTALAMT = Convert.ToDouble(LabelControl6.Text)
        Catch ex As Exception
            TOTALAMT = 0
        End Try
        Try
            TOTALTAXAMT = Convert.ToDouble(LabelControl8.Text)
        Catch ex As Exception
            TOTALTAXAMT = 0
        End Try
        Try
            OVERALLDISC = Convert.ToDouble(LabelControl12.Text)
        Catch ex As Exception
            OVERALLDISC = 0
        End Try

        ' The unrounded difference is written first, padded with .00 when whole, because the next
        ' step reads the fraction digits from this label's text.
        LabelControl10.Text = IIf((TOTALTAXAMT - OVERALLDISC).ToString.Contains("."), (TOTALTAXAMT - OVERALLDISC).ToString, (TOTALTAXAMT - OVERALLDISC).ToString & ".00")
        Dim asdf As String
        ' If the slice or the conversion fails, the empty Catch leaves RoundUpValue as it was.
        Try
            ' The two characters after the point become RoundUpValue. For "1099.75" that is 75,
            ' and for "1100.00" it is 0. With one decimal digit, a trailing 0 is added, so "1180.5"
            ' gives 50.
            asdf = (LabelControl10.Text & "0").Substring(LabelControl10.Text.IndexOf(".") + 1, 2)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "RoundUpValue", Convert.ToInt32(asdf))
        Catch ex As Exception

        End Try

        ' Replaces the label with a whole number. Convert.ToInt32 on a Double rounds half to even,
        ' so 1099.75 shows 1100, 1180.5 shows 1180 and 1181.5 shows 1182.
        Try
            LabelControl10.Text = Convert.ToInt32(Convert.ToDouble(IIf((TOTALTAXAMT - OVERALLDISC).ToString.Contains("."), (TOTALTAXAMT - OVERALLDISC).ToString, (TOTALTAXAMT - OVERALLDISC).ToString & ".00"))).ToString
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Empty, so a change to LabelControl6 alone does not rerun gettingoverallvalues.
    ''' </summary>
    Private Sub LabelControl6_TextChanged(sender As Object, e As EventArgs) Handles LabelControl6.TextChanged

    End Sub

    Private Sub LabelControl8_TextChanged(sender As Object, e As EventArgs) Handles LabelControl8.TextChanged
        gettingoverallvalues()
    End Sub

    Private Sub LabelControl12_TextChanged(sender As Object, e As EventArgs) Handles LabelControl12.TextChanged
        gettingoverallvalues()
    End Sub

    ''' <summary>
    ''' Barcode entry. Nothing happens while the box is empty, and Enter looks the code up among
    ''' TileView1's items.
    ''' </summary>
    Private Sub TextEdit2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit2.KeyDown
        If TextEdit2.Text = "" Then
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            Dim FinalStr As String
            Dim currentfilter As String = TileView1.ActiveFilterString

            FinalStr = TextEdit2.Text
            ' Text before the first * is the barcode, so for 8901234*3 strarr(0) is 8901234 and
            ' strarr(1) is 3. strarr is a class field, so the parts stay readable by other members
            ' until it is cleared below.
            strarr = FinalStr.Split("*"c)
            ' StartsWith matches a prefix, so more than one item can pass the filter. Single
            ' quotes are doubled to keep the filter expression well formed.
            TileView1.ActiveFilterString = "StartsWith([SKU/Barcode], '" + strarr(0).Replace("'", "''") + "')"
            If TileView1.DataRowCount = 0 Then
                Msg("BarCode Item Not Available! Sorry")
            Else
                ' The handler is invoked directly, with Nothing for sender and args, while the
                ' barcode filter is still in place.
                TileView1_ItemPress(Nothing, Nothing)

                TextEdit2.Text = ""
                ' Array.Clear sets each part to Nothing but keeps the array's length.
                Array.Clear(strarr, 0, strarr.Length)
                TextEdit2.Focus()
            End If
            ' The saved filter is put back on both the found and the not-found paths.
            TileView1.ActiveFilterString = currentfilter
        End If
    End Sub
    ''' <summary>
    ''' Removes the selected bill lines from GridView5, then calls rr so it runs on the reduced set
    ''' of rows.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit4_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit4.ButtonClick
        GridView5.DeleteSelectedRows()
        rr()

    End Sub

    Private Sub RepositoryItemButtonEdit5_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit5.ButtonClick
        ' EditRecordID is set from the item of GridView5's current row before the dialog opens.
        ' The four boxes below are filled from the same row.
        EditRecordID = GetRowValue(GridView5, colItem)
        Dim frm As New itemdetails

        frm.TextEdit15.Text = GetRowValue(GridView5, colGSTDiscount)
        frm.TextEdit16.Text = GetRowValue(GridView5, GridColumn2)
        frm.TextEdit17.Text = GetRowValue(GridView5, GridColumn9)
        frm.TextEdit18.Text = GetRowValue(GridView5, colTaxableValues)

        Dim flyoutDialog As New FlyoutDialog(Me.FindForm(), frm)
        flyoutDialog.Properties.Style = FlyoutStyle.Default

        ' The dialog is modal, and nothing is read back from it here.
        flyoutDialog.ShowDialog()

    End Sub

    ''' <summary>
    ''' Starts a new invoice. The item list table is cleared before AddNew, so the new current row
    ''' begins with no lines. Its ID then comes from GETCODE, and both dates are set to now.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Try
            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            Me.SaleInvoiceBindingSource.AddNew()

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", GETCODE())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice Date]", Now)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Due Date]", Now)

            Dim db As New DataClasses1DataContext
            ' Takes the first business of the current company whose user name or business name is
            ' Visitor. FirstOrDefault yields 0 when there is none, and LookUpEdit1 then keeps its
            ' value.
            Dim RecID As Integer = (From i In db.linqBusinesses
                                   Where (i.User_Name = "Visitor" OrElse i.Business_Name = "Visitor") _
                                       AndAlso i.Company_Code = _CompanyCode
                                   Select i.id).FirstOrDefault()

            If RecID <> 0 Then
                LookUpEdit1.EditValue = RecID
            End If

        Catch ex As Exception
            ' A failure is appended to Setting\log.txt under the startup path instead of being
            ' shown, with the stack trace cut from its last c.
            Dim objWriter As New System.IO.StreamWriter(Application.StartupPath + "\\Setting\\log.txt", True)
            objWriter.WriteLine(Environment.NewLine & "POS SimpleButton9.Click" & Environment.NewLine & "" + ex.Message.ToString + "" + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            objWriter.Close()
        End Try

    End Sub


    Private Sub PanelControl4_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl4.Paint
        ControlPaint.DrawBorder(e.Graphics, PanelControl4.ClientRectangle, Color.Silver, ButtonBorderStyle.Solid)
    End Sub

    Private Sub SimpleButton6_Click_2(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Shows one popup with the IGST, CGST, SGST and CESS columns, each summed by GetTotal, and
        ' a single OK button.
        Dim action As New FlyoutAction With {
            .Caption = "Tax Details!",
            .Description = "IGST " & GetTotal(colIGSTAmt_).ToString & _
                            vbNewLine & _
                            "CGST " & GetTotal(colCGSTAmt_).ToString & _
                            vbNewLine & _
                            "SGST " & GetTotal(colSGSTAmt_).ToString & _
                            vbNewLine & _
                            "CESS " & GetTotal(colCESSAmt_).ToString
        }

        action.Commands.Add(New FlyoutCommand() With {
            .Text = "OK",
            .Result = DialogResult.Yes})

        Dim settings As New FlyoutProperties With {
            .ButtonSize = New Size(100, 40),
            .Style = FlyoutStyle.Popup
        }

        Dim result = FlyoutDialog.Show(Me.FindForm(), action, settings)
    End Sub

    Private Sub GridLookUpEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit3.EditValueChanged
        ' Reloads the brand list for the product type focused in GridView1 and clears the name
        ' search.
        Me.BrandTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Brand, GridView1.GetFocusedRowCellValue(colid2))
        TextEdit1.Text = ""
        ' Each tile view gets the same Product Type column filter, replacing only that column's
        ' filter. If no row is focused, the id is Nothing, ToString throws, and the empty Catch
        ' leaves the filters as they were.
        Try
            TileView1.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " + GridView1.GetFocusedRowCellValue("id").ToString + "")
            TileView3.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " + GridView1.GetFocusedRowCellValue("id").ToString + "")
            TileView4.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " + GridView1.GetFocusedRowCellValue("id").ToString + "")
            TileView5.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " + GridView1.GetFocusedRowCellValue("id").ToString + "")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub GridLookUpEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit2.EditValueChanged
        Try
            ' Same pattern, using the brand focused in GridLookUpEdit2's view.
            TileView1.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " + GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString + "")
            TileView3.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " + GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString + "")
            TileView4.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " + GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString + "")
            TileView5.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " + GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString + "")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clearing ActiveFilterString first drops every existing filter, including product type, brand
    ''' and tag, so a name search runs over all items. Typing rice gives [Item Name] LIKE '%rice%',
    ''' and empty text gives '%%', which matches any non-null name.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            TileView1.ActiveFilterString = ""
            TileView3.ActiveFilterString = ""
            TileView4.ActiveFilterString = ""
            TileView5.ActiveFilterString = ""
            TileView1.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" + TextEdit1.Text + "%'")
            TileView3.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" + TextEdit1.Text + "%'")
            TileView4.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" + TextEdit1.Text + "%'")
            TileView5.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" + TextEdit1.Text + "%'")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds the item focused in GridLookUpEdit1 by narrowing TileView1 to that one id, firing
    ''' TileView1_ItemPress, then restoring the previous filter. There is no Try here, so when no
    ''' row is focused, the exception from ToString leaves this method.
    ''' </summary>
    Sub belvivex()
        Dim currentfilter As String = TileView1.ActiveFilterString
        TileView1.ActiveFilterString = "[id] = " + GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString()

        If TileView1.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            TileView1_ItemPress(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
        TileView1.ActiveFilterString = currentfilter
    End Sub

    ''' <summary>
    ''' Same steps as belvivex, but on TileView3 and its ItemPress handler.
    ''' </summary>
    Sub belvivex1()
        Dim currentfilter As String = TileView3.ActiveFilterString
        TileView3.ActiveFilterString = "[id] = " + GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString()

        If TileView3.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            TileView3_ItemPress(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
        TileView3.ActiveFilterString = currentfilter
    End Sub

    ''' <summary>
    ''' Same steps as belvivex, but on TileView4 and its ItemPress handler.
    ''' </summary>
    Sub belvivex2()
        Dim currentfilter As String = TileView4.ActiveFilterString
        TileView4.ActiveFilterString = "[id] = " + GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString()

        If TileView4.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            TileView4_ItemPress(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
        TileView4.ActiveFilterString = currentfilter
    End Sub

    ''' <summary>
    ''' Enter adds the looked-up item, and focus then returns to the lookup for the next entry.
    ''' </summary>
    Private Sub GridLookUpEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridLookUpEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then
            belvivex()
            Me.GridLookUpEdit1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Both this handler and GridLookUpEdit4's read the tag id from GridView2's focused row.
    ''' </summary>
    Private Sub GridLookUpEdit5_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit5.EditValueChanged
        Try
            TileView1.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " + GridView2.GetFocusedRowCellValue("id").ToString + "")
            TileView3.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " + GridView2.GetFocusedRowCellValue("id").ToString + "")
            TileView4.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " + GridView2.GetFocusedRowCellValue("id").ToString + "")
            TileView5.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " + GridView2.GetFocusedRowCellValue("id").ToString + "")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub GridLookUpEdit4_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit4.EditValueChanged
        Try
            TileView1.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " + GridView2.GetFocusedRowCellValue("id").ToString + "")
            TileView3.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " + GridView2.GetFocusedRowCellValue("id").ToString + "")
            TileView4.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " + GridView2.GetFocusedRowCellValue("id").ToString + "")
            TileView5.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " + GridView2.GetFocusedRowCellValue("id").ToString + "")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the bill. The discount is set to 0, and the label shows 0 without .00, which still
    ''' triggers the recompute. Every GridView5 line is removed, rr runs, and focus returns to
    ''' barcode entry.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount", 0)
        LabelControl12.Text = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString

        GridView5.SelectAll()
        GridView5.DeleteSelectedRows()
        rr()
        TextEdit2.Focus()
    End Sub


    ''' <summary>
    ''' Reads integers, one per line, from COM5 until a stable value appears. Readings fill slots 0
    ''' to 5, and after the sixth only the first and the sixth are compared. For 250, 251, 249, 250,
    ''' 252, 250 it returns 250. For 248 followed by five readings ending in 250, every slot is
    ''' zeroed and six new readings start.
    ''' </summary>
    Private Function serialtohere()
        Dim Serial As IO.Ports.SerialPort = Nothing
        Try
            Dim serialData As String
            Dim count As Integer
            Dim sellocalArray(6) As Integer
            count = -1
            Serial = My.Computer.Ports.OpenSerialPort("COM5")
            ' ReadTimeout is in milliseconds, so if a line does not arrive within 9.6 seconds,
            ' ReadLine throws.
            Serial.ReadTimeout = 9600
            Do
                serialData = Serial.ReadLine()
                If serialData Is Nothing Then
                    Throw New Exception("No")
                End If

                count = count + 1
                ' A line that is not an integer makes CInt throw, which ends the reading.
                sellocalArray(count) = CInt(serialData)
                If count > 4 Then
                    If sellocalArray(0) = sellocalArray(5) Then
                        Return sellocalArray(0)
                    Else
                        sellocalArray(0) = 0
                        sellocalArray(1) = 0
                        sellocalArray(2) = 0
                        sellocalArray(3) = 0
                        sellocalArray(4) = 0
                        sellocalArray(5) = 0
                        count = -1
                    End If
                End If
            Loop
        Catch ex As Exception
            ' Every failure, including port open errors and timeouts, is logged and then rethrown
            ' as a plain Exception whose message is No, so callers get no detail.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw New Exception("No")
        Finally
            ' Finally closes the port on both the return path and the throw path, so it is not
            ' left open.
            If Serial IsNot Nothing Then Serial.Close()
        End Try
    End Function

    Private Sub PictureEdit4_EditValueChanged(sender As Object, e As EventArgs) Handles PictureEdit4.EditValueChanged

    End Sub

    ''' <summary>
    ''' Fires once. It starts a new invoice and then stops itself.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        SimpleButton9_Click(Nothing, Nothing)
        Timer1.Stop()

    End Sub

    Private Sub SimpleButton7_Click_1(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Application.Exit()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        ' Minimizes the form that hosts this control.
        Me.FindForm().WindowState = FormWindowState.Minimized

    End Sub

End Class
