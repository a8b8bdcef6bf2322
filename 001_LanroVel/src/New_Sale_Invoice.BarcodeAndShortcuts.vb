' Turns a scanned barcode into a new row of the sale-invoice grid, and maps Ctrl shortcuts on the
' form to ribbon actions. On Enter, the barcode handler looks up the item through the LINQ data
' context and writes its fields into a freshly added grid row through SetRowValue. It then commits
' the row and clears the box for the next scan. Failures in either handler are appended to a log
' file under the startup folder.
Imports System.IO
Imports System.IO.Compression
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Temp value For Datagridview"


#End Region


    ''' <summary>
    ''' Holds three integers, an item id, its quantity and an invoice id, each backed by its own
    ''' private field.
    ''' </summary>
    Class DeletedList

        Public Property ItemID() As Integer
            Get
                Return newPropertyValue
            End Get
            Set(ByVal value As Integer)
                newPropertyValue = value
            End Set
        End Property
        Private newPropertyValue As Integer

        Public Property ItemQuantity() As Integer
            Get
                Return newPropertyValue2
            End Get
            Set(ByVal value As Integer)
                newPropertyValue2 = value
            End Set
        End Property
        Private newPropertyValue2 As Integer

        Public Property InvoicrID() As Integer
            Get
                Return newPropertyValue3
            End Get
            Set(ByVal value As Integer)
                newPropertyValue3 = value
            End Set
        End Property
        Private newPropertyValue3 As Integer
    End Class

#Region "BarCode"
    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' Validation runs when Enter is pressed.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate() Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext()

                    ' Both barcode and company code must match. If several items share a barcode,
                    ' FirstOrDefault takes the first one returned, and no match gives Nothing.
                    Dim _record As Itemslinqtable = (From i In db.Itemslinqtables
                                                     Where i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode).FirstOrDefault()
                    If _record IsNot Nothing Then
                        ' The new row is opened first, so every later SetRowValue call writes into
                        ' it.
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, _record.id)
                        SetRowValue(GridView1, colType, _record.Type)

                        Try
                            ' If reading the expiry date throws, the empty Catch skips the warning
                            ' and the row is still filled. An expired item is only warned about,
                            ' never refused.
                            If _record.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(_record.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        SetRowValue(GridView1, colhsn_sac, _record.HSN_SAC)

                        ' Each scan adds one unit, and the tax-inclusive rate below reads this
                        ' quantity back.
                        SetRowValue(GridView1, colQuantity, 1)

                        Dim discountText As String = Convert.ToString(_record.Discount)
                        ' Convert.ToString turns a missing discount into an empty string, so a
                        ' null discount is stored as zero.
                        If discountText = "" Then
                            SetRowValue(GridView1, col1discount, 0.00)
                        Else
                            SetRowValue(GridView1, col1discount, _record.Discount)
                        End If
                        Try
                            If _record.Sell_Include_Tax = True Then
                                Dim rate = 0.0
                                Dim rateWithoutTax = 0.0
                                ' The discount is taken off the tax-inclusive price and the rest
                                ' is divided by one plus the IGST percentage. Example: price 118,
                                ' discount 10 and IGST 18 give 108 / 1.18 = 91.525…. Adding
                                ' discount times quantity (10 × 1) and rounding gives 101.53, and
                                ' with no discount the rate is 100.
                                rateWithoutTax = Convert.ToDouble(_record.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + Convert.ToDouble(_record.IGST) / 100)
                                rate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + rateWithoutTax), 2)
                                SetRowValue(GridView1, col1rate, rate)
                                Dim rateText = rate.ToString()
                                alert(Me, "Sale value included", "This item current prise is" + _record.Selling_Price.ToString + ". But now it is " + rateText)
                            Else
                                SetRowValue(GridView1, col1rate, _record.Selling_Price)
                            End If
                        Catch ex As Exception
                            ' If any part of that calculation throws, the selling price is used
                            ' unchanged.
                            SetRowValue(GridView1, col1rate, _record.Selling_Price)
                        End Try

                        SetRowValue(GridView1, colDescription, _record.Description)

                        ' Visibility of the IGST column decides which taxes are filled. When it is
                        ' shown, only IGST comes from the item and CGST and SGST are zero. When it
                        ' is hidden, IGST is zero and CGST and SGST come from the item.
                        If colIGST.Visible = True Then


                            Dim igstRate As Double = Convert.ToDouble(_record.IGST)
                            If igstRate = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, _record.IGST)
                            End If

                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)

                            Dim cgstRate As Double = Convert.ToDouble(_record.CGST)
                            If cgstRate = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, _record.CGST)
                            End If


                            Dim sgstRate As Double = Convert.ToDouble(_record.SGST)
                            If sgstRate = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, _record.SGST)
                            End If
                        End If

                        Dim cessRate As Double = Convert.ToDouble(_record.CESS)
                        If cessRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, _record.CESS)
                        End If


                        ' Opening the editor on the third and then the first visible column, and
                        ' then calling UpdateCurrentRow, commits the new row. With fewer than
                        ' three visible columns this throws, is logged and shown.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        Me.GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        Me.GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()

                        ' Clearing the box and returning focus lets the next scan start at once.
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
            ' The exception text is appended to Setting\log.txt with the stack trace from its last
            ' "c" onward, and the message is then shown to the user.
            Dim logPath As String = Application.StartupPath + "\\Setting\\log.txt"

            Dim text As String = _
       Environment.NewLine + "Sale Invoice BarCode" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            System.IO.File.AppendAllText(logPath, text)
            Msg(ex.Message)
        End Try
    End Sub
#End Region

    Private Sub New_Sale_Invoice_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.B Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.I Then
                BarButtonItem6_ItemClick(Nothing, Nothing)
            End If

        Catch ex As Exception
            ' Errors here are only logged to the same file; unlike the barcode handler, no message
            ' is shown.
            Dim logPath As String = Application.StartupPath + "\\Setting\\log.txt"
            Dim text As String = _
       Environment.NewLine + "Sale Invoice MyBase.KeyDown " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            System.IO.File.AppendAllText(logPath, text)
        End Try
    End Sub

End Class
