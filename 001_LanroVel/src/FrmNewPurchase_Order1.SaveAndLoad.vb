' Saves a purchase order and drives its entry form. On save, the code writes grid totals, user,
' counter, month and year into the current header row through its binding source, then updates the
' company and order tables. After that it reads the header id back and inserts one order-list
' record per grid line through a LINQ data context. Choosing a party fills both address boxes and
' enables the role and GST buttons, and comparing the party's state with the company state shows
' either the IGST columns or the SGST/CGST columns. Load sets up the item lookup and the computed
' columns, and in one mode prefills the form from a saved purchase invoice.
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Text
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports System.Linq
Imports System.Data.SqlClient
Imports System.ComponentModel
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Only the exact argument "noclose" keeps the form open after the lines are inserted; any
    ''' other value, including "", closes it. The header must be saved before the lines, because
    ''' each line takes its Order_Id from the header row's id.
    ''' </summary>
    Sub save(ByVal noclose As String)
        Const K As Integer = 0
        'For Minus To Plus Quentity On Cencel 
        For i As Integer = K To GridView1.DataRowCount - 1
            ' Runs for every data row before anything is saved, so each stored Last_Quantity
            ' equals the quantity shown at save time.
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        'For Minus To Plus Quentity On Cencel 

        GridView1.EndUpdate()

        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Company Code", _CompanyCode)

        'From Grid To Control Text
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total Tax is the sum of the four tax-amount column totals; for example, IGST 0, SGST 9,
        ' CGST 9 and CESS 0 give 18.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        ' The grand total is taken from the text box rather than from a grid column total.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Grand Total", txtGrandtot.Text)
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "User_ID", _UserName)


        Dim months() As String = New String(11) {}

        months(0) = "January"
        months(1) = "February"
        months(2) = "March"
        months(3) = "April"
        months(4) = "May"
        months(5) = "June"
        months(6) = "july"
        months(7) = "August"
        months(8) = "September"
        months(9) = "October"
        months(10) = "November"
        months(11) = "December"
        ' The month name is picked by index Month - 1, so a date in March (Month 3) picks
        ' months(2), "March". Year is stored from the same DateEdit1 value.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Month", months(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Year", DateEdit1.DateTime.Year)

        ' The company table is saved in its own Try, so a failure here is reported and the order
        ' save still goes ahead.
        Try
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try


        Try

            Validate()
            Purchase_Invoice_OrderBindingSource.EndEdit()

            Purchase_Invoice_OrderTableAdapter.Update(DrateNex_OfficeDataSet.Purchase_Invoice_Order)

        Catch ex As Exception
            ' A failed header save is reported, and the item lines below are not inserted.
            ErrorMessage(ex)
            Exit Sub
        End Try


        ' Read from the current header row after its update. The same value is written into every
        ' grid line and used as each inserted line's Order_Id.
        Dim ParentId = GetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "id")
        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, ColOrder_Id, ParentId)
        Next

        Try

            Me.Validate()
            ' One data context serves all lines, but SubmitChanges runs inside the loop, so each
            ' line is committed as it is added. If row k throws, rows before k stay inserted and
            ' the form does not close.
            Dim db As New DataClasses1DataContext

            For i As Integer = 0 To GridView1.DataRowCount - 1

                Dim itemRow As New Purchase_Invoice_Order_List
                With itemRow
                    ' Item is assigned as the raw cell value, while the other fields go through
                    ' Convert.
                    .Item = GridView1.GetRowCellValue(i, colItem)
                    .Description = Convert.ToString(GridView1.GetRowCellValue(i, colDescription))
                    .Type = Convert.ToString(GridView1.GetRowCellValue(i, colType))
                    .HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(i, colhsn_sac))
                    ' Convert.ToInt32 rounds a fractional value to the nearest even integer, so
                    ' 2.5 becomes 2 and 3.5 becomes 4; a Nothing cell becomes 0.
                    .Quantity = Convert.ToInt32(GridView1.GetRowCellValue(i, colQuantity))
                    ._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(i, col1rate))
                    ._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, col1discount))
                    .Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalDiscount))
                    .Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(i, colTaxableValues))
                    .CGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGST))
                    .CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGSTAmt_))
                    .SGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGST))
                    .SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGSTAmt_))
                    .IGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGST))
                    .IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGSTAmt_))
                    .CESS = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESS))
                    .CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESSAmt_))
                    .Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalAmt_))
                    .Order_Id = Convert.ToInt32(ParentId)
                    .Company_Code = Convert.ToInt32(_CompanyCode)
                    .Last_Quantity = Convert.ToInt32(GridView1.GetRowCellValue(i, colLastQuantity))
                End With
                db.Purchase_Invoice_Order_Lists.InsertOnSubmit(itemRow)
                db.SubmitChanges()
            Next
            If noclose <> "noclose" Then
                Me.Close()
            End If

        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        ' Only the glyph button copies, placing TextEdit4's text into TextEdit3; other button
        ' kinds do nothing here.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub

    Private Sub TextEdit2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextEdit2.EditValueChanged
        ' Both address boxes receive the same Address value from the selected party.
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' LookUpColumn returns "" when no party row is found, so the role button is disabled until
        ' a party with a role is chosen.
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If

        BarButtonItem4.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem4.Tag <> "" Then
            BarButtonItem4.Enabled = True
        Else
            BarButtonItem4.Enabled = False
        End If


        ' A party whose state equals the company state shows SGST and CGST and hides IGST; any
        ' other state shows only IGST. With no party chosen, the state is "", and the alerts are
        ' skipped because TextEdit2 is empty.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hiden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True
            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visibled", "You're going to sale item to different country")
            End If
        End If

        ' The party's GST Tin and Role are also stored on the header row, so they are saved with
        ' the order.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Role", LookUpColumn(sender, "Role"))

        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        ' SelectAll runs in both branches. The button panel is enabled only while a party is
        ' chosen.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Returns the named column of the data-source row that matches the lookup's current key. Any
    ''' failure, such as a sender that is not a LookUpEdit, no row for the key or an unknown field,
    ''' returns "" instead of throwing.
    ''' </summary>
    Public Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim LookUp As LookUpEdit
            Dim currentData As System.Data.DataRowView
            LookUp = CType(sender, LookUpEdit)
            currentData = CType(LookUp.Properties.GetDataSourceRowByKeyValue(LookUp.EditValue),  _
            System.Data.DataRowView)
            Return currentData.Item(Field)
        Catch ex As Exception
            Return ("")
        End Try
    End Function

    Private Sub New_Purchase_Invoice_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Try
            'หาสีให้คอลัม 
            Dim col() As DevExpress.XtraGrid.Columns.GridColumn = {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In col
                c.AppearanceCell.ForeColor = Color.DarkGray
                c.Image = My.Resources.BuildingBlocksSaveHeader
                c.Caption = c.FieldName.ToString.Replace("_", ".")
            Next
            ' The handler is attached at run time, so leaving the grid commits the focused line.
            AddHandler GridControl1.Leave, AddressOf GridControl1_Leave

            ' The item lookup's columns are added in code: Item is hidden, and rows are grouped by
            ' Type with every group expanded.
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Purchase Include Tax").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns("Purchase Include Tax").Caption = "Include Tax"
            RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

            ' In ChangeAttenstion mode, the purchase invoice with id EditRecordID is loaded. Both
            ' dates are reset to now rather than taken from the invoice, and flag is set only when
            ' the invoice exists.
            If formMode = Mode.ChangeAttenstion Then
                Dim Db As New DataClasses1DataContext
                Dim savedBill = (From i In Db.Purchase_Invoices Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault

                If savedBill IsNot Nothing Then
                    Me.DateEdit1.DateTime = Now
                    Me.DateEdit2.DateTime = Now
                    ' Vendor_Name holds the supplier id as text. Val turns non-numeric text into
                    ' 0, and the match is also limited to the current company.
                    Dim supplier = (From i In Db.linqBusinesses Where i.id = Val(savedBill.Vendor_Name) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault()
                    If supplier IsNot Nothing Then
                        Me.TextEdit2.Text = supplier.Business_Name
                    End If
                    Me.TextEdit1.Text = savedBill.Invoice_ID
                    Me.ReferenceTextEdit.Text = savedBill.Reference
                    Me.AdvanceTextEdit.EditValue = savedBill.Advance
                    ' Lines are filled into Purchase_Invoice_Item_List for the company and the
                    ' edited record id.
                    Me.Purchase_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Item_List, _CompanyCode, EditRecordID)
                    flag = True
                End If
            End If


        Catch ex As Exception
            ' Any load error is shown as the full exception text.
            Msg(ex.ToString())
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Shows the role value that the party change stored in the button's Tag.
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Msg(BarButtonItem4.Tag)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' An empty order ID stops the save before the validation provider runs.
        If TextEdit1.Text = "" Then
            Msg("Please Enter Order ID")
            Exit Sub
        End If
        If DxValidationProvider1.Validate() Then
            WaitStart()
            ' Passing "" means the form closes once all lines are inserted.
            Me.save("")
            WaitStop()
        End If
    End Sub
    ' GridControl1.Leave (added in Load): recalculates and commits the focused line as leaving the row does.
    Private Sub GridControl1_Leave(sender As Object, e As EventArgs)
        ' The row-leave handler is called directly, with Nothing as its event arguments.
        GridView1_BeforeLeaveRow(sender, Nothing)
    End Sub
End Class
