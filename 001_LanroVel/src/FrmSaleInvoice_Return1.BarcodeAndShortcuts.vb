Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.Utils
Imports System.IO
Imports System.Web
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.Data.Filtering.Helpers

Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Plain data holder for an item id, an item quantity and an invoice id.
    ''' </summary>
    Public Class DeletedList

        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property InvoicrID As Integer
    End Class

    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try


            ' Only Enter triggers validation; other keys pass straight through and do nothing.
            ' Enter with failed validation shows the business-name message.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate Then


                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' The barcode must match exactly and belong to the current company.
                    ' FirstOrDefault yields Nothing when there is no match, which leads to the
                    ' not-found message.
                    Dim _record As Itemslinqtable = (From i In db.Itemslinqtables Where i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault

                    If _record IsNot Nothing Then
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, _record.id)
                        SetRowValue(GridView1, colType, _record.Type)
                        ' This has its own Try because reading Value on an empty nullable expiry
                        ' date throws. A missing date therefore skips the warning instead of
                        ' aborting the row.
                        Try
                            If _record.ExpireDate.Value <> Nothing AndAlso (Now) >= Convert.ToDateTime(_record.ExpireDate) Then
                                Msg("W:Keep in mind that item date has been expired!")
                            End If
                        Catch ex As Exception

                        End Try
                        SetRowValue(GridView1, colhsn_sac, _record.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)

                        ' Convert.ToString of a null discount gives an empty string, which VB
                        ' treats as equal to Nothing, so a missing discount is written as 0.0.
                        Dim discountText As String = Convert.ToString(_record.Discount)
                        If discountText = Nothing Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, _record.Discount)
                        End If
                        Try
                            If _record.Sell_Include_Tax = True Then

                                Dim rate As Double = 0
                                Dim rateWithoutTax As Double = 0


                                ' The discount is removed from the tax-inclusive price, then the
                                ' IGST percentage is backed out. For example, a price of 118,
                                ' discount 10 and IGST 18 give 108 / 1.18 = 91.5254.
                                rateWithoutTax = Convert.ToDouble(_record.Selling_Price - (GetRowValue(GridView1, col1discount))) / (1 + (Convert.ToDouble((_record.IGST)) / 100))

                                ' The discount is added back per unit, using the quantity of 1 set
                                ' above. For example, 10 * 1 + 91.5254 rounds to 101.53, which
                                ' becomes the row rate and is shown in the alert.
                                rate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble((GetRowValue(GridView1, colQuantity))) + rateWithoutTax), 2) '1 qty * difference amount of sell price
                                SetRowValue(GridView1, col1rate, rate)
                                Dim rateText As String = (rate).ToString
                                alert(Me, "Sale value included", "This item current prise is" & _record.Selling_Price.ToString & ". But now it is " & rateText)
                            Else
                                SetRowValue(GridView1, col1rate, _record.Selling_Price)
                            End If

                        Catch ex As Exception

                            ' Any failure in the tax-inclusive calculation, such as a null IGST,
                            ' falls back to the plain selling price.
                            SetRowValue(GridView1, col1rate, _record.Selling_Price)
                        End Try

                        SetRowValue(GridView1, colDescription, _record.Description)
                        ' A visible IGST column means only IGST is filled and CGST/SGST are
                        ' zeroed. Otherwise IGST is zeroed and CGST/SGST are copied from the item.
                        If colIGST.Visible = True Then
                            Dim igstRate As Double = Convert.ToDouble((_record.IGST))
                            ' The string "0.00" is converted to a Double for the comparison, so a
                            ' zero rate writes a literal zero and any other rate writes the item's
                            ' own field.
                            If igstRate = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, _record.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)

                            Dim cgstRate As Double = Convert.ToDouble((_record.CGST))
                            If cgstRate = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, _record.CGST)
                            End If

                            Dim sgstRate As Double = Convert.ToDouble((_record.SGST))
                            If sgstRate = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, _record.SGST)
                            End If
                        End If
                        Dim cessRate As Double = Convert.ToDouble((_record.CESS))
                        If cessRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, _record.CESS)
                        End If
                        ' The editor is opened on the third visible column and then on the first
                        ' before UpdateCurrentRow commits the new row. Focus then returns to the
                        ' cleared barcode box for the next scan.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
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
            ' Errors are appended to Setting\log.txt under the startup folder and shown in a
            ' message.
            Dim logPath As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            ' The log entry holds a header, the full exception text and the stack trace tail
            ' starting at its last "c" character.
            File.AppendAllText(logPath, Environment.NewLine & "Sale Invoice Return1 BarCode" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The form sees these keys before its child controls only if the form's KeyPreview is enabled.
    ''' </summary>
    Private Sub FrmSaleInvoice_Return1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try

            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' The button handlers are called with Nothing for both sender and event args, so
                ' they must not rely on either argument.
                Call BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then
                Call BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then
                Call BarButtonItem6_ItemClick(Nothing, Nothing)
            End If

        Catch ex As Exception
            ' Shortcut failures are only logged. Unlike the barcode handler, no message is shown
            ' to the user.
            Dim logPath As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(logPath, Environment.NewLine & "Sale Invoice Return1 MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Sub
End Class
