' Sets up a quotation form. In ChangeAttenstion mode the constructor loads company, item and
' business data for _CompanyCode, adds a quotation row, and fills in its code from GETCODE and the
' current time as both quotation and due date. GETCODE reads and advances the company row's
' Qt_Last counter, so the company data must be loaded first.
Imports System.Data.SqlClient
Imports System.Text
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid

Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As StringBuilder = New StringBuilder()
    Dim numbers As StringBuilder = New StringBuilder()
    Dim CodeFormat As StringBuilder = New StringBuilder()

    Public Function GETCODE()
        Dim Code As String
        Dim lastNumber As Integer
        Dim Zero As String
        Dim zeros As StringBuilder = New StringBuilder

        ' The number of zeros sets the minimum digit width of the numeric part of the code.
        For j = 1 To _InvoiceLength
            zeros.Append("0")
        Next

        ' Val turns a blank or non-numeric counter into 0, and the incremented value is written
        ' back at once, so each call advances the counter.
        lastNumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last", lastNumber + 1)
        ' With _InvoiceLength 4 and Qt_Last 41, the format is {0:0000} and the code is _QTPrefix
        ' followed by 0042.
        Code = _QTPrefix _
                    + String.Format("{0:" + zeros.ToString + "}", lastNumber + 1)
        Return Code
    End Function
    Public Sub New(ByVal Mode As Mode)

        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        formMode = Mode
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If Mode = Mode.ChangeAttenstion Then
            ' The company row must be filled before GETCODE reads Qt_Last from it.
            CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
            ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
            ' AddNew comes first so the following SetCurrentRowValueViaBinding calls write into
            ' the new quotation row.
            QuotationBindingSource.AddNew()
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation ID]", GETCODE())
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation Date]", Now)
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Due Date]", Now)
        End If
    End Sub
    Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        ' Returns the value of the column's first summary item.
        Return TryCast(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function


    Dim LastCodeNumber As Integer = 0
    Dim DeletedItems As New List(Of DeletedList)

    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' Only the value "TSC" shows layout items 8 and 7, and any other value hides both.
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        End If
    End Sub


End Class
