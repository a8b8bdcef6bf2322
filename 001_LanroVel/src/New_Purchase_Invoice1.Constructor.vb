Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim flag As Boolean = False
    Dim iDeletedDictionary As New List(Of DeletedList)

    ''' <summary>
    ''' formMode is set before InitializeComponent, so anything that runs during component
    ''' initialization already sees the requested mode.
    ''' </summary>
    Public Sub New(ByVal Mode As Mode)

        ' This call is required by the designer.
        formMode = Mode
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        ' Only this mode loads the lookup tables and starts a new invoice row. In any other mode
        ' the item and business tables are not filled here, and no row is added.
        If Mode = Global.LanroVel.Mode.ChangeAttenstion Then


            ' Both adapters receive _CompanyCode as their fill parameter, so the loaded items and
            ' businesses belong to the current company.
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, (_CompanyCode))
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, (_CompanyCode))
            ' AddNew makes the new row the current row of the binding source. The two date
            ' assignments below write to the current row, so they must stay after this call.
            Me.PurchaseInvoiceBindingSource.AddNew()

            ' Now carries the time of day as well as the date. Invoice Date and Due Date start
            ' with the same timestamp, so a new invoice falls due on its own issue date until the
            ' user changes it.
            SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "[Invoice Date]", Now)
            SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "[Due Date]", Now)
        End If


    End Sub
    ''' <summary>
    ''' Returns the value of the column's first summary item only, so the column needs at least one
    ''' summary item defined. The result is an Object, and the caller must convert it to a number.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function

End Class
