' Builds the sale-invoice return form. The constructor makes the window resizable, stores the
' mode, and in edit mode locks one layout item and loads the company, item, business, return
' header and return lines for the current company and the edited record. GETCODE issues the next
' invoice code by raising the company row's counter, and GetTotal reads a grid column's summary.
Imports DevExpress.XtraGrid

Imports DevExpress.XtraNavBar
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json
Imports System.Text
Imports System.Collections.Generic
Imports SuperSocket.ClientEngine

Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private characters As New System.Text.StringBuilder()
    Private numbers As New System.Text.StringBuilder()
    Dim s As New StringBuilder

    Public Sub New(ByVal Mode As Mode)

        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        formMode = Mode
        InitializeComponent()


        If Mode = Mode.EditRow Then
            LayoutControlItem4.Enabled = False
            ' These fills come after InitializeComponent because they use the adapters and dataset
            ' it sets up.
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            Me.Sale_Invoice_ReturnTableAdapter1.FillBy(Me.DrateNex_OfficeDataSet.Sale_Invoice_Return, EditRecordID, _CompanyCode)
            Me.Sale_Invoice_ReturnListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_ReturnList, _CompanyCode, EditRecordID)
        End If

    End Sub



    Dim iDeletedDictionary As New List(Of DeletedList)

    Public Function GETCODE()
        Dim code As String
        Dim LastNumber As Integer
        Dim zeroFormat As New System.Text.StringBuilder()
        Dim i As Integer

        For i = 1 To _InvoiceLength
            zeroFormat.Append("0")
        Next

        LastNumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))

        ' The counter is written back before the code is built, so each call uses up a number even
        ' if the code is later discarded.
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", LastNumber + 1)

        ' With _InvoiceLength 4 and a stored last number of 41, the format is {0:0000} and the
        ' result is the prefix followed by 0042.
        code = _NewSalePrefix & String.Format("{0:" & zeroFormat.ToString & "}", LastNumber + 1)


        Return code
    End Function

    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        ' Only the column's first summary item is read, so a column with no summary items has
        ' nothing at index 0.
        Return (CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem)).SummaryValue
    End Function
End Class
