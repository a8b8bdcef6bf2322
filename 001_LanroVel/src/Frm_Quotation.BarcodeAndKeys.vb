' Adds an item to the quotation grid when its barcode is entered, and maps Ctrl key shortcuts to
' form actions. On Enter, the barcode handler validates the form and looks up the item by barcode
' and company code through the LINQ data context. It then appends a grid row and fills type,
' HSN/SAC, quantity, discount, rate, description and tax columns. The visibility of the IGST
' column decides whether IGST or the CGST/SGST pair is filled. Both handlers append failures to a
' log file in the Setting folder under the startup path.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Resources
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.Skins
Imports DevExpress.XtraEditors
Imports System.Data.Linq
Imports System.ServiceModel
Imports System.Data.SqlTypes
Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property QuotationID As Integer
    End Class

    Private Sub TxtBarcode_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' Because OrElse short-circuits, validation runs only for Enter; other keys skip
            ' straight past the inner Enter check, and a failed validation on Enter shows the
            ' message in the Else branch.
            If e.KeyCode <> Keys.Enter OrElse DxValidationProvider1.Validate = True Then


                If e.KeyCode = Keys.Enter Then

                    Dim db As New NewsDBMLDataContext

                    ' FirstOrDefault yields Nothing when no item matches both barcode and company,
                    ' which leads to the "BarCode Not Found" message; if several match, the first
                    ' is used.
                    Dim ItemQuery = (From i In db.Itemslinqtables Where (i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode)).FirstOrDefault


                    If ItemQuery IsNot Nothing Then
                        ''Inserting Into Gridview

                        GridView1.AddNewRow()


                        ''First Column Setting

                        SetRowValue(GridView1, colItem, ItemQuery.id)

                        SetRowValue(GridView1, colType, ItemQuery.Type)

                        Try
                            ' When ExpireDate has no value, reading Value throws and the empty
                            ' Catch swallows it, so items without an expiry date skip the warning
                            ' silently.
                            If ItemQuery.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(ItemQuery.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If

                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, ItemQuery.HSN_SAC)


                        SetRowValue(GridView1, colQuantity, 1)

                        Dim discount As String
                        discount = Convert.ToString(ItemQuery.Discount)
                        ' Convert.ToString turns a null Discount into an empty string, so a
                        ' missing discount is stored as 0.0.
                        If discount = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, ItemQuery.Discount)
                        End If


                        Try
                            If ItemQuery.Sell_Include_Tax = True Then
                                Dim calculatedRate As Double = 0
                                Dim priceWithoutTax As Double = 0
                                ' Strips tax from the tax-inclusive price using IGST: the discount
                                ' is taken off the selling price, and the result is divided by 1
                                ' plus IGST/100. For a price of 118, a discount of 10 and IGST of
                                ' 18, this gives 108 / 1.18 = 91.5254.
                                priceWithoutTax = Convert.ToDouble(ItemQuery.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(ItemQuery.IGST) / 100))
                                ' The discount times the quantity is added back and the sum is
                                ' rounded to 2 places. Continuing the example with quantity 1:
                                ' 91.5254 + 10 = 101.53, which becomes the rate.
                                calculatedRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + priceWithoutTax), 2)

                                SetRowValue(GridView1, col1rate, calculatedRate)
                                Dim rateText As String = calculatedRate.ToString
                                alert(Me, "Sale value included", "This item current prise is" + ItemQuery.Selling_Price.ToString + ". But now it is " + rateText)
                            Else
                                SetRowValue(GridView1, col1rate, ItemQuery.Selling_Price)
                            End If
                        Catch ex As Exception
                            ' Any failure in the tax-inclusive calculation falls back to the plain
                            ' selling price as the rate.
                            SetRowValue(GridView1, col1rate, ItemQuery.Selling_Price)
                        End Try


                        SetRowValue(GridView1, colDescription, ItemQuery.Description)
                        ' A visible IGST column means only IGST is charged and CGST/SGST are
                        ' zeroed; otherwise IGST is zeroed and CGST/SGST come from the item.
                        If colIGST.Visible = True Then

                            ' The string "0.00" is converted to the Double 0, so this is a zero
                            ' test; a null tax value also converts to 0.
                            If Convert.ToDouble(ItemQuery.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else

                                SetRowValue(GridView1, colIGST, ItemQuery.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else

                            SetRowValue(GridView1, colIGST, 0)

                            If Convert.ToDouble(ItemQuery.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, ItemQuery.CGST)
                            End If

                            If Convert.ToDouble(ItemQuery.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else

                                SetRowValue(GridView1, colSGST, ItemQuery.SGST)
                            End If
                        End If

                        If Convert.ToDouble(ItemQuery.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else

                            SetRowValue(GridView1, colCESS, ItemQuery.CESS)
                        End If


                        ' The editor is opened on the third visible column and then on the first
                        ' before UpdateCurrentRow commits the new row.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)

                        GridView1.ShowEditor()


                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()

                        ''Clearing Textbox and Refocusing

                        TxtBarcode.Text = ""
                        ' Clearing and refocusing the box readies it for the next scan.
                        TxtBarcode.Focus()

                    Else
                        Msg("BarCode Not Found")
                    End If

                End If
            Else
                ' When validation fails, the user is told.
                Msg("Business Name not available")
            End If
        Catch ex As Exception
            ' Errors are appended to the log file under Setting and shown to the user.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Quotation BarCode" + Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub


    Private Sub Frm_Quotation_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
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
            ' Unlike the barcode handler, this one only logs the error and shows nothing to the
            ' user.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Quotation MyBase.KeyDown " + Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
