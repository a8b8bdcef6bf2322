' Partial form class whose constructor stores the given mode, builds the designer components and
' makes the window resizable. In ChangeAttenstion mode it loads company, item and business data
' for _CompanyCode and starts a new purchase invoice/order row dated now. GetTotal returns a grid
' column's first summary value.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim flag As Boolean = False

    Public Sub New(ByVal Mode As Mode)

        formMode = Mode

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True

        Me.MaximizeBox = True

        ' Lookup tables are filled before the new row is added, so bound editors can resolve their
        ' values.
        If Mode = Global.LanroVel.Mode.ChangeAttenstion Then
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            ' AddNew makes the new row current, so the following calls write its dates.
            Purchase_Invoice_OrderBindingSource.AddNew()
            SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "[Invoice Date]", Now)
            SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "[Due Date]", Now)
        End If

    End Sub

    Public Function GetTotal(ByVal col As GridColumn) As Object
        ' Only the first summary item is read, cast to GridSummaryItem.
        Return CType(col.Summary(0), GridSummaryItem).SummaryValue
    End Function

    ''' <summary>
    ''' A List, so entries keep insertion order and duplicates are allowed.
    ''' </summary>
    Dim iDeletedDictionary As New System.Collections.Generic.List(Of DeletedList)
End Class
