' Sets up a sale-return invoice form. The constructor stores the mode, builds the designer
' components, loads the company, item, business and sale-invoice tables for _CompanyCode, then
' adds a blank return row. GETCODE makes the next invoice code from the company's stored last sale
' number, and GetTotal reads a grid column's summary.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Animation
Imports System.Net.Mail
Imports System.Runtime.Remoting.Activation
Imports System.Text
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Sub New(ByVal Mode As Mode)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        formMode = Mode
        ' This call is required by the designer.
        InitializeComponent()

        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)

        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        Me.Sale_InvoiceTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice, _CompanyCode)

        ' Adds a new return record so the form opens ready for entry.
        Sale_Invoice_ReturnBindingSource.AddNew()
    End Sub
    Public Function GETCODE()
        Dim zeroFormat As New StringBuilder
        Dim code As String
        ' Builds one zero per digit, e.g. "00000" when _InvoiceLength is 5.
        For counter = 1 To _InvoiceLength
            zeroFormat.Append("0")
        Next
        Dim lastNumber As Int32
        lastNumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))
        ' Writes the incremented number back, so each call uses up one number; with last 41 and
        ' length 5 the code is the prefix plus "00042".
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", lastNumber + 1)
        code = _NewSalePrefix + String.Format("{0:" + Convert.ToString(zeroFormat) + "}", (lastNumber + 1))

        Return code
    End Function
    Public Function GetTotal(ByVal col As GridColumn)
        ' Reads only the column's first summary item.
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function
    Dim characters As New StringBuilder
    Dim numbers As New StringBuilder
    Dim s As New StringBuilder
    Dim iDeletedDictionary As New List(Of DeletedList)
End Class
