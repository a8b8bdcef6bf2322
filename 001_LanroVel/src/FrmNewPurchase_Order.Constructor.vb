' Sets up a ribbon form for a purchase invoice order, choosing by mode which data sets to load.
' Edit mode fills the company, item and business lookups for _CompanyCode, plus the order header
' and its lines for EditRecordID. New mode fills the same lookups, then adds a blank order dated
' now. GetTotal reads a grid column's summary value.
Imports DevExpress.XtraLayout

Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid


Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Set to True only in edit mode, after the existing order and its lines are loaded.
    ''' </summary>
    Dim flag As Boolean = False
    Dim iDeletedDictionary As New List(Of DeletedList)


    Public Sub New(ByVal Mode As Mode)
        formMode = Mode
        InitializeComponent()
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        Select Case Mode
            Case LanroVel.Mode.EditRow
                LayoutControlItem4.Enabled = False
                ' Lookups are filled before the order tables so bound editors can resolve their
                ' values.
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                Me.Purchase_Invoice_OrderTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Order, _CompanyCode, EditRecordID)
                Me.Purchase_Invoice_Order_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Order_List, _CompanyCode, EditRecordID)
                flag = True
            ' The change-attention and adjust modes load no data in this constructor.
            Case LanroVel.Mode.ChangeAttenstion

            Case LanroVel.Mode.Adjust

            Case LanroVel.Mode.DeleteRow
                Me.Purchase_Invoice_OrderBindingSource.RemoveCurrent()
            Case LanroVel.Mode.NewRow
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ' The row must exist before the date setters run, since they write to the binding
                ' source's current row.
                Me.Purchase_Invoice_OrderBindingSource.AddNew()
                SetCurrentRowValueViaBinding(Me.Purchase_Invoice_OrderBindingSource, "[Invoice Date]", Now())
                SetCurrentRowValueViaBinding(Me.Purchase_Invoice_OrderBindingSource, "[Due Date]", Now())
        End Select
    End Sub

    ''' <summary>
    ''' Reads only the column's first summary item, so the column needs at least one.
    ''' </summary>
    Public Function GetTotal(ByVal col As GridColumn) As Object
        Return CType(col.Summary(0), GridSummaryItem).SummaryValue
    End Function

End Class
