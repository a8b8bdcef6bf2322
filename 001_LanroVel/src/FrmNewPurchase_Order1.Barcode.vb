' Turns a scanned barcode into a new purchase-order grid row. Pressing Enter in the barcode box
' looks up the item by SKU barcode and company code. It fills a new row with the item's type,
' HSN/SAC, quantity 1, discount, purchase rate, description and tax rates, then clears the box for
' the next scan. Ctrl shortcuts on the form route to ribbon button handlers or close the form.
' Exceptions are appended to a log file under the startup path.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports Bunifu.Framework.UI
Imports Bunifu.Framework.Lib
Imports System.Web
Imports System.Security.Cryptography
Imports SuperSocket.ClientEngine
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports System.ServiceModel.Description
Imports DevExpress.XtraLayout
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors.Repository
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Sub txtBorcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBorcode.KeyDown
        Try


            ' OrElse short-circuits, so validation runs only on Enter. Other keys enter this
            ' branch but do nothing. Enter with failed validation shows "Fill Data" instead.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' Both the barcode and the company code must match. FirstOrDefault gives
                    ' Nothing when no item matches, and the first match when several share a
                    ' barcode.
                    Dim barcodeItem = (From i In db.Itemslinqtables Where i.SKU_Barcode = txtBorcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault

                    If barcodeItem IsNot Nothing Then
                        ' The row is added before any value is set, so every SetRowValue and
                        ' GetRowValue below works against this new row.
                        GridView1.AddNewRow()


                        SetRowValue(GridView1, colItem, barcodeItem.id)
                        SetRowValue(GridView1, colType, barcodeItem.Type)
                        Try
                            ' Reading .Value on an empty nullable date throws, and the empty Catch
                            ' swallows it. Items without an expiry date therefore skip the warning
                            ' silently. An expired item only raises a warning and is still added.
                            If barcodeItem.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(barcodeItem.ExpireDate) Then
                                    Msg("W:Item Date expired")
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        SetRowValue(GridView1, colhsn_sac, barcodeItem.HSN_SAC)

                        SetRowValue(GridView1, colQuantity, 1)


                        ' Convert.ToString turns a Nothing discount into an empty string, so a
                        ' missing discount is stored as 0.
                        Dim discountText As String = Convert.ToString(barcodeItem.Discount)
                        If discountText = "" Then
                            SetRowValue(GridView1, col1discount, 0.00)
                        Else
                            SetRowValue(GridView1, col1discount, barcodeItem.Discount)
                        End If

                        'Adding purchase Price

                        Try

                            ' For tax-inclusive prices the tax is backed out using the IGST rate,
                            ' even when the CGST/SGST columns are in use. The discount times the
                            ' quantity is then added back. For example, price 118, IGST 18,
                            ' discount 5 and quantity 1 give 118/1.18 = 100, then 5*1+100 = 105.
                            If barcodeItem.Purchase_Include_Tax = True Then

                                Dim priceWithoutTax As Double = 0.00
                                Dim purchaseRate As Double = 0.00

                                priceWithoutTax = Convert.ToDouble(barcodeItem.Purchase_Price) / (1 + Convert.ToDouble(barcodeItem.IGST) / 100)

                                ' The discount and quantity are read back from the row just
                                ' written, so this step depends on the earlier SetRowValue calls.
                                purchaseRate = Math.Round((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + priceWithoutTax), 2)
                                SetRowValue(GridView1, col1rate, purchaseRate.ToString)
                                Dim purchaseRateText = purchaseRate.ToString
                                ' The alert is informational only. The adjusted rate has already
                                ' been written to the row as text.
                                alert(Me, "Purchase value included", "This item current price is " + barcodeItem.Purchase_Price.ToString + ". But now it is " + purchaseRateText)
                            Else
                                Dim priceText As String = Convert.ToString(barcodeItem.Purchase_Price)
                                If priceText = "" Then
                                    SetRowValue(GridView1, col1rate, 0.00)
                                Else
                                    SetRowValue(GridView1, col1rate, barcodeItem.Purchase_Price)
                                End If
                            End If
                        Catch ex As Exception
                            ' Any exception in the tax-inclusive calculation falls back to the
                            ' stored purchase price, exactly as in the non-inclusive branch.
                            Dim priceText As String = Convert.ToString(barcodeItem.Purchase_Price)
                            If priceText = "" Then
                                SetRowValue(GridView1, col1rate, 0.00)
                            Else
                                SetRowValue(GridView1, col1rate, barcodeItem.Purchase_Price)
                            End If

                        End Try


                        SetRowValue(GridView1, colDescription, barcodeItem.Description)

                        ' The visibility of the IGST column chooses the tax split. When visible,
                        ' only IGST is copied and CGST/SGST are zeroed. When hidden, IGST is
                        ' zeroed and CGST and SGST are copied.
                        If colIGST.Visible = True Then
                            Dim igstRate As Double = Convert.ToDouble(barcodeItem.IGST)
                            If igstRate = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.00)
                            Else
                                SetRowValue(GridView1, colIGST, barcodeItem.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)

                            Dim cgstRate As Double = Convert.ToDouble(barcodeItem.CGST)
                            If cgstRate = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.00)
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

                        Dim cessRate As Double = Convert.ToDouble(barcodeItem.CESS)
                        If cessRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, barcodeItem.CESS)
                        End If

                        ' Focus moves to the third visible column and then the first, opening an
                        ' editor each time. VisibleColumns(2) requires at least three visible
                        ' columns. UpdateCurrentRow then commits the focused row.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()
                        ' Clearing and refocusing lets the next scan start immediately.
                        txtBorcode.Text = ""
                        txtBorcode.Focus()


                    Else
                        Msg("BarCode Not Found")
                    End If

                Else

                End If
            Else
                Msg("Fill Data")
            End If
        Catch ex As Exception
            ' Errors are appended to Setting\log.txt and shown. That folder must already exist
            ' for the write to succeed.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " New Purchase Order1 txtborcode.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Each shortcut calls a ribbon handler with Nothing for both sender and event data, so those
    ''' handlers get no click details.
    ''' </summary>
    Private Sub FrmNewPurchase_Order1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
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
            ' Failures here are only logged; the user sees no message.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " New Purchase Order1 MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' DeletedList only holds an item id, quantity and order id; nothing in this file creates or
    ''' reads it.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property OrderID As Integer
    End Class

End Class
