' Handles barcode entry and keyboard shortcuts for a delivery challan form. A barcode typed into
' TxtBarcode and confirmed with Enter is looked up among the current company's items. A match
' becomes a new grid row with type, HSN/SAC, quantity 1, discount, rate, description and tax
' percentages filled in, and the box is then cleared for the next scan. Form-level Ctrl key
' combinations call existing ribbon button handlers or close the form. Both handlers append
' exceptions to a log file under the startup folder.
Imports System.IO
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' The lookup runs only when the validation provider passes. Otherwise a message is
            ' shown.
            If e.KeyCode <> Keys.Enter Then Exit Sub
            If DxValidationProvider1.Validate Then


                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext

                    ' A new data context is created for each scan. FirstOrDefault yields Nothing
                    ' when no item matches both the barcode and _CompanyCode, and takes the first
                    ' item when several share a barcode.
                    Dim item As Itemslinqtable = (From i In db.Itemslinqtables Where i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault

                    If item IsNot Nothing Then
                        GridView1.AddNewRow()

                        SetRowValue(GridView1, colItem, item.id)
                        SetRowValue(GridView1, colType, item.Type)

                        ' An exception here, for example when the expiry date has no value, is
                        ' swallowed so that filling the row continues without a warning.
                        Try
                            If item.ExpireDate.Value <> Nothing Then

                                Dim Date1 As Date = Now

                                ' An item is treated as expired from the moment its expiry
                                ' date-time is reached, not only on the following day.
                                If Date1 >= Convert.ToDateTime(item.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                        Catch ex As Exception
                        End Try

                        SetRowValue(GridView1, colhsn_sac, item.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)


                        ' Convert.ToString turns a missing discount into an empty string, so a
                        ' null discount is stored as 0.0.
                        If Convert.ToString(item.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, item.Discount)
                        End If


                        Try
                            ' The tax is stripped from a tax-inclusive price before the discount
                            ' is added back per unit. For example, price 118, discount 10 and IGST
                            ' 18 give (118-10)/1.18 = 91.525, and 10*1 + 91.525 rounds to 101.53.
                            ' The IGST rate is used here even when the CGST and SGST columns are
                            ' the ones shown.
                            If item.Sell_Include_Tax = True Then

                                Dim calculatedRate As Double = 0.0
                                Dim priceWithoutTax As Double = 0.0

                                priceWithoutTax = (Convert.ToDouble(item.Selling_Price - GetRowValue(GridView1, col1discount))) / (1 + (Convert.ToDouble(item.IGST) / 100))

                                calculatedRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + priceWithoutTax), 2)
                                SetRowValue(GridView1, col1rate, calculatedRate)


                                Dim rateText As String = calculatedRate.ToString

                                alert(Me, "Sale value included", "This item current prise is" & item.Selling_Price.ToString & ". But now it is " & rateText)

                            Else
                                SetRowValue(GridView1, col1rate, item.Selling_Price)
                            End If
                        Catch ex As Exception

                            ' If the tax-inclusive calculation throws, the row keeps the plain
                            ' selling price.
                            SetRowValue(GridView1, col1rate, item.Selling_Price)

                        End Try

                        SetRowValue(GridView1, colDescription, item.Description)
                        ' A visible IGST column marks an interstate sale, so only IGST is filled
                        ' and CGST and SGST are zeroed. Otherwise the reverse applies. CESS is
                        ' filled in both cases.
                        If colIGST.Visible = True Then

                            If Convert.ToDouble(item.IGST) = "0.00" Then

                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, item.IGST)
                            End If

                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)

                        Else
                            SetRowValue(GridView1, colIGST, 0)

                            If Convert.ToDouble(item.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, item.CGST)
                            End If
                            If Convert.ToDouble(item.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, item.SGST)
                            End If

                        End If
                        If Convert.ToDouble(item.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item.CESS)
                        End If

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' The editor is opened on the third visible column and then on the first,
                        ' and UpdateCurrentRow then commits the new row, so the grid needs at
                        ' least three visible columns.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()

                        GridView1.UpdateCurrentRow()

                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()
                    Else
                        Msg("BarCode Not Found")
                    End If

                End If
            Else
                Msg("Business Name not available")
            End If
        Catch ex As Exception

            ' Appends the full exception and the tail of its stack trace to log.txt, and then
            ' shows the message to the user.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine &
                                              "Delivery Challan1 BarCode" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub

#Region "Form Closing Option key Press option"


    Private Sub Frm_DeliveryChallan1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then

                BarButtonItem1_ItemClick(Nothing, Nothing)

            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then
                BarButtonItem6_ItemClick(Nothing, Nothing)
            End If

        Catch ex As Exception

            ' Errors from shortcuts are only logged, and no message is shown.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine &
                                              "Delivery Challan MyBase.KeyDown " &
                                               Environment.NewLine & ex.ToString() &
                                               ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Groups an item id, an item quantity and a challan id as integers, so a fractional quantity
    ''' cannot be held here.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property ChallanID As Integer
    End Class

End Class
