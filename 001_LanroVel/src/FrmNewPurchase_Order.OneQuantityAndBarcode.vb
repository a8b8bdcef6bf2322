' Fills purchase order grid rows one line at a time, either from a scanned barcode or by rewriting
' the focused row from a gross bill amount and a rate. A barcode scan looks up the item for the
' current company, adds a grid row with quantity 1 and copies the item's type, HSN/SAC, discount,
' rate and tax percentages into it. The flyout button later reads those same percentage cells to
' split a bill amount into a taxable value, a discount and per-tax amounts, so a row must carry
' its percentages before it is rewritten. Control-key shortcuts on the form call ribbon item
' handlers. Failures in scanning and in shortcuts are appended to a log file under the startup
' path.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Data.Sql
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.ServiceModel
Imports SuperSocket.ClientEngine
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports System.IO
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Xml.XPath
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Math
Imports System.Drawing.Printing

Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' A line removed from the order: its item, quantity and order id, and the row ID with the
    ''' name of the table that row came from.
    ''' </summary>
    Public Class DeletedList
        Public iID As Integer
        Public itable As String
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property OrderID As Integer
    End Class

#Region "Dummy Events"

    ''' <summary>
    ''' Rewrites the focused row from the flyout's bill amount and rate boxes, and asks for a value
    ''' when either box is blank. Any conversion failure outside the inner Try blocks, such as
    ''' non-numeric text, ends in the "Please Enter valid values." message.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                Dim discount As Double
                Dim taxAmount As Double

                ' The focused row's quantity decides whether the row is rewritten. A row whose
                ' quantity is 0 keeps its values, but the boxes are still cleared and the flyout
                ' is still hidden.
                Dim Qty As Int32 = CType(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"), Int32)
                ' Both entries are read before any cell is written, so text that is no number
                ' leaves the row as it was.
                Dim enteredBillAmt As Double = Convert.ToDouble(txtBillAmt.Text.ToString())
                Dim enteredRate As Double = Convert.ToDouble(txtRate.Text.ToString())

                ' Visual Basic converts the string "0" to a number here, so this is a numeric test
                ' on Qty.
                If Qty <> "0" Then
                    'set quantity as 1
                    SetRowValue(GridView1, colQuantity, "1")

                    'set total amount
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(enteredBillAmt, 2))

                    'Carry out the taxable value 
                    Dim TaxableAmt As Double = 0

                    ' The bill amount is treated as tax-inclusive and divided by one plus the sum
                    ' of all four percentages. With bill 118, IGST 18 and the others 0, this gives
                    ' 118 / 1.18 = 100.
                    TaxableAmt = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + (((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")))) / 100))

                    ' The "F" format stores the value with two decimals. The steps below read it
                    ' back from the cell, so they use this rounded figure.
                    SetRowValue(GridView1, colTaxableValues, TaxableAmt.ToString("F"))

                    ' The entered rate becomes the per-unit rate, and the discount below is
                    ' measured against it.
                    SetRowValue(GridView1, col1rate, Math.Round(enteredRate, 2))
                    discount = 0
                    'set discount
                    discount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    ' The discount is the entered rate minus the taxable value, both read back
                    ' from the row. A rate of 120 against a taxable value of 100.00 gives 20.00.
                    ' It is written as both the per-unit and the total discount because quantity
                    ' is now 1.
                    SetRowValue(GridView1, col1discount, discount)
                    SetRowValue(GridView1, colTotalDiscount, discount)

                    'set igst
                    Try
                        ' Each tax amount is only written when its percentage is non-zero, so a
                        ' zero percentage leaves that amount cell as it was.
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                            taxAmount = 0
                            ' A tax amount is the taxable value times its percentage over 100,
                            ' rounded to two places; taxable 100.00 at IGST 18 gives 18.00.
                            taxAmount = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"))) / 100, 2)
                            SetRowValue(GridView1, colIGSTAmt_, taxAmount)
                        End If
                    Catch ex As Exception
                        ' A failure in one tax step only clears the entry boxes. The later steps
                        ' still run, because the values they need were already read or written.
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    'set cgst
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) <> 0 Then
                            taxAmount = 0
                            taxAmount = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100, 2)
                            SetRowValue(GridView1, colCGSTAmt_, taxAmount)
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    'set sgst
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                            taxAmount = 0
                            taxAmount = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))) / 100, 2)
                            SetRowValue(GridView1, colSGSTAmt_, taxAmount)
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    'set cess
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) <> 0 Then
                            taxAmount = 0
                            taxAmount = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))) / 100, 2)
                            SetRowValue(GridView1, colCESSAmt_, taxAmount)
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try


                    Dim lineTotal As Double
                    Try
                        ' This sum replaces the bill amount written earlier with the taxable value
                        ' plus all four tax amounts, so 100.00 + 18.00 gives 118.00. If the sum
                        ' fails, the bill amount stays in the cell.
                        lineTotal = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, lineTotal)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Commits the edited cells to the focused row before the boxes are cleared.
                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
                ' These lines run whether or not the row was rewritten, so the flyout always
                ' closes empty after a valid entry.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception
            MessageBox.Show("Please Enter valid values.")
        End Try
    End Sub

    ''' <summary>
    ''' Turns a scanned barcode into a new order line each time Enter is pressed. Keys other than
    ''' Enter pass the first test without validation and then do nothing.
    ''' </summary>
    Private Sub txtBorcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBorcode.KeyDown
        Try
            ' Validation must pass before Enter is handled; on failure the user is asked to fill
            ' data.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext

                    ' Matches on SKU_Barcode and the form's _CompanyCode. FirstOrDefault takes the
                    ' first of any duplicates and yields Nothing when no item matches.
                    Dim barcodeItem = (From i In db.Itemslinqtables Where i.SKU_Barcode = txtBorcode.Text And i.Company_Code = _CompanyCode).FirstOrDefault

                    If barcodeItem IsNot Nothing Then

                        ' AddNewRow focuses a new row, and the writes below fill that row.
                        GridView1.AddNewRow()

                        SetRowValue(GridView1, colItem, barcodeItem.id)
                        SetRowValue(GridView1, colType, barcodeItem.Type)
                        Try
                            ' An expired item only raises a warning and is still added. Any error
                            ' while checking the expiry date is swallowed by the empty Catch.
                            If barcodeItem.ExpireDate <> "" Then

                                If Now() >= barcodeItem.ExpireDate Then
                                    Msg("W:Item Date expired")
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, barcodeItem.HSN_SAC)

                        SetRowValue(GridView1, colQuantity, 1)
                        ' Convert.ToString turns a Nothing discount into an empty string, so an
                        ' item with no discount gets 0.
                        Dim discountText = Convert.ToString(barcodeItem.Discount)


                        If discountText = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, barcodeItem.Discount)
                        End If

                        Try
                            ' For a tax-inclusive purchase price, the rate is rebuilt as the
                            ' pre-tax price plus the discount times the quantity. The discount is
                            ' added because it is later subtracted back out of the rate.
                            If barcodeItem.Purchase_Include_Tax = True Then

                                Dim purchaseRate As Double = 0
                                Dim priceWithoutTax As Double = 0

                                priceWithoutTax = 0
                                purchaseRate = 0

                                ' Only the IGST percentage is removed here, whichever tax columns
                                ' the row later shows. A price of 118 at IGST 18 gives 100.
                                priceWithoutTax = Convert.ToDouble(barcodeItem.Purchase_Price) / (1 + Convert.ToDouble(barcodeItem.IGST) / 100)

                                ' With that pre-tax price of 100, a discount of 5 and quantity 1,
                                ' the rate is 105.00.
                                purchaseRate = Math.Round(((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + priceWithoutTax), 2)

                                SetRowValue(GridView1, col1rate, purchaseRate.ToString())

                                Dim purchaseRateText As String = purchaseRate.ToString()

                                ' Tells the user the item's stored price and the rate actually
                                ' written to the row.
                                alert(Me, "Purchase value included", "This item current price is " & barcodeItem.Purchase_Price.ToString() & ". But now it is " & purchaseRateText)
                            Else
                                Dim priceText = Convert.ToString(barcodeItem.Purchase_Price)
                                If priceText = "" Then
                                    SetRowValue(GridView1, col1rate, 0.0)
                                Else
                                    SetRowValue(GridView1, col1rate, barcodeItem.Purchase_Price)
                                End If
                            End If
                        Catch ex As Exception
                            ' If the tax-inclusive conversion throws, the stored purchase price is
                            ' used unchanged, or 0 when it is missing.
                            Dim priceText = Convert.ToString(barcodeItem.Purchase_Price)
                            If priceText = "" Then
                                SetRowValue(GridView1, col1rate, 0.0)
                            Else
                                SetRowValue(GridView1, col1rate, barcodeItem.Purchase_Price)
                            End If
                        End Try

                        SetRowValue(GridView1, colDescription, barcodeItem.Description)

                        ' The IGST column's visibility selects the tax scheme. When it is shown,
                        ' only IGST is copied and CGST and SGST are zeroed; otherwise IGST is
                        ' zeroed and CGST and SGST are copied from the item.
                        If colIGST.Visible Then
                            Dim igstRate As Double = Convert.ToDouble(barcodeItem.IGST)
                            ' The string "0.00" is converted to a Double before the comparison, so
                            ' this tests for a zero rate.
                            If igstRate = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, barcodeItem.IGST)
                            End If

                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)

                            Dim cgstRate As Double = Convert.ToDouble(barcodeItem.CGST)
                            If cgstRate = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, barcodeItem.CGST)
                            End If

                            Dim sgstRate As Double = Convert.ToDouble(barcodeItem.SGST)
                            If sgstRate = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, barcodeItem.SGST)
                            End If
                        End If

                        ' Cess is copied in both tax schemes.
                        Dim cessRate As Double = Convert.ToDouble(barcodeItem.CESS)
                        If cessRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, barcodeItem.CESS)
                        End If

                        ' Opens an editor on the third visible column and then on the first,
                        ' leaving the first visible column of the new row in edit mode.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()



                        ' Commits the new row, then empties and refocuses the barcode box so the
                        ' next scan starts clean.
                        GridView1.UpdateCurrentRow()
                        txtBorcode.Text = ""
                        txtBorcode.Focus()
                    Else
                        Msg("BarCode Not Found")
                    End If
                End If
            Else
                Msg("Fill Data")
            End If
        Catch ex As Exception
            ' Errors are appended to log.txt in the Setting folder under the startup path and
            ' shown.
            Dim path1 As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            ' Appends a header, the exception text and the part of the stack trace from its last
            ' "c" onward, then shows the message.
            File.AppendAllText(path1, Environment.NewLine & " New Purchase  Order txtborcode.KeyDown " & Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub FrmNewPurchase_Order_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                BarButtonItem1_ItemClick(Nothing, Nothing)
            End If
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
            If e.Control AndAlso e.KeyCode = Keys.B Then
                BarButtonItem2_ItemClick(Nothing, Nothing)
            End If

            If e.Control AndAlso e.KeyCode = Keys.I Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Shortcut errors are only logged and are never shown to the user.
            Dim path1 As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(path1, Environment.NewLine & " New Purchase Order MyBase.KeyDown " & Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#End Region

End Class
