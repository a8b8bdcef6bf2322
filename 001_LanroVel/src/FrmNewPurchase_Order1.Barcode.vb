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


            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate Then
                ' Only Enter starts the lookup. Other keys just edit the barcode text.
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' Items are matched on both barcode and company. If more than one matches, the
                    ' first is used. If none match, the result is Nothing.
                    Dim item2 = (From i In db.Itemslinqtables Where i.SKU_Barcode = txtBorcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault

                    If item2 IsNot Nothing Then
                        GridView1.AddNewRow()


                        SetRowValue(GridView1, colItem, item2.id)
                        SetRowValue(GridView1, colType, item2.Type)
                        Try
                            ' Reading Value throws when the item has no expiry date. The empty
                            ' Catch means such items are added without a warning.
                            If item2.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(item2.ExpireDate) Then
                                    Msg("W:Item Date expired")
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        SetRowValue(GridView1, colhsn_sac, item2.HSN_SAC)

                        ' The quantity is set before the price block because the tax-inclusive
                        ' rate calculation reads it back from the row.
                        SetRowValue(GridView1, colQuantity, 1)


                        ' A missing discount is stored as 0, so the rate calculation can read it
                        ' as a number.
                        Dim dk5 As String = Convert.ToString(item2.Discount)
                        If dk5 = "" Then
                            SetRowValue(GridView1, col1discount, 0.00)
                        Else
                            SetRowValue(GridView1, col1discount, item2.Discount)
                        End If

                        'Adding purchase Price

                        Try

                            If item2.Purchase_Include_Tax = True Then

                                Dim unitprice As Double = 0.00
                                Dim PSD As Double = 0.00

                                ' A tax-inclusive purchase price is converted to a pre-tax unit
                                ' price using IGST alone. For example, 118 with IGST 18 gives 118
                                ' / 1.18 = 100.
                                unitprice = Convert.ToDouble(item2.Purchase_Price) / (1 + Convert.ToDouble(item2.IGST) / 100)

                                ' Quantity is always 1 here, so the rate is the discount plus the
                                ' unit price, rounded to 2 places. With a discount of 5, 100
                                ' becomes 105.00. This step reads the discount and quantity back
                                ' from the row, so they must be set before it.
                                PSD = Math.Round((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + unitprice), 2)
                                SetRowValue(GridView1, col1rate, PSD.ToString)
                                Dim cc = PSD.ToString
                                alert(Me, "Purchase value included", "This item current price is " + item2.Purchase_Price.ToString + ". But now it is " + cc)
                            Else
                                Dim st5 As String = Convert.ToString(item2.Purchase_Price)
                                If st5 = "" Then
                                    SetRowValue(GridView1, col1rate, 0.00)
                                Else
                                    SetRowValue(GridView1, col1rate, item2.Purchase_Price)
                                End If
                            End If
                        Catch ex As Exception
                            Dim cv As String = Convert.ToString(item2.Purchase_Price)
                            If cv = "" Then
                                SetRowValue(GridView1, col1rate, 0.00)
                            Else
                                SetRowValue(GridView1, col1rate, item2.Purchase_Price)
                            End If

                        End Try


                        SetRowValue(GridView1, colDescription, item2.Description)

                        ' Only one tax scheme is filled per row. When the IGST column is shown,
                        ' CGST and SGST are zero. Otherwise IGST is zero.
                        If colIGST.Visible = True Then
                            Dim qqq As Double = Convert.ToDouble(item2.IGST)
                            ' The string is converted to Double for the comparison, so an IGST of
                            ' zero is written as 0.00.
                            If qqq = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.00)
                            Else
                                SetRowValue(GridView1, colIGST, item2.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)

                            Dim csg As Double = Convert.ToDouble(item2.CGST)
                            If csg = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.00)
                            Else
                                SetRowValue(GridView1, colCGST, item2.CGST)
                            End If
                            Dim ssg As Double = Convert.ToDouble(item2.SGST)
                            If ssg = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, item2.SGST)
                            End If
                        End If

                        Dim cess As Double = Convert.ToDouble(item2.CESS)
                        If cess = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item2.CESS)
                        End If

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        ' This commits the new row to the grid's data source after the editors
                        ' have been opened on it.
                        GridView1.UpdateCurrentRow()
                        ' The barcode box is cleared and refocused so the next scan starts fresh.
                        txtBorcode.Text = ""
                        txtBorcode.Focus()


                    Else
                        Msg("BarCode Not Found")
                    End If

                Else

                End If
            Else
                ' This runs when validation fails, and no row is added.
                Msg("Fill Data")
            End If
        Catch ex As Exception
            ' Errors are appended to Setting\log.txt and shown. That folder must already exist
            ' for the write to succeed.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " New Purchase Order1 txtborcode.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try


    End Sub

    Private Sub FrmNewPurchase_Order1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' The ribbon handlers are called with Nothing for both arguments, so they must not
                ' use sender or e.
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then
                BarButtonItem2_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " New Purchase Order1 MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property OrderID As Integer
    End Class

End Class
