' Adds purchase invoice lines from a scanned barcode and maps Ctrl shortcuts to the form's ribbon
' actions. When Enter is pressed in the barcode box and the validation provider passes, the item
' with that barcode and the current company code is looked up. A new grid row is then filled with
' the item's id, type, HSN/SAC code, quantity 1, rate, discount, description and tax rates, and
' committed. The box is cleared and refocused for the next scan. Exceptions from both handlers are
' appended to a log file in the startup folder's Setting directory.
Imports System.IO
Imports System.Linq
Imports DevExpress.XtraBars.Ribbon
Imports Bunifu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.LookAndFeel
Imports System.Data.Linq.SqlClient


Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Groups an item id, a quantity and an invoice id in one object.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property InvoicrID As Integer
    End Class

#Region "barcode"
    Private Sub txtBorcode_KeyDown(sender As System.Object, e As KeyEventArgs) Handles txtBorcode.KeyDown
        Try
            ' Validation runs when Enter is pressed, so no row is added while a
            ' required field is still failing.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate Then
                If e.KeyCode = Keys.Enter Then
                    ' A new data context is created on each Enter press, so every lookup reads
                    ' current database rows.
                    Dim dbstock As New NewsDBMLDataContext
                    ' The match is on the exact box text and the current company, and
                    ' FirstOrDefault takes one row if several items share a barcode.
                    Dim barcodeItem = (From p In dbstock.Itemslinqtables Where p.SKU_Barcode = txtBorcode.Text And p.Company_Code = _CompanyCode Select p).FirstOrDefault

                    If barcodeItem IsNot Nothing Then

                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, barcodeItem.id)
                        SetRowValue(GridView1, colType, barcodeItem.Type)
                        Try
                            ' A missing or default expiry date skips the warning. Any exception
                            ' here is swallowed, so the row is still filled.
                            If Not barcodeItem.ExpireDate.Value = Nothing Then
                                If Now >= Convert.ToDateTime(barcodeItem.ExpireDate) Then
                                    Msg("W:Item Date expired")
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        SetRowValue(GridView1, colhsn_sac, barcodeItem.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        Try
                            If barcodeItem.Purchase_Include_Tax = True Then
                                Dim priceWithoutTax As Double = 0
                                Dim purchaseRate As Double = 0
                                ' The tax-inclusive price is divided back to its pre-tax amount
                                ' using the IGST rate. For example, a price of 118 at 18% IGST
                                ' gives 118 / 1.18 = 100.
                                priceWithoutTax = Convert.ToDouble(barcodeItem.Purchase_Price) / (1 + (Convert.ToDouble(barcodeItem.IGST) / 100))
                                ' The quantity is 1 at this point, so the rate is the discount
                                ' cell plus the pre-tax price, rounded to two places. The discount
                                ' cell is read here before it is set from the item further down.
                                purchaseRate = Math.Round((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + priceWithoutTax, 2)
                                SetRowValue(GridView1, col1rate, purchaseRate.ToString)
                                Dim purchaseRateText As String = purchaseRate.ToString
                                alert(Me, "Purchase value included", "This item current price is " & barcodeItem.Purchase_Price.ToString & ". But now it is " & purchaseRateText)
                            Else


                                ' Convert.ToString returns an empty string for a null price, so an
                                ' item with no price gets a rate of 0.
                                Dim priceText As String = Convert.ToString(barcodeItem.Purchase_Price)
                                If priceText = "" Then
                                    SetRowValue(GridView1, col1rate, 0.0)
                                Else
                                    SetRowValue(GridView1, col1rate, barcodeItem.Purchase_Price)
                                End If
                            End If
                        Catch ex As Exception
                            ' If the tax-inclusive calculation throws, the row falls back to the
                            ' stored price, with 0 when the price is null.
                            Dim priceText As String = Convert.ToString(barcodeItem.Purchase_Price)
                            If priceText = "" Then
                                SetRowValue(GridView1, col1rate, 0.0)
                            Else
                                SetRowValue(GridView1, col1rate, barcodeItem.Purchase_Price)
                            End If
                        End Try

                        Dim discountText As String = Convert.ToString(barcodeItem.Discount)
                        If discountText = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, barcodeItem.Discount)
                        End If

                        SetRowValue(GridView1, colDescription, barcodeItem.Description)
                        ' A visible IGST column selects the single IGST rate and zeroes CGST and
                        ' SGST. Otherwise IGST is zeroed and the CGST/SGST pair is filled.
                        If colIGST.Visible = True Then
                            Dim igstRate As Double = Convert.ToDouble(barcodeItem.IGST)
                            ' The string literal is converted to a number for this comparison, so
                            ' the test is for a zero rate.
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
                        ' CESS is filled in both tax modes, with 0 for a zero rate.
                        Dim cessRate As Double = Convert.ToDouble(barcodeItem.CESS)
                        If cessRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, barcodeItem.CESS)
                        End If
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' Opening the editor on the third visible column and then on the first,
                        ' before UpdateCurrentRow, commits the new row to the grid. This needs at
                        ' least three visible columns.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()
                        ' Clearing and refocusing the box lets the next scan start immediately,
                        ' whether or not the barcode was found.
                        txtBorcode.Text = ""
                        txtBorcode.Focus()
                    Else
                        Msg("BarCode Not Found")
                        txtBorcode.Text = ""
                        txtBorcode.Focus()
                    End If
                End If
            Else
                Msg("Fill Data")
            End If
        Catch ex As Exception
            ' Errors are appended to the log file under the startup folder and shown.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " New Purchase txtborcode.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub
#End Region

#Region "key events"

    ''' <summary>
    ''' Handles Ctrl+S, Ctrl+X (close), Ctrl+B and Ctrl+I. A form receives key presses from its
    ''' child controls only when KeyPreview is enabled.
    ''' </summary>
    Private Sub New_Purchase_Invoice_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                ' The ribbon handlers are called with Nothing for both sender and event args, so
                ' they must not rely on either.
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.B Then
                BarButtonItem2_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.I Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Unlike the barcode handler, errors here are only written to the log and no message
            ' is shown.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " New Purchase MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

#End Region

End Class
