' Sets up the quotation form in one of two modes and generates new quotation codes. The
' constructor loads company, item and business data for _CompanyCode. In new mode it then adds a
' quotation row, stamps it with a code from GETCODE and sets both dates to now. In any other mode
' it loads the existing quotation and its list rows by EditRecordID. GETCODE depends on the
' company data being filled first.
Imports System.Data.SqlClient
Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As New Text.StringBuilder
    Dim numbers As New Text.StringBuilder
    Dim CodeFormat As New Text.StringBuilder
    Dim LastCodeNumber As Integer = 0

    ''' <summary>
    ''' Each call advances Qt_Last by one on the current company row, so a second call yields the
    ''' next code rather than repeating the first.
    ''' </summary>
    Public Function GETCODE()
        ' CodeFormat is a field, so it is cleared first; otherwise a second call with length 5
        ' would pad to ten digits.
        CodeFormat.Clear()
        For i As Integer = 1 To _InvoiceLength
            CodeFormat.Append("0")
        Next
        ' Val reads only leading digits and gives 0 when there are none, so numbering then starts
        ' at 1.
        Dim lastNumber As Integer = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last", lastNumber + 1)
        ' With _InvoiceLength 5 and Qt_Last 41, CodeFormat holds "00000" and the code is _QTPrefix &
        ' "00042". Zero padding only sets a minimum width, so 123456 keeps all six digits.
        Dim Code As String = _QTPrefix & String.Format("{0:" & CodeFormat.ToString & "}", lastNumber + 1)
        Return Code
    End Function

    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' "TSC" shows both layout items, and any other value hides them.
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Public Sub New(Mode As Mode)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        formMode = Mode
        InitializeComponent()
        ' The company table must be filled before GETCODE runs, because GETCODE reads Qt_Last
        ' through CompanyBindingSource.
        If Mode = Mode.NewRow Then
            CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
            ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
            ' AddNew makes the new row current, so the following Set calls write into it.
            QuotationBindingSource.AddNew()
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation ID]", GETCODE)
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation Date]", Now)
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Due Date]", Now)
        Else
            LayoutControlItem4.Enabled = False
            CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
            ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
            QuotationTableAdapter.FillBy(DrateNex_OfficeDataSet.Quotation, _CompanyCode, EditRecordID)
            Quotation_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Quotation_List, _CompanyCode, EditRecordID)
        End If
    End Sub

    Dim DeletedItems As New List(Of DeletedList)

    ''' <summary>
    ''' Only the column's first summary item is read.
    ''' </summary>
    Public Function GetTotal(col As DevExpress.XtraGrid.Columns.GridColumn)
        Return col.Summary(0).SummaryValue
    End Function

End Class
