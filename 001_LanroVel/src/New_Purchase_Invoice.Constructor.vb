' The constructor prepares the purchase invoice form for the requested mode: edit loads the
' lookups plus the invoice and its item lines for EditRecordID, new loads the lookups and starts a
' blank invoice dated today, and delete drops the current bound row; GetTotal reads a grid column
' summary.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Utils
Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Becomes True only in edit mode, after every table has been filled.
    ''' </summary>
    Dim flag As Boolean = False
    Dim iDeletedDictionary As New List(Of DeletedList)

    Public Sub New(Mode As Mode)

        ' This call is required by the designer.

        formMode = Mode
        InitializeComponent()
        FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        MaximizeBox = True

        ' Add any initialization after the InitializeComponent() call.
        Me.MaximizeBox = True
        Select Case Mode
            Case LanroVel.Mode.EditRow
                LayoutControlItem4.Enabled = False
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ' The invoice and its item list are both filtered by company code and
                ' EditRecordID.
                Me.Purchase_InvoiceTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Purchase_Invoice, _CompanyCode, EditRecordID)
                Me.Purchase_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Item_List, _CompanyCode, EditRecordID)
                flag = True
            Case LanroVel.Mode.ChangeAttenstion

            Case LanroVel.Mode.Adjust

            Case LanroVel.Mode.DeleteRow
                Me.PurchaseInvoiceBindingSource.RemoveCurrent()
            Case LanroVel.Mode.NewRow
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                Me.PurchaseInvoiceBindingSource.AddNew()
                ' These dates are written only after AddNew, so they land on the new row; both
                ' start as today's date with no time part.
                SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "[Invoice Date]", Now.Date)
                SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "[Due Date]", Now.Date)
        End Select
    End Sub

    Public Function GetTotal(ByVal col As GridColumn)
        ' Reads the column's first summary item, so the column needs at least one.
        Return DirectCast(col.Summary(0), GridSummaryItem).SummaryValue
    End Function
End Class
