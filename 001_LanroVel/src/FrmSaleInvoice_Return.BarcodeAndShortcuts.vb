' Turns a scanned barcode into a filled-in item row on the sale return grid and maps Ctrl key
' shortcuts to form actions. On Enter, the item is looked up by barcode and company code, and a
' new grid row is filled with the item's id, type, HSN/SAC, quantity, discount, rate, description
' and tax rates. Focus then returns to the barcode box for the next scan. Both handlers append
' failures to a log file under the Setting folder. A nested class holds an item id, a quantity and
' an invoice id as integers.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub TxtBarcode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBarcode.KeyDown
        Try


            ' Enter is handled only when the form validates. Otherwise the user is told why.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate = True Then 'validation

                ' OrElse short-circuits, so validation runs only for Enter. Other keys still reach
                ' the outer branch, but this test ignores them.
                If e.KeyCode = Keys.Enter Then


                    Dim db As New NewsDBMLDataContext

                    ' A row must match both the exact barcode text and the form's company code.
                    ' FirstOrDefault gives Nothing when no row matches, which leads to the
                    ' "BarCode Not Found" message.
                    Dim _record As Itemslinqtable = (From i In db.Itemslinqtables Where (i.SKU_Barcode = TxtBarcode.Text) And (i.Company_Code = _CompanyCode)).FirstOrDefault

                    If _record Is Nothing = False Then


                        ' AddNewRow makes the new-item row current, and the SetRowValue calls that
                        ' follow fill that row.
                        GridView1.AddNewRow()

                        SetRowValue(GridView1, colItem, _record.id)
                        SetRowValue(GridView1, colType, _record.Type)
                        Dim discountText As String
                        ' The expiry check only warns. Any conversion error is swallowed, and the
                        ' item is still added.
                        Try
                            If _record.ExpireDate <> Nothing Then

                                If Now >= Convert.ToDateTime(_record.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")

                                End If

                            End If
                        Catch ex As Exception

                        End Try


                        SetRowValue(GridView1, colhsn_sac, _record.HSN_SAC)
                        ' Quantity always starts at 1, so the inclusive-tax rate below is computed
                        ' for a single unit.
                        SetRowValue(GridView1, colQuantity, 1)


                        discountText = Convert.ToString(_record.Discount)

                        ' Convert.ToString turns a missing discount into an empty string, so the
                        ' discount is stored as 0.
                        If discountText = "" Then
                            SetRowValue(GridView1, col1discount, 0.00)


                        Else
                            SetRowValue(GridView1, col1discount, _record.Discount)
                        End If

                        Try

                            ' For a tax-inclusive item, the IGST percentage backs tax out of the
                            ' discounted price. The discount times quantity is then added back.
                            ' Example: price 2000, discount 200, IGST 12 gives 1800 / 1.12 =
                            ' 1607.14, and 200 * 1 + 1607.14 = 1807.14, rounded to 2 places.
                            If (_record.Sell_Include_Tax = True) Then

                                'formula for include tax
                                '2000-200/1+0.12=
                                Dim rate, rateWithoutTax As Double

                                rate = 0
                                rateWithoutTax = 0


                                rateWithoutTax = Convert.ToDouble(_record.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(_record.IGST) / 100))
                                rate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + rateWithoutTax), 2)
                                SetRowValue(GridView1, col1rate, rate)
                                Dim rateText As String = rate.ToString
                                alert(Me, "Sale value included", "This item current prise is" & _record.Selling_Price.ToString & ". But now it is " & rateText)
                            Else
                                SetRowValue(GridView1, col1rate, _record.Selling_Price)
                            End If

                        Catch ex As Exception
                            ' If the inclusive calculation fails for any reason, the plain selling
                            ' price is used instead.
                            SetRowValue(GridView1, col1rate, _record.Selling_Price)

                        End Try
                        SetRowValue(GridView1, colDescription, _record.Description)
                        '*********Tax code
                        If colIGST.Visible = True Then
                            ' When the IGST column is visible, IGST is copied and CGST and SGST
                            ' are forced to 0. Otherwise the reverse split is used. VB converts
                            ' "0.00" to a number for the comparison, so zero rates are written as
                            ' 0.
                            If Convert.ToDouble(_record.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)

                            Else
                                SetRowValue(GridView1, colIGST, _record.IGST)

                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)


                        Else
                            ' In the CGST/SGST case, IGST is zeroed so only one tax scheme is set
                            ' on the row.
                            SetRowValue(GridView1, colIGST, 0)
                            If Convert.ToDouble(_record.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)

                            Else
                                SetRowValue(GridView1, colCGST, _record.CGST)

                            End If
                            If Convert.ToDouble(_record.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)

                            Else
                                SetRowValue(GridView1, colSGST, _record.SGST)

                            End If


                        End If


                        ' CESS is copied whichever tax scheme applies.
                        Dim cessRate As Double = Convert.ToDouble(_record.CESS)
                        If cessRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)

                        Else


                            SetRowValue(GridView1, colCESS, _record.CESS)

                        End If


                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' This needs at least three visible columns. With fewer, the index throws
                        ' and the catch logs the error.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()


                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()

                        ' UpdateCurrentRow commits the new row after the editors have been opened
                        ' on visible columns 2 and 0.
                        GridView1.UpdateCurrentRow()

                        ' Clearing the box and taking focus back readies it for the next scan
                        ' without a mouse click.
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
            ' Errors are appended to the settings log and shown, and a failed scan leaves the
            ' form open.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice Retrun BarCode" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub FrmSaleInvoice_Return_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control = True And e.KeyCode = Keys.S Then
                BarButtonItem1_ItemClick(Nothing, Nothing)

            ElseIf e.Control = True And e.KeyCode = Keys.X Then
                Me.Close()

            ElseIf e.Control = True And e.KeyCode = Keys.B Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True And e.KeyCode = Keys.I Then
                BarButtonItem6_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Shortcut errors are only logged. The user sees no message.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice Retrun MyBase.KeyDown " & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Each property reads and writes its own private integer field, and each field is 0 until it
    ''' is set.
    ''' </summary>
    Public Class DeletedList
        Private newPropertyValue As Integer

        Private newPropertyValue2 As Integer

        Private newPropertyValue3 As Integer

        Public Property ItemID() As Integer
            Get
                Return newPropertyValue
            End Get
            Set(ByVal value As Integer)
                newPropertyValue = value
            End Set
        End Property

        Public Property ItemQuantity() As Integer
            Get
                Return newPropertyValue2
            End Get
            Set(ByVal value As Integer)
                newPropertyValue2 = value
            End Set
        End Property

        Public Property InvoicrID() As Integer
            Get
                Return newPropertyValue3
            End Get
            Set(ByVal value As Integer)
                newPropertyValue3 = value
            End Set
        End Property

    End Class

End Class
