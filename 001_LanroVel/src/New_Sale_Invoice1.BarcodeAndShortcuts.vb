' Code-behind for the sale invoice form that turns a scanned barcode into a new, fully priced grid
' row and maps Ctrl key shortcuts to the form's ribbon actions. The barcode handler looks up the
' item for the current company and fills the quantity, discount, rate and tax columns through
' SetRowValue. It then commits the row and returns focus to the barcode box for the next scan.
' Both handlers append failures to Setting\log.txt under the startup folder. DeletedList is a
' small holder for an item id, quantity and invoice id.
Imports LanroVel.GlobalModule
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports LanroVel.DSNewPrintInvoice
Imports System.IO.Directory
Imports WebSocket4Net
Imports System.Transactions


Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' Short-circuit check: keys other than Enter pass without validating and then do
            ' nothing, while Enter runs the validator first, so a lookup only happens when
            ' validation succeeds.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' Matches on barcode and _CompanyCode together, and FirstOrDefault keeps only
                    ' the first match if a barcode is duplicated.
                    Dim _record = (From i In db.Itemslinqtables _
                                  Where i.SKU_Barcode = TxtBarcode.Text _
                                      And i.Company_Code = _CompanyCode _
                                  Select i).FirstOrDefault

                    If _record IsNot Nothing Then
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, _record.id)
                        SetRowValue(GridView1, colType, _record.Type)

                        ' Any error while reading or comparing the expiry date is swallowed, so a
                        ' missing date never blocks adding the row; an expired item is still
                        ' added, only with a warning.
                        Try
                            If _record.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(_record.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, _record.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)

                        ' Convert.ToString turns a null discount into an empty string, so a
                        ' missing discount is stored as 0.0.
                        Dim discountText As String = Convert.ToString(_record.Discount)

                        If discountText = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, _record.Discount)

                        End If

                        Try
                            ' For tax-inclusive prices the IGST rate is stripped back out, even
                            ' when the CGST/SGST columns are used. For example, price 118,
                            ' discount 10, IGST 18 gives (118-10)/1.18 = 91.5254, then 10*1 +
                            ' 91.5254 rounded to 101.53.
                            If _record.Sell_Include_Tax = True Then
                                Dim rate As Double = 0
                                Dim rateWithoutTax As Double = 0

                                rateWithoutTax = Convert.ToDouble(_record.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(_record.IGST) / 100))

                                ' Quantity is 1 at this point, so the discount is added back once
                                ' on top of the pre-tax value.
                                rate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * (Convert.ToDouble(GetRowValue(GridView1, _
                                colQuantity))) + rateWithoutTax), 2)
                                SetRowValue(GridView1, col1rate, rate)

                                Dim rateText As String = rate.ToString
                                alert(Me, "Sale value included", "This item current prise is" & _record.Selling_Price.ToString & ". But now it is " & rateText)

                            Else
                                SetRowValue(GridView1, col1rate, _record.Selling_Price)

                            End If
                        Catch ex As Exception
                            SetRowValue(GridView1, col1rate, _record.Selling_Price)

                        End Try

                        SetRowValue(GridView1, colDescription, _record.Description)

                        ' A visible IGST column selects the single IGST rate and zeroes CGST and
                        ' SGST; otherwise IGST is zeroed and CGST and SGST are filled.
                        If colIGST.Visible = True Then
                            Dim igstRate As Double = Convert.ToDouble(_record.IGST)

                            ' The Double is compared with the string "0.00" through VB conversion,
                            ' so a zero rate is stored as a literal 0.0.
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

                        ' CESS applies in both tax modes.
                        Dim cessRate As Double = Convert.ToDouble(_record.CESS)

                        If cessRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)

                        Else
                            SetRowValue(GridView1, colCESS, _record.CESS)

                        End If

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' Moving focus across visible columns with the editor open, then
                        ' UpdateCurrentRow, commits the new row before the barcode box is cleared.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()

                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()

                    Else
                        ' An unknown barcode adds no row and leaves the text in the box.
                        Msg("BarCode Not Found")

                    End If
                End If

            Else
                ' If validation fails, no item is looked up.
                Msg("Business Name not available")

            End If

        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the application folder and also
            ' shown to the user.
            Dim logPath As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(logPath, Environment.NewLine & "Sale Invoice1 BarCode" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub New_Sale_Invoice1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Each shortcut calls a ribbon handler with Nothing for sender and args, so those
            ' handlers must not read either parameter.
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                BarButtonItem1_ItemClick(Nothing, Nothing)

            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()

            ElseIf e.Control = True AndAlso e.KeyCode = Keys.B Then
                BarButtonItem5_ItemClick(Nothing, Nothing)

            ElseIf e.Control = True AndAlso e.KeyCode = Keys.I Then
                BarButtonItem6_ItemClick(Nothing, Nothing)

            End If

        Catch ex As Exception
            ' Shortcut errors are only logged to the file and never shown to the user.
            Dim logPath As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(logPath, Environment.NewLine & "Sale Invoice1 MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Plain value holder with three integer properties, each backed by its own private field.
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
