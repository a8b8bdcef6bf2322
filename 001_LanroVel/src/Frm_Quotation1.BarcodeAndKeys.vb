' Handles keyboard input on the quotation form. A barcode entered in TxtBarcode is looked up among
' the current company's items, and a match becomes a new grid row with its rate, discount and tax
' columns filled. Form-level Ctrl shortcuts reuse the ribbon button handlers. The barcode path
' validates first, queries through the LINQ data context, writes the cells with SetRowValue,
' commits the row and returns focus to the text box for the next scan. Both handlers append
' exceptions to a log file under the startup folder.
Imports System.Data.SqlClient
Imports System.Web
Imports System.ServiceModel.Description
Imports System.ServiceModel.Syndication
Imports DevExpress.XtraLayout.Customization
Imports Newtonsoft.Json
Imports System.Math
Imports DevExpress.XtraReports.UI

Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' Validate runs only for the Enter key, because OrElse skips it for any other key.
            ' Enter with failed validation goes to the Else branch below.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate = True Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' A match needs both the exact barcode text and the current _CompanyCode. If
                    ' several items match, the first one returned is used; if none match, the
                    ' result is Nothing.
                    Dim ItemQuery = (From i In db.Itemslinqtables Where i.SKU_Barcode = CStr(TxtBarcode.Text) And i.Company_Code = _CompanyCode).FirstOrDefault
                    If Not ItemQuery Is Nothing Then
                        ' The row is added before any cell is set, and it is committed only at
                        ' UpdateCurrentRow further down.
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, ItemQuery.id)
                        SetRowValue(GridView1, colType, ItemQuery.Type)
                        Try
                            ' A null ExpireDate makes .Value throw, and the empty Catch swallows
                            ' it, so items without a date get no warning. An expired item only
                            ' triggers a warning and is still added.
                            If ItemQuery.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(ItemQuery.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, ItemQuery.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        ' Convert.ToString turns a null discount into an empty string, so a
                        ' missing discount is stored as 0.
                        Dim discount = Convert.ToString(ItemQuery.Discount)
                        If discount = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, ItemQuery.Discount)
                        End If
                        Try
                            If ItemQuery.Sell_Include_Tax = True Then
                                Dim calculatedRate As Double = 0
                                Dim priceWithoutTax As Double = 0
                                ' With tax included, the IGST rate is backed out of the discounted
                                ' price even when the CGST and SGST columns are the ones shown.
                                ' Example: price 118, discount 10, IGST 18 gives priceWithoutTax = 108 / 1.18 =
                                ' 91.5254.
                                priceWithoutTax = Convert.ToDouble(ItemQuery.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + Convert.ToDouble(ItemQuery.IGST) / 100)

                                ' The discount times the quantity (1 here) is added back onto the
                                ' tax-free price, and the sum is rounded to two places. Continuing
                                ' the example above, 10 × 1 + 91.5254 gives 101.53.
                                calculatedRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + priceWithoutTax), 2)
                                SetRowValue(GridView1, col1rate, calculatedRate)
                                Dim rateText = calculatedRate.ToString
                                ' The alert shows the item's stored selling price beside the
                                ' recalculated rate.
                                alert(Me, "Sale value included", "This item current prise is" & ItemQuery.Selling_Price.ToString & ". But now it is " & rateText)
                            Else
                                SetRowValue(GridView1, col1rate, ItemQuery.Selling_Price)
                            End If
                        Catch ex As Exception
                            ' Any failure in the tax-included calculation, such as a null price,
                            ' falls back to the plain selling price.
                            SetRowValue(GridView1, col1rate, ItemQuery.Selling_Price)
                        End Try

                        SetRowValue(GridView1, colDescription, ItemQuery.Description)
                        ' The IGST set and the CGST/SGST set are exclusive. Whether the IGST
                        ' column is visible decides which set is copied from the item, and the
                        ' other set is written as 0.
                        If colIGST.Visible Then
                            Dim IGSTRate As Double = Convert.ToDouble(ItemQuery.IGST)
                            If IGSTRate = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, ItemQuery.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            Dim CGSTRate As Double = Convert.ToDouble(ItemQuery.CGST)
                            If CGSTRate = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, ItemQuery.CGST)
                            End If
                            Dim SGSTRate As Double = Convert.ToDouble(ItemQuery.SGST)
                            If SGSTRate = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, ItemQuery.SGST)
                            End If
                        End If
                        ' CESS is filled in either tax mode, using the same zero test.
                        Dim CESSRate As Double = Convert.ToDouble(ItemQuery.CESS)
                        If CESSRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, ItemQuery.CESS)
                        End If
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' The editor is opened on the third visible column and then on the first,
                        ' which leaves focus on the first column of the new row.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()

                        ' The new row is committed here. The barcode box is then cleared and
                        ' refocused so the next scan starts empty.
                        GridView1.UpdateCurrentRow()
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()
                    Else
                        ' An unknown barcode leaves the grid unchanged.
                        Msg("BarCode Not Found")
                    End If
                End If
            Else
                ' When validation fails, no row is added.
                Msg("Business Name not available")
                Return
            End If
        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the startup folder and also
            ' shown.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine() + "Quotation1 BarCode" + Environment.NewLine() & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub Frm_Quotation1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' The shortcuts call the ribbon click handlers with Nothing for both sender and args,
            ' so those handlers must not rely on either. In WinForms, the form receives these keys
            ' while a child control has focus only when KeyPreview is set.
            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' save button
                BarButtonItem1_ItemClick(Nothing, Nothing)

            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                ' close button
                Me.Close()

            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then
                ' Barcode
                BarButtonItem5_ItemClick(Nothing, Nothing)

                ' Bar Item 6
            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then
                BarButtonItem6_ItemClick(Nothing, Nothing)

            End If
        Catch ex As Exception
            ' Unlike the barcode handler, failures here are only logged and never shown to the
            ' user.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine() + "Quotation1 MyBase.KeyDown " + Environment.NewLine() & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Friend Class bc
        Public bil As Sale_Invoice

    End Class

    ''' <summary>
    ''' Holds an item id, an integer quantity and a quotation id as plain properties, with no logic.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property QuotationID As Integer
    End Class


End Class
