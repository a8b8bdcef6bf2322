' Handles keyboard input on the delivery challan form. Scanning a barcode into TxtBarcode and
' pressing Enter looks up the matching item for the current company and appends a filled grid row.
' Form-level Ctrl shortcuts route to ribbon button handlers. The barcode path writes each column
' with SetRowValue and reads the discount back with GetRowValue, so the rate calculation depends
' on the discount being stored first. Errors in either handler are appended to a log file under
' the startup path, and a nested class carries an item id, quantity and challan id together.
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.ServiceModel
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit.Forms
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Any key other than Enter returns at once. Enter adds one grid row per scan, with quantity 1,
    ''' and then clears the box so the next scan starts empty.
    ''' </summary>
    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            If e.KeyCode <> Keys.Enter Then Return
            ' If the validation provider reports a failure, no lookup is made and only a message
            ' is shown.
            If DxValidationProvider1.Validate = True Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' The match needs both the barcode text and _CompanyCode, and FirstOrDefault
                    ' takes the first hit, so a duplicated barcode never adds two rows.
                    Dim item = (From i In db.Itemslinqtables Where i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault

                    If item IsNot Nothing Then
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, item.id)

                        SetRowValue(GridView1, colType, item.Type)

                        Try
                            ' If the expiry value can't be read, the inner Catch swallows the
                            ' exception, so the warning is skipped and the row is still built.
                            If item.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(item.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, item.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        ' A discount with no value converts to an empty string, so 0.0 is stored
                        ' instead of an empty cell.
                        Dim discount As String = Convert.ToString(item.Discount)
                        If discount = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, item.Discount)
                        End If
                        Try
                            ' For a price that includes tax, the discount is taken off and the
                            ' IGST percentage removed. The discount times the quantity is then
                            ' added back. Example: price 118, discount 10, IGST 18 gives
                            ' (118-10)/1.18 = 91.525, then 10*1 + 91.525 = 101.53 after rounding.
                            If item.Sell_Include_Tax = True Then
                                Dim calculatedrate As Double = 0
                                Dim priceWithoutTax As Double = 0
                                Dim rateText As String
                                ' This line reads the discount already written to the row, so
                                ' col1discount must be set before it.
                                priceWithoutTax = Convert.ToDouble(item.Selling_Price - GetRowValue(GridView1, col1discount)) / (1.0 + (Convert.ToDouble(item.IGST) / 100.0))
                                calculatedrate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + priceWithoutTax), 2)
                                SetRowValue(GridView1, col1rate, calculatedrate)
                                rateText = calculatedrate.ToString()
                                alert(Me, "Sale value included", "This item current prise is" + item.Selling_Price.ToString() + ". But now it is " + rateText)

                            Else
                                SetRowValue(GridView1, col1rate, item.Selling_Price)
                            End If
                        Catch ex As Exception
                            ' Any failure in the tax-inclusive calculation falls back to the plain
                            ' selling price as the rate.
                            SetRowValue(GridView1, col1rate, item.Selling_Price)
                        End Try

                        SetRowValue(GridView1, colDescription, item.Description)
                        ' The visibility of the IGST column picks the tax layout. When it is
                        ' visible, IGST is filled and CGST and SGST are zeroed. Otherwise IGST is
                        ' zeroed and the CGST and SGST pair is filled.
                        If colIGST.Visible = True Then
                            Dim IGSTRate As Double = Convert.ToDouble(item.IGST)
                            If IGSTRate = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, item.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            Dim CGSTRate As Double = Convert.ToDouble(item.CGST)
                            If CGSTRate = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, item.CGST)
                            End If
                            Dim SGSTRate As Double = Convert.ToDouble(item.SGST)
                            If SGSTRate = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, item.SGST)
                            End If
                        End If
                        ' CESS is filled in both layouts.
                        Dim CESSRate As Double = Convert.ToDouble(item.CESS)
                        If CESSRate = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item.CESS)
                        End If

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' The editor is opened on the third visible column and then on the first.
                        ' UpdateCurrentRow then commits the new row before the barcode box is
                        ' cleared and refocused.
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
            ' The log entry gets a header naming this handler, then the exception text and the
            ' tail of the stack trace from its last "c".
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "Delivery Challan BarCode" + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub
    Private Sub Frm_DeliveryChallan_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
            ' Errors here are logged only, with no message shown to the user.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "Delivery Challan MyBase.KeyDown " + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' A plain holder with one settable integer each for an item id, an item quantity and a challan
    ''' id.
    ''' </summary>
    Public Class DeletedList
        ''' <summary>
        ''' These are the backing fields for ItemID, ItemQuantity and ChallanID, in that order.
        ''' </summary>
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

        Public Property ChallanID() As Integer
            Get
                Return newPropertyValue3
            End Get
            Set(ByVal value As Integer)
                newPropertyValue3 = value
            End Set
        End Property
    End Class


End Class
