' Form for creating or editing a delivery challan, with behaviour chosen by the Mode passed to the
' constructor. For a new challan it loads the company, item and business tables, adds a row, and
' stamps it with a generated ID and the current date. Otherwise it disables one layout item and
' loads the existing challan and its list rows for EditRecordID. GETCODE builds the ID by reading
' and incrementing the last-challan counter on the current company row.
Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private characters As New System.Text.StringBuilder
    Private numbers As New System.Text.StringBuilder
    Private CodeFormat As New System.Text.StringBuilder
    Dim LastCodeNumber As Integer = 0
    Dim DeletedItems As New List(Of DeletedList)

    Function GETCODE()


        ' Appends one zero to CodeFormat per _InvoiceLength, building the numeric format mask; a
        ' length of 4 gives "0000".
        For iLoopVar As Integer = 1 To _InvoiceLength
            CodeFormat.Append("0")
        Next

        Dim Code As String
        ' Val yields 0 for an empty or non-numeric counter, so the first code gets number 1. The
        ' incremented counter is written back to the company row before the code is built.
        Dim lastNumber As Integer = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast", lastNumber + 1)
        ' With prefix "DC", mask "0000" and a stored counter of 41, the result is "DC0042".
        Code = _DeliveryChallanPrefix & String.Format("{0:" & CodeFormat.ToString & "}", lastNumber + 1)
        Return Code

    End Function

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub


    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged

        ' The two layout items are shown only when the selection is "TSC"; any other value hides
        ' them.
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

    End Sub



    Public Sub New(Mode As Mode)
        MyBase.New()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = 1
        Me.MaximizeBox = True
        formMode = Mode
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Mode = Mode.NewRow Then
            ' The company table is filled first because GETCODE below reads its counter from the
            ' current company row.
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)


            ' The new row must exist before its ID and dates can be set through the binding
            ' source.
            Delivery_ChallanBindingSource.AddNew()

            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan ID]", GETCODE)
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan Date]", Now)
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Due Date]", Now)

        Else
            LayoutControlItem4.Enabled = False

            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)

            ' Both the challan and its list rows are filtered by company and EditRecordID.
            Me.Delivery_ChallanTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Delivery_Challan, _CompanyCode, EditRecordID)
            Me.Delivery_Challan_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Delivery_Challan_List, _CompanyCode, EditRecordID)

        End If
    End Sub
End Class
