' Saves a purchase invoice entered in a grid form and records its effect on two running ledgers.
' save copies each row's quantity into its last-quantity column and writes totals summed from grid
' columns into the bound invoice row. It then pushes the company and invoice tables through their
' table adapters and inserts one item-list row per grid row, each tagged with the invoice id read
' after the update. The party lookup handler enables the toolbar buttons and chooses between the
' IGST column and the SGST/CGST columns. Linq_Management_ForNew and saveinventory each append a
' ledger row that continues from the latest existing row's balance.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlTypes
Imports DevExpress.XtraRichEdit
Imports DevExpress.Office.Utils
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports Microsoft.SqlServer
Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Management.Smo
Imports DevExpress.XtraEditors.Controls
Imports LanroVel.New_Purchase_Invoice1

Partial Public Class New_Purchase_Invoice1
    Inherits RibbonForm

    ''' <summary>
    ''' Only the exact string "noclose" keeps the form open after a successful save; any other value
    ''' closes it.
    ''' </summary>
    Public Sub save(noclose As String)
        Dim i As Integer
        ' Copies Quantity into LastQuantity on every row, so the Last_Quantity stored for each
        ' item further down equals the quantity at the time of this save.
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Company Code", _CompanyCode)
        ' Each header total is GetTotal over one grid column, written into the current invoice row
        ' before that row is pushed to the database.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total Tax is the sum of four column totals; for example IGST 0, SGST 90, CGST 90 and
        ' CESS 20 give 200.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        ' Grand Total is taken from the text box as shown, not recomputed from the grid here.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Grand Total", txtGrandtot.Text)
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "User_ID", _UserName)
        Dim MonthNames() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' Month is converted to a zero-based index into the name array; a March date gives Month
        ' 3, index 2, "March".
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Month", MonthNames(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Year", DateEdit1.DateTime.Year)
        ' The company and invoice updates sit in separate Try blocks, so a failed company update
        ' is reported and the invoice update is still attempted.
        Try
            Me.Validate()
            CompanyBindingSource.EndEdit()
            CompanyTableAdapter.Update(DrateNex_OfficeDataSet.Company)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
        Try
            Me.Validate()
            PurchaseInvoiceBindingSource.EndEdit()
            Purchase_InvoiceTableAdapter.Update(DrateNex_OfficeDataSet.Purchase_Invoice)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
        ' The id is read from the invoice row after its update and stamped on every grid row, then
        ' used as each item's Invoice_Code below.
        Dim id = GetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "id")
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, id)
        Next

        ' Each item row is submitted on its own, so an exception on row j leaves rows before j
        ' stored, and the Catch skips the Close.
        Try
            Me.Validate()
            Dim db As New DataClasses1DataContext()
            Dim j As Integer
            For j = 0 To GridView1.DataRowCount - 1
                Dim itemRow As New Purchase_Invoice_Item_List
                With itemRow
                    ' Item is assigned without an explicit Convert, unlike the other fields, and
                    ' relies on Visual Basic's implicit conversion.
                    .Item = GridView1.GetRowCellValue(j, colItem)
                    .Description = Convert.ToString(GridView1.GetRowCellValue(j, colDescription))
                    .Type = Convert.ToString(GridView1.GetRowCellValue(j, colType))
                    .HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(j, colhsn_sac))
                    .Quantity = Convert.ToInt32(GridView1.GetRowCellValue(j, colQuantity))
                    ._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(j, col1rate))
                    ._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(j, col1discount))
                    .Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(j, colTotalDiscount))
                    .Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(j, colTaxableValues))
                    .CGST = Convert.ToDouble(GridView1.GetRowCellValue(j, colCGST))
                    .CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colCGSTAmt_))
                    .SGST = Convert.ToDouble(GridView1.GetRowCellValue(j, colSGST))
                    .SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colSGSTAmt_))
                    .IGST = Convert.ToDouble(GridView1.GetRowCellValue(j, colIGST))
                    .IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colIGSTAmt_))
                    .CESS = Convert.ToDouble(GridView1.GetRowCellValue(j, colCESS))
                    .CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colCESSAmt_))
                    .Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(j, colTotalAmt_))
                    .Invoice_Code = Convert.ToString(id)
                    .Company_Code = Convert.ToInt32(_CompanyCode)
                    .Last_Quantity = Convert.ToInt32(GridView1.GetRowCellValue(j, colLastQuantity))
                    db.Purchase_Invoice_Item_Lists.InsertOnSubmit(itemRow)
                    db.SubmitChanges()
                End With
            Next
            ' Reached only after every item row was submitted, so the form never closes after a
            ' failure in this block.
            If noclose <> "noclose" Then
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads Role and GST Tin of the chosen party through LookUpColumn and enables each matching
    ''' toolbar button only when its value is non-empty.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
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

        ' A party in the company's own state shows the SGST and CGST columns and hides IGST; any
        ' other state does the reverse.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            ' The alert appears only when a party is actually chosen, not when the field is
            ' cleared.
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
        ' Both values are copied into the invoice row so they are saved with it.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If
        ' The button panel is usable only while a party is chosen; with one chosen, focus moves on
        ' to TextEdit1.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
            TextEdit1.Focus()
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns without writing when the grid total equals OldValue, and also when the party has no
    ''' earlier ledger row, because the new row continues from the latest one.
    ''' </summary>
    Sub Linq_Management_ForNew()
        Dim db As New DataClasses1DataContext

        Dim lastLedger As Business_Balance_Ledger
        Dim ledgerRow As Business_Balance_Ledger

        If GetTotal(colTotalAmt_) = OldValue Then
            Exit Sub
        End If

        'If data is already exist in sDateEdit1.DateTimeledger table then find difference And execut this code 
        '----- Creat LEDGER ENTRY ----
        lastLedger = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If lastLedger IsNot Nothing Then
            'Purchase item entry
            ledgerRow = New Business_Balance_Ledger
            With ledgerRow
                .Date = DateEdit1.DateTime
                .Type = "Purchase Item"
                ' In new mode the full grid total becomes the Credit; in edit mode Type, Note and
                ' Debit or Credit are replaced by the difference.
                .Note = GetTotal(colTotalAmt_).ToString & " Ruppes credit added"
                If formMode = Mode.EditRow Then
                    .Type = "Purchase Item Adjust"
                    ' With OldValue 1000 and a new total of 800, Debit is 200; with a new total of
                    ' 1200, Credit is 200. Equal values never get here because of the early exit.
                    If OldValue > GetTotal(colTotalAmt_) Then
                        Dim difference = OldValue - GetTotal(colTotalAmt_)
                        .Note = difference.ToString & " Ruppes cleared from purchase"
                        .Debit = difference
                    ElseIf OldValue < GetTotal(colTotalAmt_) Then
                        Dim difference = GetTotal(colTotalAmt_) - OldValue
                        .Note = difference.ToString & " Ruppes added from sale"
                        .Credit = difference
                    End If
                End If
                .Doc_No = TextEdit1.Text
                .Company_Code = _CompanyCode
                .Identy = Val(TextEdit2.EditValue)
                If formMode = Mode.NewRow Then
                    .Credit = GetTotal(colTotalAmt_)
                End If
                ' The default closing balance adds the full total, so a last balance of 5000 and a
                ' new total of 800 give 5800.
                .Closing_Balance = Convert.ToDouble(lastLedger.Closing_Balance) + GetTotal(colTotalAmt_)
                ' In edit mode one branch always runs, since equal values returned earlier. With a
                ' last balance of 5000, a drop from 1000 to 800 gives 4800, and a rise to 1200
                ' gives 5200.
                If formMode = Mode.EditRow Then
                    If OldValue > GetTotal(colTotalAmt_) Then
                        Dim difference = OldValue - GetTotal(colTotalAmt_)
                        .Closing_Balance = lastLedger.Closing_Balance + (-difference)
                    ElseIf OldValue < GetTotal(colTotalAmt_) Then
                        Dim difference = GetTotal(colTotalAmt_) - OldValue
                        .Closing_Balance = lastLedger.Closing_Balance + difference
                    End If
                End If
            End With
            db.Business_Balance_Ledgers.InsertOnSubmit(ledgerRow)
            db.SubmitChanges()
        End If
    End Sub


    ''' <summary>
    ''' Appends one inventory ledger row per grid row and submits each separately; an item with no
    ''' earlier ledger row gets no entry.
    ''' </summary>
    Sub saveinventory()
        Dim db As New NewsDBMLDataContext
        Dim j As Integer
        For j = 0 To GridView1.DataRowCount - 1
            Dim item As Integer
            item = GridView1.GetRowCellValue(j, colItem)
            Dim Qty As Integer
            Qty = GridView1.GetRowCellValue(j, colQuantity)

            '----- Creat Inventory LEDGER ----
            Dim lastInventory As tblinventoryledger

            ' The latest row for the item is the one with the highest id, and its Available is the
            ' starting stock.
            lastInventory = (From i In db.tblinventoryledgers Where i.Item = Val(item) Order By i.id Descending Select i).FirstOrDefault
            If lastInventory IsNot Nothing Then
                Dim available = lastInventory.Available
                Dim invLedger As New tblinventoryledger
                With invLedger
                    .Purchased = Qty
                    ' Stock carries forward; Available 40 plus a purchase of 10 gives 50.
                    .Available = Convert.ToInt32(available) + Qty
                    ' The entry is dated with the current clock time, not the invoice date in
                    ' DateEdit1.
                    .Date = Now
                    ' The note begins with a gray color tag, so the markup is stored as part of
                    ' the text.
                    .Note = "<color=gray>" & Qty.ToString & " Item Purchased"
                    .Type = "Purchase"
                    .Doc_No = TextEdit1.Text
                    .Item = Val(item)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(invLedger)
                db.SubmitChanges()
            End If
            '----- Creat Inventory LEDGER ----
        Next
    End Sub
End Class
