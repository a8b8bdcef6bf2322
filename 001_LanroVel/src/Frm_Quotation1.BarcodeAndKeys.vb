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
            ' Scanning only works once the form's validation rules pass, and only Enter starts the
            ' lookup.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate = True Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' The match is on both barcode and company. If a barcode repeats within a
                    ' company, the first row found is used.
                    Dim q = (From i In db.Itemslinqtables Where i.SKU_Barcode = CStr(TxtBarcode.Text) And i.Company_Code = _CompanyCode).FirstOrDefault
                    If Not q Is Nothing Then
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, q.id)
                        SetRowValue(GridView1, colType, q.Type)
                        Try
                            ' A missing expiry date throws on .Value. The empty Catch below
                            ' swallows it, so such items just skip the warning.
                            If q.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(q.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, q.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        Dim d = Convert.ToString(q.Discount)
                        ' A null discount converts to "", so it is written as 0.0 instead of being
                        ' left empty.
                        If d = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, q.Discount)
                        End If
                        Try
                            If q.Sell_Include_Tax = True Then
                                Dim t4 As Double = 0
                                Dim t5 As Double = 0
                                ' With tax included, the IGST rate is backed out of the discounted
                                ' price even when the CGST and SGST columns are the ones shown.
                                ' Example: price 118, discount 10, IGST 18 gives t5 = 108 / 1.18 =
                                ' 91.5254.
                                t5 = Convert.ToDouble(q.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + Convert.ToDouble(q.IGST) / 100)

                                ' The discount times quantity is added back and the total is
                                ' rounded to 2 places. Example: 10 * 1 + 91.5254 = 101.53 is the
                                ' new rate.
                                t4 = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + t5), 2)
                                SetRowValue(GridView1, col1rate, t4)
                                Dim nrate = t4.ToString
                                alert(Me, "Sale value included", "This item current prise is" & q.Selling_Price.ToString & ". But now it is " & nrate)
                            Else
                                SetRowValue(GridView1, col1rate, q.Selling_Price)
                            End If
                        Catch ex As Exception
                            SetRowValue(GridView1, col1rate, q.Selling_Price)
                        End Try

                        SetRowValue(GridView1, colDescription, q.Description)
                        ' The visible IGST column decides which taxes apply. Either IGST is filled
                        ' and CGST/SGST are zeroed, or the reverse. CESS is set in both cases.
                        If colIGST.Visible Then
                            Dim a1 As Double = Convert.ToDouble(q.IGST)
                            If a1 = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, q.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            Dim a2 As Double = Convert.ToDouble(q.CGST)
                            If a2 = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, q.CGST)
                            End If
                            Dim a3 As Double = Convert.ToDouble(q.SGST)
                            If a3 = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, q.SGST)
                            End If
                        End If
                        Dim a4 As Double = Convert.ToDouble(q.CESS)
                        If a4 = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, q.CESS)
                        End If
                        ' This leaves the new row focused on the first visible column with its
                        ' editor open.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()

                        ' The new row is committed before the barcode box is cleared for the next
                        ' scan.
                        GridView1.UpdateCurrentRow()
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()
                    Else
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
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine() + "Quotation1 MyBase.KeyDown " + Environment.NewLine() & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Friend Class bc
        Public bil As Sale_Invoice

    End Class

    ''' <summary>
    ''' This holds the item id, quantity and quotation id for one deleted quotation line.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property QuotationID As Integer
    End Class


End Class
