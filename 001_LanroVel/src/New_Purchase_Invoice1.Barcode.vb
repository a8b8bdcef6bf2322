' Turns a scanned barcode into a filled purchase-invoice grid row, and maps form-level Ctrl
' shortcuts to ribbon actions. On Enter, once validation passes, the barcode handler looks up the
' item by SKU barcode and the form's _CompanyCode. It adds a new row to GridView1 and copies item
' fields into it: id, type, HSN/SAC, quantity, discount, rate, description and tax rates. It then
' commits the row and readies txtBorcode for the next scan. Both handlers append failures to
' Setting\log.txt under the startup folder.
Imports DevExpress.XtraEditors.Repository


Imports DevExpress.Utils
Imports DevExpress.Office.Utils
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraPivotGrid
Imports bv = DevExpress.XtraPivotGrid
Imports Newtonsoft.Json.Linq
Imports WebSocket4Net
Imports System.IO
Imports Newtonsoft.Json

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Groups an item id, a quantity and an invoice id (InvoicrID) as plain settable properties.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property InvoicrID As Integer
    End Class

    Private Sub txtBorcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBorcode.KeyDown
        Try
            ' Validation runs when Enter is pressed. When it fails, "Fill Data" is shown instead.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate() Then

                If e.KeyCode = Keys.Enter Then

                    Dim db = New NewsDBMLDataContext()
                    ' When several items share a barcode within the company, FirstOrDefault takes
                    ' the first; when none match it returns Nothing and the not-found branch runs.
                    Dim barcodeItem = (From i In db.Itemslinqtables
                                         Where i.SKU_Barcode = txtBorcode.Text And i.Company_Code = _CompanyCode
                                         Select i).FirstOrDefault()

                    If barcodeItem IsNot Nothing Then
                        ' AddNewRow focuses the grid's new-item row, which UpdateCurrentRow
                        ' commits after all values are written.
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, barcodeItem.id)
                        SetRowValue(GridView1, colType, barcodeItem.Type)

                        ' The expiry check only warns and never blocks the add; any failure
                        ' reading or converting the date is swallowed so filling continues.
                        Try
                            If barcodeItem.ExpireDate.Value <> Nothing AndAlso Now >= Convert.ToDateTime(barcodeItem.ExpireDate) Then
                                Msg("W:Item Date expired")
                            End If
                        Catch ex As Exception

                        End Try
                        SetRowValue(GridView1, colhsn_sac, barcodeItem.HSN_SAC)

                        ' Every scan adds a separate row with quantity 1 rather than raising the
                        ' quantity of an existing row for the same item.
                        SetRowValue(GridView1, colQuantity, 1)
                        Dim discountText As String
                        discountText = Convert.ToString(barcodeItem.Discount)

                        If discountText = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)

                        Else
                            SetRowValue(GridView1, col1discount, barcodeItem.Discount)

                        End If

                        Try


                            ' For tax-inclusive prices, IGST is stripped from the purchase price,
                            ' then discount times quantity is added and the result is rounded to 2
                            ' places. For example, price 118 with IGST 18 gives 118 / 1.18 = 100,
                            ' and with discount 0 and quantity 1 the rate is 100.00. The alert
                            ' then shows 118 as the current price and 100 as the new one.
                            If barcodeItem.Purchase_Include_Tax = True Then

                                Dim priceWithoutTax As Double = 0
                                Dim purchaseRate As Double = 0

                                ' IGST is the divisor here even when the row later receives CGST
                                ' and SGST instead of IGST.
                                priceWithoutTax = (Convert.ToDouble(barcodeItem.Purchase_Price) / (1 + (Convert.ToDouble(barcodeItem.IGST) / 100)))
                                purchaseRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + priceWithoutTax), 2)
                                SetRowValue(GridView1, col1rate, purchaseRate.ToString)

                                Dim purchaseRateText As String = purchaseRate.ToString

                                alert(Me, "Purchase value included", "This item current price is " & barcodeItem.Purchase_Price.ToString & ". But now it is " & purchaseRateText)
                            Else
                                Dim priceText As String
                                priceText = Convert.ToString(barcodeItem.Purchase_Price)

                                If priceText = "" Then
                                    SetRowValue(GridView1, col1rate, 0.00)

                                Else
                                    SetRowValue(GridView1, col1rate, barcodeItem.Purchase_Price)

                                End If

                            End If
                        Catch exx As Exception
                            ' If anything in the tax-inclusive path throws, the rate falls back to
                            ' the raw purchase price, the same as the non-inclusive branch, so the
                            ' row still gets a rate.
                            Dim priceText As String
                            priceText = Convert.ToString(barcodeItem.Purchase_Price)

                            If priceText = "" Then
                                SetRowValue(GridView1, col1rate, 0.00)

                            Else
                                SetRowValue(GridView1, col1rate, barcodeItem.Purchase_Price)

                            End If
                        End Try


                        SetRowValue(GridView1, colDescription, barcodeItem.Description)
                        ' IGST column visibility picks the tax layout. When it is visible, IGST
                        ' comes from the item and CGST/SGST are zeroed; when it is hidden, IGST is
                        ' zeroed and CGST and SGST come from the item.
                        If colIGST.Visible = True Then
                            Dim igstRate As Double

                            igstRate = Convert.ToDouble(barcodeItem.IGST)
                            If igstRate = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, barcodeItem.IGST)
                            End If

                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            Dim cgstRate As Double
                            SetRowValue(GridView1, colIGST, 0)

                            cgstRate = Convert.ToDouble(barcodeItem.CGST)
                            If cgstRate = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)

                            Else
                                SetRowValue(GridView1, colCGST, barcodeItem.CGST)

                            End If
                            Dim sgstRate As Double

                            sgstRate = Convert.ToDouble(barcodeItem.SGST)
                            If sgstRate = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)

                            Else
                                SetRowValue(GridView1, colSGST, barcodeItem.SGST)

                            End If

                        End If

                        Dim cessRate As Double

                        ' CESS is copied in both tax layouts.
                        cessRate = Convert.ToDouble(barcodeItem.CESS)
                        If cessRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)

                        Else
                            SetRowValue(GridView1, colCESS, barcodeItem.CESS)

                        End If

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' Focusing visible column 2 and then column 0, opening the editor each
                        ' time, leaves the editor open on the first visible column. With fewer
                        ' than three visible columns, VisibleColumns(2) throws and the outer catch
                        ' handles it.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()


                        ' Commits the row, then clears the barcode box and returns focus to it so
                        ' the next scan starts clean.
                        GridView1.UpdateCurrentRow()
                        txtBorcode.Text = ""
                        txtBorcode.Focus()
                    Else
                        ' No row is added, and the barcode text is left in place so it can be
                        ' corrected.
                        LanroVel.Msg("BarCode Not Found")

                    End If

                End If
            Else
                Msg("Fill Data")

            End If
        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the startup folder and shown.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " New Purchase txtborcode.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' The exception message is shown to the user after the log entry is written.
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub New_Purchase_Invoice1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try


            If e.Control AndAlso e.KeyCode = Keys.S Then
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then
                BarButtonItem2_ItemClick(Nothing, Nothing)

            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then
                BarButtonItem5_ItemClick(Nothing, Nothing)

            End If
        Catch ex As Exception
            ' Unlike the barcode handler, failures here are only logged and not shown.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " New Purchase1 MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
