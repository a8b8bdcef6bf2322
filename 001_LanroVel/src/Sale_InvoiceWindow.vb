' Shows a company's sale invoices in a master grid, loads the focused invoice's item lines into a
' detail grid, and builds the ribbon page that drives everything. Load marshals setup onto the UI
' thread, which styles both grids, builds the ribbon and the navigation bar, then fills the list.
' Edit, convert and new actions store the focused id in EditRecordID before opening a child form,
' and they reload the list once it returns. Printing, export and notification go through
' Reporting, which builds a Sale_Report for the focused id. Delete removes the invoice and its
' lines and posts return and credit ledger rows.
Imports System.IO
Public Class Sale_InvoiceWindow

    Public Function EditRecord(ByVal action As Mode)
        ' Nothing happens without a selected row. EditRecordID is set before New_Sale_Invoice is
        ' constructed, so it already holds the focused id when the form is created. Refresh then
        ' reloads the list after Child returns. The function has no declared type, so it returns
        ' Object, always Nothing.
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New New_Sale_Invoice(action), False)
            refresh()
        End If
        Return Nothing
    End Function

    Public Function QuotationRecord(ByVal action As Mode)
        ' This follows the same steps as EditRecord but opens the quotation form. Here the ribbon
        ' passes Mode.ChangeAttenstion rather than an edit mode.
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New Frm_Quotation1(action), False)
            refresh()
        End If
        Return Nothing
    End Function

    Public Function DeliveryRecord(ByVal action As Mode)
        ' This follows the same steps as EditRecord but opens the delivery challan form. The
        ' ribbon calls it with Mode.ChangeAttenstion.
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New Frm_DeliveryChallan1(action), False)
            refresh()
        End If
        Return Nothing
    End Function

    Public Function NewRecord()
        ' The ribbon's New button calls this through AddressOf even though it takes no parameters,
        ' which VB's relaxed delegate conversion allows. The form opens in Mode.NewRow, and the
        ' list reloads afterwards.
        Dim Selected = GridView1.FocusedRowHandle
        Child(New New_Sale_Invoice(Mode.NewRow), False)

        refresh()
        Return Nothing
    End Function

    ''' <summary>
    ''' Ribbon "Remove": deletes the focused invoice, then its item lines (matched on Invoice_Code
    ''' equal to the invoice id), as the delivery challan list does. Each line's quantity goes back to
    ''' stock as a ledger row on the item's newest one, as the purchase delete takes its goods back.
    ''' The invoice's total is credited back to its customer on the customer's newest balance row.
    ''' </summary>
    Private Sub DeleteRecord(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        If CheckRow(GridView1) Then
            If Question("Are you sure to delete this Sale Invoice ?") Then
                Dim dc As New DataClasses1DataContext
                ' Val turns the grid cell into a number before CInt, so a blank or non-numeric
                ' cell gives 0 rather than a conversion error.
                Dim rowId As Integer = CInt(Val(GetRowValue(GridView1, colid)))
                Dim invoice As Sale_Invoice = (From i In dc.Sale_Invoices Where i.id = rowId Select i).FirstOrDefault
                dc.Sale_Invoices.DeleteOnSubmit(invoice)
                ' This first commit removes only the invoice row. The invoice object stays in
                ' memory, so its Invoice_ID, Business_Name, Grand_Total and Invoice_Date can still
                ' be read below for the ledger entries.
                dc.SubmitChanges()
                ' Stock ledger rows go through a second data context. They are committed one item
                ' at a time, separately from dc's final commit.
                Dim ldb As New NewsDBMLDataContext
                ' Lines are matched on Invoice_Code equal to the numeric row id, not on
                ' Invoice_ID. ToList materialises the query before the loop marks its rows for
                ' deletion.
                For Each item In (From i In dc.Sale_Invoice_Item_Lists Where i.Invoice_Code = rowId Select i).ToList
                    dc.Sale_Invoice_Item_Lists.DeleteOnSubmit(item)
                    Dim itemId As Integer = CInt(Val(item.Item))
                    Dim qty As Integer = Convert.ToInt32(item.Quantity)
                    ' The item's newest ledger row, the one with the highest id, holds its current
                    ' Available figure. An item with no ledger row at all gets no return entry.
                    Dim last As tblinventoryledger = (From k In ldb.tblinventoryledgers Where k.Item = itemId Order By k.id Descending Select k).FirstOrDefault
                    If last IsNot Nothing Then
                        ' The new row adds the returned quantity to the last balance. For example,
                        ' last.Available 10 and a line quantity of 3 give a new row with Available
                        ' 13, plus a red note reading "3 Return (Delete Sale Invoice)".
                        ldb.tblinventoryledgers.InsertOnSubmit(New tblinventoryledger With {.Date = Now, .Doc_No = invoice.Invoice_ID, .Item = itemId, .Available = Convert.ToInt32(last.Available) + qty, .Type = "Sale Item Return", .Note = "<color=red>" & qty.ToString & " Return (Delete Sale Invoice)", .Counter_Name = GblCounterName, .User_ID = _UserName})
                        ldb.SubmitChanges()
                    End If
                Next
                ' This picks the customer's newest balance row for the current company.
                ' Business_Name holds the customer's numeric Identy, read through Val.
                Dim bal As Business_Balance_Ledger = (From i In dc.Business_Balance_Ledgers Where i.Identy = Val(invoice.Business_Name) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                ' The row credits the whole invoice back, dated with the invoice date. For
                ' example, a Closing_Balance of 500 and a Grand_Total of 120 give a new
                ' Closing_Balance of 620 and a Credit of 120. A customer with no earlier balance
                ' row gets no entry.
                If bal IsNot Nothing Then dc.Business_Balance_Ledgers.InsertOnSubmit(New Business_Balance_Ledger With {.Date = invoice.Invoice_Date, .Type = "Sale Invoice Deleted", .Note = Convert.ToDouble(invoice.Grand_Total).ToString & " Credit added via deleted invoice", .Credit = invoice.Grand_Total, .Doc_No = invoice.Invoice_ID, .Company_Code = _CompanyCode, .Identy = CInt(Val(invoice.Business_Name)), .Closing_Balance = Convert.ToDouble(bal.Closing_Balance) + Convert.ToDouble(invoice.Grand_Total)})
                ' This second commit applies both the item line deletions queued in the loop and
                ' the balance row.
                dc.SubmitChanges()
                MessageBox.Show("Delete Record Successfull.....")
                refresh()
            End If
        End If
    End Sub

    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        ' Other ribbon headers are hidden first. Each array argument gives its caption at index 0
        ' and its control name at index 1.
        HideAllHeader()
        Dim NewPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        NewPageCategory1.AutoStretchPageHeaders = True
        NewPageCategory1.Name = CategoryCaptionAndName(1)

        Dim RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        RibbonPage1.Name = PageCaptionAndName(1)

        ' A category already in the ribbon with the same name is removed, so calling this again
        ' does not add a second copy. The loop stops at the first match.
        For Each page As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If page.Name = NewPageCategory1.Name Then
                Startup.RibbonControl1.PageCategories.Remove(page)
                Startup.RibbonControl1.Pages.Remove(RibbonPage1)
                Exit For
            End If
        Next
        NewPageCategory1.Pages.Add(RibbonPage1)
        '
        'Add
        Dim btn_AddWork_Center As New DevExpress.XtraBars.BarButtonItem
        ' Every bar item takes its Id from the ribbon manager's GetNewItemId, so ids stay unique
        ' across all pages the ribbon holds.
        btn_AddWork_Center.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btn_AddWork_Center.Caption = "New"
        btn_AddWork_Center.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        AddHandler btn_AddWork_Center.ItemClick, AddressOf Me.NewRecord
        Dim RibbonPageGroup1 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New")
        RibbonPageGroup1.ShowCaptionButton = False
        RibbonPageGroup1.AllowTextClipping = False
        RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_AddWork_Center})
        '
        'btn_DeleteWork_Center
        '
        Dim btn_DeleteWork_Center As New DevExpress.XtraBars.BarButtonItem
        btn_DeleteWork_Center.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btn_DeleteWork_Center.Caption = "Remove"
        btn_DeleteWork_Center.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        AddHandler btn_DeleteWork_Center.ItemClick, AddressOf DeleteRecord
        Dim RibbonPageGroup7 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete")
        RibbonPageGroup7.ShowCaptionButton = False
        RibbonPageGroup7.AllowTextClipping = False
        RibbonPageGroup7.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_DeleteWork_Center})
        '
        'Edit
        '
        Dim btn_EditWork_Center As New DevExpress.XtraBars.BarButtonItem
        btn_EditWork_Center.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btn_EditWork_Center.Caption = "Edit"
        btn_EditWork_Center.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        AddHandler btn_EditWork_Center.ItemClick, Sub()
                                                       ' The row check and id are set here and then again
                                                       ' inside EditRecord, which opens the invoice form in
                                                       ' edit mode.
                                                       If CheckRow(GridView1) Then
                                                           EditRecordID = GetRowValue(GridView1, colid)
                                                           EditRecord(Mode.EditRow)
                                                       End If
                                                   End Sub

        Dim btn_QuotationInvoice As New DevExpress.XtraBars.BarButtonItem
        btn_QuotationInvoice.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btn_QuotationInvoice.Caption = "Invoice To Quotation"
        btn_QuotationInvoice.LargeGlyph = New Bitmap("Images\invoice.png")
        AddHandler btn_QuotationInvoice.ItemClick, Sub()
                                                        If CheckRow(GridView1) Then
                                                            EditRecordID = GetRowValue(GridView1, colid)
                                                            QuotationRecord(Mode.ChangeAttenstion)
                                                        End If
                                                    End Sub

        Dim btn_DeliveryChallanInvoice As New DevExpress.XtraBars.BarButtonItem
        btn_DeliveryChallanInvoice.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btn_DeliveryChallanInvoice.Caption = "Invoice To Delivery Challan"
        btn_DeliveryChallanInvoice.LargeGlyph = New Bitmap("Images\delivery-cart.png")
        AddHandler btn_DeliveryChallanInvoice.ItemClick, Sub()
                                                              If CheckRow(GridView1) Then
                                                                  EditRecordID = GetRowValue(GridView1, colid)
                                                                  DeliveryRecord(Mode.ChangeAttenstion)
                                                              End If
                                                          End Sub

        Dim InvoiceST As New DevExpress.XtraBars.BarButtonItem
        InvoiceST.Caption = "Invoice"
        InvoiceST.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ' The button part of this drop-down opens a print preview through Reporting(PRINTSHOW).
        ' Because ActAsDropDown is False, only its arrow opens popupMenu1, which holds quick print
        ' and PDF export.
        InvoiceST.LargeGlyph = ImageCollection2.Images("FileInternetFax.png")
        InvoiceST.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        InvoiceST.ActAsDropDown = False
        InvoiceST.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        AddHandler InvoiceST.ItemClick, Sub() Reporting(LanroVel.Reporting.PRINTSHOW)

        Dim popupMenu1 As DevExpress.XtraBars.PopupMenu = _
        New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim btn_QuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btn_QuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btn_QuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btn_QuickPrint.ItemClick, Sub() Reporting(LanroVel.Reporting.QUICKPRINT)

        Dim ExportToM As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportToM.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim pdf1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        pdf1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        pdf1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler pdf1.ItemClick, Sub() Reporting(LanroVel.Reporting.PDF)

        ' This report button works on the grid itself rather than on a Sale_Report. Its click
        ' previews GridView1, and its drop-down (popupMenu2) prints the grid directly.
        Dim Rports As New DevExpress.XtraBars.BarButtonItem
        Rports.Caption = "Report"
        Rports.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Rports.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        Rports.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Rports.ActAsDropDown = False
        AddHandler Rports.ItemClick, Sub() GridView1.ShowPrintPreview()

        Dim popupMenu2 As DevExpress.XtraBars.PopupMenu = _
        New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim btn_QuickPrint2 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btn_QuickPrint2.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btn_QuickPrint2.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btn_QuickPrint2.ItemClick, Sub() GridView1.Print()

        Dim ExportToM2 As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportToM2.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim pdf2 As New DevExpress.XtraBars.BarButtonItem
        pdf2.Caption = "PDF"
        pdf2.Id = Startup.RibbonControl1.Manager.GetNewItemId
        pdf2.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        ExportToM2.AddItems(New DevExpress.XtraBars.BarButtonItem() {pdf2})
        popupMenu2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_QuickPrint2})
        ExportToM.AddItems(New DevExpress.XtraBars.BarButtonItem() {pdf1})
        popupMenu1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_QuickPrint, ExportToM})

        ' The menus are attached only after their items have been added, so each drop-down already
        ' holds its links when it is first opened.
        Rports.DropDownControl = popupMenu2
        InvoiceST.DropDownControl = popupMenu1

        Dim RibbonPageGroup2 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        RibbonPageGroup2.ShowCaptionButton = False
        RibbonPageGroup2.AllowTextClipping = False
        ' The Action group gathers editing, conversion and printing in that order: Edit, Invoice
        ' To Quotation, Invoice To Delivery Challan, Invoice, Report.
        RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_EditWork_Center, btn_QuotationInvoice, btn_DeliveryChallanInvoice, InvoiceST, Rports})

        '
        'Refresh
        '
        Dim btn_RefreshAS As New DevExpress.XtraBars.BarButtonItem
        btn_RefreshAS.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btn_RefreshAS.Caption = "Refresh"
        btn_RefreshAS.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim RibbonPageGroup4 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        RibbonPageGroup4.ShowCaptionButton = False
        RibbonPageGroup4.AllowTextClipping = False
        RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_RefreshAS})
        AddHandler btn_RefreshAS.ItemClick, Sub() refresh()
        '
        'ClearSort
        '
        Dim btn_ClearSort1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        btn_ClearSort1.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        btn_ClearSort1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler btn_ClearSort1.ItemClick, Sub()
                                                  ' Each Clear button resets one kind of grid state
                                                  ' and then reloads the data source.
                                                  GridView1.ClearSorting()
                                                  refresh()
                                              End Sub

        Dim btn_ClearGroup1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        btn_ClearGroup1.Glyph = ImageCollection1.Images("GroupItems.png")
        btn_ClearGroup1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler btn_ClearGroup1.ItemClick, Sub()
                                                   GridView1.ClearGrouping()
                                                   refresh()
                                               End Sub

        Dim btn_ClearFilter1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        btn_ClearFilter1.Glyph = ImageCollection1.Images("FilterClear.png")
        btn_ClearFilter1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler btn_ClearFilter1.ItemClick, Sub()
                                                    ' An empty ActiveFilterString removes every column
                                                    ' filter and the find filter string the view
                                                    ' applies.
                                                    GridView1.ActiveFilterString = ""
                                                    refresh()
                                                End Sub
        Dim RibbonPageGroup3 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        RibbonPageGroup3.ShowCaptionButton = False
        RibbonPageGroup3.AllowTextClipping = False
        RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_ClearGroup1, btn_ClearSort1, btn_ClearFilter1})

        '--------------------------------------------------
        'Creating a check edit for fixed group rows
        '--------------------------------------------------
        Dim barEditItemFixedGroup As New DevExpress.XtraBars.BarEditItem
        ' This item starts checked. Its handler reads the item's EditValue and sets
        ' AllowFixedGroups to the opposite of what it reads.
        barEditItemFixedGroup.EditValue = True
        barEditItemFixedGroup.EditWidth = 110
        barEditItemFixedGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
        barEditItemFixedGroup.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        barEditItemFixedGroup.Edit.Appearance.BackColor = Color.Transparent
        AddHandler barEditItemFixedGroup.Edit.EditValueChanged, Sub()
                                                                     If barEditItemFixedGroup.EditValue = False Then
                                                                         GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
                                                                     Else
                                                                         GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
                                                                     End If
                                                                 End Sub
        '
        'show footer in grid
        '
        Dim barEditItemFooter As New DevExpress.XtraBars.BarEditItem
        ' This item starts unchecked. As with fixed groups, the handler sets ShowFooter to the
        ' opposite of the EditValue it reads.
        barEditItemFooter.EditValue = False
        barEditItemFooter.EditWidth = 110
        barEditItemFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        barEditItemFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        barEditItemFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler barEditItemFooter.Edit.EditValueChanged, Sub()
                                                                 If barEditItemFooter.EditValue = False Then
                                                                     GridView1.OptionsView.ShowFooter = True
                                                                 Else
                                                                     GridView1.OptionsView.ShowFooter = False
                                                                 End If
                                                             End Sub

        '--------------------------------------------------
        'Creating a check edit for smooth scrolling
        '--------------------------------------------------
        Dim barEditItemSmoothScrolling As New DevExpress.XtraBars.BarEditItem
        ' This item starts checked, and AllowPixelScrolling is likewise set opposite to the
        ' EditValue read in the handler.
        barEditItemSmoothScrolling.EditValue = True
        barEditItemSmoothScrolling.EditWidth = 110
        barEditItemSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId
        barEditItemSmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}

        barEditItemSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler barEditItemSmoothScrolling.Edit.EditValueChanged, Sub()
                                                                          If barEditItemSmoothScrolling.EditValue = False Then
                                                                              GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
                                                                          Else
                                                                              GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[False]
                                                                          End If
                                                                      End Sub

        '==========================================
        'View
        '==========================================
        Dim RibbonPageGroup5 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        RibbonPageGroup5.ShowCaptionButton = False
        RibbonPageGroup5.AllowTextClipping = False
        RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {barEditItemFooter, barEditItemFixedGroup, barEditItemSmoothScrolling})
        '
        'Notify
        '
        Dim SendMessage As New DevExpress.XtraBars.BarButtonItem
        SendMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId
        SendMessage.Caption = "Send" & vbNewLine & "Message"
        SendMessage.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        ' SMS goes through Reporting like the other outputs, but Reporting skips building a report
        ' for this mode.
        AddHandler SendMessage.ItemClick, Sub() Reporting(LanroVel.Reporting.SMS)

        Dim SendMail As New DevExpress.XtraBars.BarSubItem
        SendMail.Id = Startup.RibbonControl1.Manager.GetNewItemId
        SendMail.Caption = "Mail"
        SendMail.LargeGlyph = New Bitmap("Images\CheckNames.png")

        ' The caption uses HTML tags (size, br, color). It renders as two styled lines only
        ' because AllowHtmlText is turned on below.
        Dim MailOnlyReceipt As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        MailOnlyReceipt.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        MailOnlyReceipt.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler MailOnlyReceipt.ItemClick, Sub() Reporting(LanroVel.Reporting.MAIL_RECEIPT)

        Dim MAIL_RECEIPT_ALSO_MESSAGE As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        MAIL_RECEIPT_ALSO_MESSAGE.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        MAIL_RECEIPT_ALSO_MESSAGE.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler MAIL_RECEIPT_ALSO_MESSAGE.ItemClick, Sub() Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)

        MailOnlyReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        MAIL_RECEIPT_ALSO_MESSAGE.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

        Dim Notify As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify")
        Notify.ShowCaptionButton = True
        Notify.AllowTextClipping = False
        ' A fresh popup with two settings entries is built on every caption-button click and shown
        ' at the mouse position. Mail Setting opens the email manager as a child, and SMS Setting
        ' goes to the ribbon class.
        AddHandler Notify.CaptionButtonClick, Sub()
                                                   Dim popupMenuNotify As DevExpress.XtraBars.PopupMenu = _
                                                   New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                   Dim ChartGallery As DevExpress.XtraBars.BarButtonItem _
                                                   = New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
                                                   Dim ChartWizard As DevExpress.XtraBars.BarButtonItem _
                                                   = New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
                                                   AddHandler ChartWizard.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                   AddHandler ChartGallery.ItemClick, Sub() Child(Email_Manager, False)
                                                   popupMenuNotify.AddItem(ChartGallery)
                                                   popupMenuNotify.AddItem(ChartWizard)
                                                   popupMenuNotify.ShowPopup(MousePosition)
                                               End Sub

        SendMail.AddItems(New DevExpress.XtraBars.BarButtonItem() {MailOnlyReceipt, MAIL_RECEIPT_ALSO_MESSAGE})
        Notify.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {SendMessage, SendMail})

        ' The groups appear on the page in this array's order, not in the order they were built
        ' above.
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1, RibbonPageGroup7, RibbonPageGroup2, RibbonPageGroup4, RibbonPageGroup5, RibbonPageGroup3, Notify})
        ' The category is added last, once its page and groups are complete, and its page is then
        ' selected.
        Startup.RibbonControl1.PageCategories.Add(NewPageCategory1)
        Startup.RibbonControl1.SelectedPage = RibbonPage1
    End Sub

    Public Sub refresh()
        ' The provider prefix is added to the stored connection string for the data source. The
        ' single query parameter limits the list to the current company.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub

    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Task.Run immediately hands the work back to the UI thread through Invoke, because it
        ' touches controls. Grid styling must come before the ribbon and navigation bar, which
        ' read GridView1's columns. Any error is shown, and the loading animation stops either
        ' way.
        Dim LoadingThread As Task = Task.Run(Sub()
                                                 Invoke(Sub()
                                                            Try
                                                            '*** GridControl
                                                            GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                                            GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                                            ' The detail grid drops its headers, find panel and
                                                            ' horizontal lines, so the item lines show as a
                                                            ' plain list.
                                                            GridView2.OptionsView.ShowColumnHeaders = False
                                                            GridView2.OptionsFind.AlwaysVisible = False
                                                            GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

                                                            CreateOwnPage({"Invoice", "ctrinvsale"}, Color.FromArgb(146, 200, 152), {"Sale", "pagesforsale"})
                                                            ApplyingNavBars()
                                                            refresh()
                                                            Catch ex As Exception
                                                                Msg(ex.Message)
                                                            Finally
                                                                StopAnimation()
                                                            End Try
                                                        End Sub)
                                             End Sub)
    End Sub

    Function Reporting(ByVal Mode As Reporting)
        Try
            Dim FocusedId = 0
            ' The id is read from the focused row of the main view. A value of 0 or less makes the
            ' function show a prompt instead of building anything.
            FocusedId = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id")
            If (FocusedId > 0) Then
                ' The wait indicator covers report building. Each branch calls WaitStop before it
                ' opens a dialog, preview or child form, so the indicator never sits over user
                ' input.
                WaitStart()
                '*** Ordinary indesigning report
                Dim Report As DevExpress.XtraReports.UI.XtraReport
                ' Every mode except SMS builds a Sale_Report for the focused invoice. The SMS
                ' branch passes Nothing in place of a report.
                If (Mode = LanroVel.Reporting.SMS) = False Then
                    Report = New Sale_Report(FocusedId)
                End If

                Select Case Mode
                    Case LanroVel.Reporting.QUICKPRINT
                        Dim RprtPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                        WaitStop()
                        RprtPrintTool.Print()
                    Case LanroVel.Reporting.PRINTSHOW
                        Dim RprtPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                        WaitStop()
                        RprtPrintTool.ShowPreviewDialog()
                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE, LanroVel.Reporting.MAIL_RECEIPT
                        ' The PDF is rendered into memory and rewound to position 0, so the notify
                        ' form reads the stream from its start rather than from the end where the
                        ' export left it.
                        Dim msExportedObject As New MemoryStream
                        Report.ExportToPdf(msExportedObject)
                        msExportedObject.Seek(0, SeekOrigin.Begin)
                        WaitStop()
                        Child(New frmsaleinvoicenotify(FocusedId, NotifyMode.Email, msExportedObject), False)
                    Case LanroVel.Reporting.SMS
                        WaitStop()
                        Child(New frmsaleinvoicenotify(FocusedId, NotifyMode.SMS, Nothing), False)

                    Case LanroVel.Reporting.CSV
                        WaitStop()
                        ' The suggested file name is the short date string followed by the mode
                        ' name, for example the date text then "CSV". The same pattern is used in
                        ' the IMAGE, PDF and WEBPAGE branches.
                        Dim PathName = SaveFile(LanroVel.Reporting.CSV.ToString, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                        Report.ExportToCsv(PathName)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        ' Declining leaves the function before Process.Start. The WEBPAGE branch
                        ' gets the same result with an If that wraps the call.
                        If Not Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Exit Function
                        Process.Start(IO.Path.GetDirectoryName(PathName), IO.Path.GetFileName(PathName))
                    Case LanroVel.Reporting.IMAGE
                        WaitStop()
                        Dim PathName = SaveFile(LanroVel.Reporting.IMAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                        Report.ExportToImage(PathName)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Not Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Exit Function
                        Process.Start(IO.Path.GetDirectoryName(PathName), IO.Path.GetFileName(PathName))
                    Case LanroVel.Reporting.PDF
                        WaitStop()
                        Dim PathName = SaveFile(LanroVel.Reporting.PDF.ToString, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                        Report.ExportToPdf(PathName)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Not Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Exit Function
                        Process.Start(IO.Path.GetDirectoryName(PathName), IO.Path.GetFileName(PathName))
                    Case LanroVel.Reporting.WEBPAGE
                        WaitStop()
                        Dim PathName = SaveFile(LanroVel.Reporting.WEBPAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                        Report.ExportToHtml(PathName)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Process.Start(IO.Path.GetDirectoryName(PathName), IO.Path.GetFileName(PathName))
                End Select

            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' Failures while reporting are shown to the user and also go to Setting\log.txt under
            ' the startup folder. AppendAllText creates the file; the Setting folder is created here.
            Msg(ex.Message)
            Dim logFile = Application.StartupPath & "\\Setting\\log.txt"
            Directory.CreateDirectory(IO.Path.GetDirectoryName(logFile))
            File.AppendAllText(logFile, Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
        Return Nothing
    End Function

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            ' Each focus change rebuilds the connection string the same way refresh does, then
            ' reloads the detail query.
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            ' The focused invoice's id becomes Parameter1 of the item query. Any error is reported
            ' to the user, as the previous item rows stay on screen.
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
            ' Fill reruns the item query, so the detail grid follows the master grid's focused
            ' row.
            SqlDataSource1.Fill()
        Catch ex As Exception
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub ApplyingNavBars()
        ' Groups.Add with no argument creates and returns a new group, which is then captioned and
        ' given an icon.
        Dim NavBarGroupG1 As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        NavBarGroupG1.Caption = "Group"
        NavBarGroupG1.LargeImage = ImageCollection1.Images("GroupLevel.png")

        Dim NavBarGroupG2 As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        NavBarGroupG2.Caption = "Sort (A-Z)"
        NavBarGroupG2.LargeImage = ImageCollection1.Images("SortUp.png")

        Dim NavBarGroupG3 As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        NavBarGroupG3.Caption = "Sort (Z-A)"
        NavBarGroupG3.LargeImage = ImageCollection1.Images("SortDown.png")
        ' One nav item is made for each grid column, captioned with its FieldName, which
        ' LinkClicked later uses to look the column up. DateTime columns get a clock icon.
        For Each Fld As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim NavBarItemI As DevExpress.XtraNavBar.NavBarItem = NavBarControl1.Items.Add
            NavBarItemI.Caption = Fld.FieldName
            If Fld.ColumnType.ToString = "System.DateTime" Then NavBarItemI.SmallImage = ImageCollection1.Images("Time_16x16.png")
            Select Case Fld.FieldName.ToLower
                ' Columns named id or company code, compared in lower case, get an item but are
                ' linked into no group. Every other item is shared by all three groups.
                Case "id", "company code"
                Case Else
                    NavBarGroupG2.ItemLinks.Add(NavBarItemI)
                    NavBarGroupG3.ItemLinks.Add(NavBarItemI)
                    NavBarGroupG1.ItemLinks.Add(NavBarItemI)
            End Select

        Next
        NavBarControl1.Groups.Add(NavBarGroupG1)
        NavBarControl1.Groups.Add(NavBarGroupG2)
        NavBarControl1.Groups.Add(NavBarGroupG3)
    End Sub

    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        ' The active group's caption decides the action on the clicked column. GroupIndex 0 makes
        ' it the outermost grouping level, and the sort captions set ascending or descending
        ' order.
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
