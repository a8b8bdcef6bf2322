' Part of a delivery challan form. When opened in the ChangeAttenstion mode, the constructor loads
' the company, item and business tables, adds a new challan row, and fills in its ID and dates.
' The ID comes from GETCODE, which reads the company row's last challan number, writes back that
' number plus one, and formats it after the prefix with a zero-padded mask. A selection handler
' shows or hides two layout items, and GetTotal reads a grid column's summary value.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As New System.Text.StringBuilder()
    Dim numbers As New System.Text.StringBuilder()
    Dim CodeFormat As New System.Text.StringBuilder()
    Dim LastCodeNumber As Integer = 0

    Public Function GETCODE()
        Dim Code As String
        Dim lastNumber As Integer
        Dim i As Integer

        ' CodeFormat is a form-level field, so it must be cleared or the mask would grow on every call.
        CodeFormat.Clear()
        ' With _InvoiceLength 4 the mask is "0000", so a stored last number of 7 gives the prefix
        ' followed by "0008".
        For i = 1 To _InvoiceLength
            CodeFormat.Append("0")
        Next

        ' Val gives 0 for an empty or non-numeric value, so the first code then gets number 1.
        lastNumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast"))
        ' The counter on the current company row is advanced on every call, before the code is
        ' built.
        SetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast", lastNumber + 1)
        Code = _DeliveryChallanPrefix & String.Format("{0:" + CodeFormat.ToString() + "}", CInt(lastNumber + 1))

        Return Code
    End Function

    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' Only "TSC" shows items 7 and 8; any other value hides both.
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Sub New(Mode As Mode) ' Form Open in Main Form

        ModuleGeneralSetting()
        formMode = Mode
        ' This call is required by the designer.
        InitializeComponent()

        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        ' Add any initialization after the InitializeComponent() call.
        Me.MaximizeBox = True ' call the module ModuleGeneralSetting() for latest setting of these products from database
        If Mode = Mode.ChangeAttenstion Then
            ' Company must be filled before GETCODE, which reads the current row of
            ' CompanyBindingSource.
            Me.CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)


            ' AddNew makes the new row current, so the following value setters write into it.
            Delivery_ChallanBindingSource.AddNew()
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan ID]", GETCODE())
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan Date]", Now)
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Due Date]", Now)
        End If

    End Sub

    Public Function GetTotal(col As GridColumn)
        ' Reads only the first summary item of the column.
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function
    Dim DeletedItems As New List(Of DeletedList)

    End Class
