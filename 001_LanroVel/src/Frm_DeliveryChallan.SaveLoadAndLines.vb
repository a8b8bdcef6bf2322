' Edits one delivery challan: a header row bound to Delivery_ChallanBindingSource and its item
' lines in GridView1. Choosing a party in TextEdit2 sets the address and button tags, switches
' between IGST and SGST/CGST columns, and puts the party's state in the ribbon caption.
' LeaveOrEditvalueEvent reads that caption to decide which tax to compute when focus leaves a
' cell, row or the grid. The save button numbers a new challan from the company's latest one, then
' save writes the company row, the header and the lines, in that order.
Imports System.Data
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Skins
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraBars.Docking2010
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports
Imports DevExpress.XtraGrid

Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Returns the value of the column's first footer summary item, so the column must have one.
    ''' The result is Object, which makes arithmetic on several totals late-bound.
    ''' </summary>
    Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function

    ''' <summary>
    ''' Header totals come from the grid footers, so lines must be recalculated before this runs.
    ''' Any noclose value other than "noclose" closes the form once the lines are stored.
    ''' </summary>
    Sub save(ByVal noclose As String)
        Dim Id As Object
        Dim ArrMonths() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' Copies each line's current Quantity into LastQuantity so the stored line keeps the
        ' quantity it was saved with.
        For i As Integer = 0 To GridView1.DataRowCount - 1
            Me.GridView1.SetRowCellValue(i, colLastQuantity, Me.GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Company Code", _CompanyCode)
        ' Total Invoice and Grand Total both take the sum of line totals, which already include
        ' tax.
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total Tax adds the four tax footers, so it equals Grand Total minus Total Taxable.
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "User_ID", _UserName)
        ' Month is stored as a name: DateTime.Month runs 1 to 12 and the array 0 to 11, so a date
        ' in March (3) picks index 2, "March".
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Month", ArrMonths(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Year", DateEdit1.DateTime.Year())

        Try
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            ' Persists DeliveryChallnLast set while numbering. Errors here are reported, and the
            ' challan save still goes ahead.
            CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            ' Refills the company row for _CompanyCode so the bound row matches what is now
            ' stored.
            CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        ' A header failure exits, so lines are never written without their header.
        Try
            Me.Validate()
            Me.Delivery_ChallanBindingSource.EndEdit()
            Me.Delivery_ChallanTableAdapter.Update(Me.DrateNex_OfficeDataSet.Delivery_Challan)
        Catch exx As Exception
            ErrorMessage(exx)
            Exit Sub
        End Try

        ' The id is read only after the header Update and is then written into InvoiceCode on
        ' every line, linking the lines to this challan.
        Id = GetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "id")

        For i As Integer = 0 To GridView1.DataRowCount - 1
            Me.GridView1.SetRowCellValue(i, colInvoiceCode, Id)
        Next
        Try
            Me.Validate()
            Me.Delivery_Challan_ListBindingSource.EndEdit()
            Me.Delivery_Challan_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Delivery_Challan_List)
            ' The form closes only when the lines save without error. A failure leaves it open.
            If noclose <> "noclose" Then Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Grays the computed columns, gives them a header image and builds their captions from field
    ''' names, turning underscores into dots, so a field ending in "_" shows a trailing ".".
    ''' </summary>
    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim cols() As GridColumn = New GridColumn() {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
        For i As Integer = 0 To cols.Length - 1
            Dim col As GridColumn = cols(i)
            col.AppearanceCell.ForeColor = Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader
            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next

        ' Attached here rather than with Handles; leaving the grid runs the same recalculation as
        ' leaving a row.
        AddHandler GridControl1.Leave, AddressOf GridControl1_Leave
        ' Item is added hidden so its value is in the popup rows without showing. The other fields
        ' are visible for searching.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns("Sell Include Tax").Caption = "Include Tax"

        ' Groups the popup by Type, with every group expanded.
        RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True


    End Sub

    ''' <summary>
    ''' Finds the data-source row for the editor's current key and returns one field from it. Any
    ''' exception, such as no matching row or a wrong field name, returns "".
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim Edit As DevExpress.XtraEditors.LookUpEdit = sender
            Dim row As DataRowView = Edit.Properties.GetDataSourceRowByKeyValue(CType(Edit, DevExpress.XtraEditors.BaseEdit).EditValue)
            Return row(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' The Role and GST Tin buttons are enabled only when the party has a value to show.
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If
        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem2.Tag <> "" Then
            BarButtonItem2.Enabled = True
        Else
            BarButtonItem2.Enabled = False
        End If
        ' If the party's state equals the company's, SGST and CGST columns are shown and IGST
        ' hidden. Otherwise the reverse. The alerts appear only when a party is entered.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True
            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If
        End If

        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Role", LookUpColumn(sender, "Role"))


        ' The caption holds the party's state and is the value LeaveOrEditvalueEvent compares with
        ' _CompanyState, so a line recalculated afterward follows this choice.
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If
        ' Line add/delete buttons work only while a party is chosen.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        ' Moving focus between the first two visible columns commits the pending cell edit and
        ' raises FocusedColumnChanged, recalculating the line. At least two visible columns are
        ' needed.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        If DxValidationProvider1.Validate = False Then Exit Sub
        WaitStart()
        Try
        ' Only a new challan gets a code. With no earlier challan for the company, no code is set
        ' here.
        If formMode = Mode.NewRow Then
            With New DataClasses1DataContext
                ' The company's latest challan is taken by highest id, not by code.
                Dim Last As Delivery_Challan = (From i In .Delivery_Challans Where i.Company_Code = _CompanyCode Select i Order By i.id Descending).FirstOrDefault
                CodeFormat.Clear()
                For ii As Integer = 1 To _InvoiceLength
                    CodeFormat.Append("0")
                Next
                If Last IsNot Nothing Then
                    Dim Lastcode As String = Last.Challan_ID
                    ' Cuts the current prefix off the last code and parses the rest. Example:
                    ' prefix "DC", _InvoiceLength 4, last "DC0041" gives 41, then "DC0042" with
                    ' DeliveryChallnLast 42. A non-numeric remainder throws, and save is not
                    ' reached.
                    Dim ID As String = Lastcode.Substring(Convert.ToInt32(_DeliveryChallanPrefix.Length))
                    LastCodeNumber = CType(ID, Integer)

                    SetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast", CType(LastCodeNumber.ToString(), Double) + 1)
                    SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan ID]", _DeliveryChallanPrefix & String.Format("{0:" & CodeFormat.ToString & "}", CType(LastCodeNumber.ToString(), Double) + 1))
                End If

            End With
        End If

        save("")
        Finally
            ' WaitStop runs even when numbering or save throws.
            WaitStop()
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        ' Commits the current cell edit before showing the stored party Role. BarButtonItem2 does
        ' the same for GST Tin.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub

    ''' <summary>
    ''' Recalculates the focused line. Example: rate 100, quantity 3, discount 5 gives discount 15
    ''' and taxable 285. If states match at 9% SGST and 9% CGST, each is 25.65 and IGST is 0. A 1%
    ''' CESS adds 2.85, making the total 339.15.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()

        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        ' Taxable value is rate times quantity less the line discount, so the discount is already
        ' out of it.
        SetRowValue(GridView1, colTaxableValues, ((GetRowValue(GridView1, col1rate)) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' Compares against the caption set when the party was chosen. IGST and SGST/CGST are
        ' mutually exclusive, and the unused ones are zeroed.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST) / 100)
            SetRowValue(GridView1, colCGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        SetRowValue(GridView1, colCESSAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS) / 100)
        Dim taxableLessDiscount As Double = Val(GetRowValue(GridView1, colTaxableValues)) - Val(GetRowValue(GridView1, colTotalDiscount))
        Dim total_tax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' The line total is taxable value plus all taxes. The discount is not subtracted again.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + total_tax)
    End Sub
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        ' Commits the recalculated values to the data source before focus leaves the row, so
        ' footers and save see them.
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub


    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' Tag "new" adds a line and opens the editor on its first visible column. Any other button
        ' deletes the selected rows.
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim HeaderID As Integer
            If Convert.ToString(GridView1.GetFocusedRowCellValue(colInvoiceCode)) = "" Then
                ' Assigning Nothing to an Integer gives 0.
                HeaderID = Nothing
            Else
                HeaderID = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If
            Dim NewDeletedItem As New DeletedList With {.ItemID = GridView1.GetFocusedRowCellValue(colItem), .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity), .ChallanID = HeaderID}
            ' A ChallanID of 0 converts to False, so only lines of an already saved challan are
            ' recorded in DeletedItems with their item and quantity.
            If NewDeletedItem.ChallanID Then
                DeletedItems.Add(NewDeletedItem)
            End If
            GridView1.DeleteSelectedRows()
        End If

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1_BeforePopup(sender As Object, e As EventArgs)

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowCellClick(sender As Object, e As RowCellClickEventArgs)

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowCountChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowLoaded(sender As Object, e As RowEventArgs)

    End Sub

    ''' <summary>
    ''' Reads the column from the row focused in the editor's popup view, reached late-bound through
    ''' Properties.View.
    ''' </summary>
    Function GetFromSearchLookup(ByVal s As Object, ByVal col As String)
        Dim view As GridView = s.Properties.View
        Dim val = view.GetRowCellValue(view.FocusedRowHandle, col)
        Return val
    End Function

    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        ' BeforeLeaveRow never reads its event arguments, so passing Nothing is accepted.
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub
End Class
