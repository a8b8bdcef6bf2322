' Lists delivery challans for the current company in a DevExpress grid and drives that list from a
' ribbon page the form builds for itself. On load, setup is handed back to the UI thread: it
' styles both grids, builds the ribbon page and the column nav bar, then fills the master list
' through SqlDataSource2, filtered by company code. Moving the focused row refills SqlDataSource1
' with that row's id, so the detail grid follows the selection. Ribbon buttons go through small
' handlers to NewRecord, EditRecord, the delete lambda or Reporting. Reporting loads a report
' file, filters it to the focused id, and then prints, previews, exports or passes it to the
' notify form.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports System.IO

Public Class DeliveryChallan
    ''' <summary>
    ''' Opens the challan editor for the focused row in the given mode, then reloads the list.
    ''' Nothing happens when CheckRow reports no usable row. The row's id is put in the shared
    ''' EditRecordID before the editor is constructed, so the editor is created after that value is
    ''' in place.
    ''' </summary>
    Function EditRecord(action As Mode)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            ' The editor is shown through Child. The refresh on the next line reloads
            ' SqlDataSource2 so the list reflects what the editor saved.
            Child(New Frm_DeliveryChallan(action), False)
            refresh()
        End If
    End Function
    ''' <summary>
    ''' Opens an empty editor in NewRow mode and then reloads the list. It returns Nothing because
    ''' the function has no other result to give.
    ''' </summary>
    Function NewRecord()
        Child(New Frm_DeliveryChallan(Mode.NewRow), False)
        refresh()
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds a ribbon category with one page holding the New, Delete, Action, Refresh, View,
    ''' Additional and Notify groups, and attaches it to the startup ribbon. Both string arrays are
    ''' read as element 0 = caption and element 1 = Name, so each array needs at least two entries.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        Dim Category As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {
            .AutoStretchPageHeaders = True,
            .Name = CategoryCaptionAndName(1)
        }
        Dim page As New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        Dim g As RibbonPageCategory
        HideAllHeader()
        ' Any category already registered under the same Name is removed before the new one is
        ' added, so loading the form again does not stack a second copy of the page. ToList takes
        ' a snapshot first, because the loop removes from the same collection it walks.
        For Each g In Startup.RibbonControl1.TotalPageCategory.Collection.Cast(Of RibbonPageCategory)().ToList()
            If g.Name = Category.Name Then
                Startup.RibbonControl1.PageCategories.Remove(g)
                Startup.RibbonControl1.Pages.Remove(page)
            End If
        Next
        ' The new page is selected before it is put into the category. That category is only added
        ' to the ribbon at the end of this method.
        Startup.RibbonControl1.SelectedPage = page

        Category.Pages.Add(page)

        ' Every bar item takes its Id from the ribbon's own BarManager through GetNewItemId, which
        ' keeps ids distinct among all items that manager owns. Glyphs are loaded from the Images
        ' folder relative to the working directory, so a missing file throws while the page is
        ' being built.
        Dim NewRecord As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "New", .LargeGlyph = New Bitmap("Images\Version_32x32.png")}
        AddHandler NewRecord.ItemClick, AddressOf new_record
        Dim New_Rb As New RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        New_Rb.ItemLinks.AddRange(New BarItem() {NewRecord})
        Dim DeleteRecord As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Remove", .LargeGlyph = New Bitmap("Images\Delete_32x32.png")}
        ' Remove handler. After CheckRow and a confirmation prompt, it deletes the focused challan
        ' header and then its line items. Both deletes go through one DataContext.
        AddHandler DeleteRecord.ItemClick, Sub()
                                               If CheckRow(GridView1) Then
                                                   If Question("Are you sure to delete this Delivery Challan ?") Then
                                                       Dim ChallanID As String = GetRowValue(GridView1, colChallanID)
                                                       Dim dc As New DataClasses1DataContext
                                                       ' Val turns the cell text into a number, so text
                                                       ' that is not numeric gives 0. CInt then turns that
                                                       ' into the integer key used by both queries. For
                                                       ' example, a cell value of "17" becomes 17.
                                                       Dim rowId As Integer = CInt(Val(GetRowValue(GridView1, colid)))
                                                       ' The header is found by its primary key id and
                                                       ' submitted on its own before the line items are
                                                       ' touched.
                                                       Dim challan As Delivery_Challan = (From i In dc.Delivery_Challans Where i.id = rowId Select i).FirstOrDefault
                                                       dc.Delivery_Challans.DeleteOnSubmit(challan)
                                                       dc.SubmitChanges()
                                                       ' AsEnumerable moves the filter to the client. Every
                                                       ' Delivery_Challan_List row is read and then
                                                       ' compared in memory against rowId through the
                                                       ' Challan_ID foreign key.
                                                       Dim items = (From i In dc.Delivery_Challan_Lists.AsEnumerable Where i.Challan_ID = rowId Select i).ToList
                                                       If items IsNot Nothing Then
                                                           ' Each line item is marked for deletion and
                                                           ' submitted one at a time, so each item makes its
                                                           ' own round trip to the database.
                                                           For Each item In items
                                                               dc.Delivery_Challan_Lists.DeleteOnSubmit(item)
                                                               dc.SubmitChanges()
                                                           Next
                                                           MessageBox.Show("Delete Record Successfull.....")
                                                           refresh()
                                                       End If
                                                   End If
                                               End If
                                           End Sub
        Dim D_rb As New RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        D_rb.ItemLinks.AddRange(New BarItem() {DeleteRecord})

        Dim EditButton As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Edit", .LargeGlyph = New Bitmap("Images\Edit_32x32.png")}
        AddHandler EditButton.ItemClick, AddressOf edit
        ' Invoice is a split button because ActAsDropDown is False. Clicking the button face runs
        ' PrintShow, which opens a preview of the challan report. The arrow opens print_menu,
        ' which holds Quick Print and Export To > PDF for the same report.
        Dim Invoice As New BarButtonItem With {.Caption = "Invoice", .Id = Startup.RibbonControl1.Manager.GetNewItemId,
            .LargeGlyph = Me.ImageCollection2.Images("FileInternetFax.png"),
                              .ButtonStyle = BarButtonStyle.DropDown, .ActAsDropDown = False, .RibbonStyle = RibbonItemStyles.Large}
        AddHandler Invoice.ItemClick, AddressOf PrintShow
        Dim QuickPrint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        AddHandler QuickPrint.ItemClick, AddressOf print
        Dim _Export As New BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}
        Dim Exportbtn_pdf As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}
        AddHandler Exportbtn_pdf.ItemClick, AddressOf PDF
        ' Report works the same way, but it acts on the grid itself and not on the challan report.
        ' The button face shows the grid's print preview, and the arrow offers a quick print of
        ' the grid.
        Dim Report As New BarButtonItem With {.Caption = "Report", .Id = Startup.RibbonControl1.Manager.GetNewItemId,
                              .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png"),
                              .ButtonStyle = BarButtonStyle.DropDown, .ActAsDropDown = False}
        AddHandler Report.ItemClick, AddressOf ReportPreview
        Dim Preview_menu As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim QuickPrint_Report As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        AddHandler QuickPrint_Report.ItemClick, AddressOf print_grid
        Dim _Export_pdf As New BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}
        ' The PDF entry under the Report drop-down is built and placed in the menu without an
        ' ItemClick handler, unlike the PDF entry under Invoice.
        Dim Exportbtn_pdf_pdf As New BarButtonItem With {.Caption = "PDF", .Id = Startup.RibbonControl1.Manager.GetNewItemId, .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}
        _Export_pdf.AddItems({Exportbtn_pdf_pdf})
        Preview_menu.ItemLinks.AddRange(New BarItem() {QuickPrint_Report, _Export_pdf})
        Dim print_menu As New PopupMenu(Startup.RibbonControl1.Manager)
        print_menu.ItemLinks.AddRange(New BarItem() {QuickPrint, _Export})
        _Export.AddItems({Exportbtn_pdf})
        Report.DropDownControl = Preview_menu
        Invoice.DropDownControl = print_menu
        Dim Action As New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Action.ItemLinks.AddRange(New BarItem() {EditButton, Invoice, Report})
        Dim RefreshButton As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}
        Dim R_rb As New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        R_rb.ItemLinks.AddRange(New BarItem() {RefreshButton})
        AddHandler RefreshButton.ItemClick, AddressOf refresh_grid
        Dim ClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = Me.ImageCollection1.Images("SortRemoveAllSorts.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId}
        AddHandler ClearSort.ItemClick, AddressOf Clear_sort
        Dim ClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = Me.ImageCollection1.Images("GroupItems.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId}
        AddHandler ClearGroup.ItemClick, AddressOf Clear_group
        Dim ClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = Me.ImageCollection1.Images("FilterClear.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId}
        AddHandler ClearFilter.ItemClick, AddressOf Clear_filter
        Dim Additional As New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Additional.ItemLinks.AddRange(New BarItem() {ClearGroup, ClearSort, ClearFilter})

        ' The three check items in the View group switch options on GridView1 whenever their value
        ' changes. The initial EditValue sets only the tick shown on each check box. The grid
        ' options are set separately by GridMajorProperty on load.
        Dim barEditItem1 As New BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        barEditItem1.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        barEditItem1.Edit.Appearance.BackColor = Color.Transparent
        ' The handler reads barEditItem1.EditValue directly. A False value turns fixed group rows
        ' on, and any other value turns them off.
        AddHandler barEditItem1.Edit.EditValueChanged, Sub()
                                                           If barEditItem1.EditValue = False Then
                                                               GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                           Else
                                                               GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                           End If
                                                       End Sub
        Dim barEditItem2 As New BarEditItem() With {.EditValue = False, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        barEditItem2.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        barEditItem2.Edit.Appearance.BackColor = Color.Transparent
        ' A False value shows the grid footer, and any other value hides it.
        AddHandler barEditItem2.Edit.EditValueChanged, Sub()
                                                           If barEditItem2.EditValue = False Then
                                                               GridView1.OptionsView.ShowFooter = True
                                                           Else
                                                               GridView1.OptionsView.ShowFooter = False
                                                           End If
                                                       End Sub
        Dim barEditItem3 As New BarEditItem() With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        barEditItem3.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        barEditItem3.Edit.Appearance.BackColor = Color.Transparent
        ' A False value turns on pixel scrolling, and any other value turns it off.
        AddHandler barEditItem3.Edit.EditValueChanged, Sub()
                                                           If barEditItem3.EditValue = False Then
                                                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                           Else
                                                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                           End If
                                                       End Sub
        Dim View As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        View.ItemLinks.AddRange(New BarItem() {barEditItem2, barEditItem1, barEditItem3})

        Dim send_message As New BarButtonItem With {.Caption = "Send" & vbCrLf & "Message", .Id = Startup.RibbonControl1.Manager.GetNewItemId, .LargeGlyph = New Bitmap("Images\custom mail 2.png")}
        AddHandler send_message.ItemClick, AddressOf sms_send
        Dim email As New BarSubItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}
        ' These captions use DevExpress HTML-style tags, which are drawn as formatting only
        ' because AllowHtmlText is set to True. The word-wrap settings below let the two-line
        ' description wrap inside the menu.
        Dim email_ONLYRECEIPT As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")}
        AddHandler email_ONLYRECEIPT.ItemClick, AddressOf mail_only_RECEIPT
        Dim email_RECEIPT_ALSO_MESSAGE As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartLabels.png")}
        AddHandler email_RECEIPT_ALSO_MESSAGE.ItemClick, AddressOf mail_RECEIPT_MESSAGE
        email_RECEIPT_ALSO_MESSAGE.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        email_ONLYRECEIPT.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        ' The Notify group shows its caption button. Clicking it runs OpeningPopup, which offers
        ' the mail and SMS setting screens.
        Dim Notify As New RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        AddHandler Notify.CaptionButtonClick, AddressOf OpeningPopup
        email.AddItems(New BarButtonItem() {email_ONLYRECEIPT, email_RECEIPT_ALSO_MESSAGE})
        Notify.ItemLinks.AddRange(New BarItem() {send_message, email})
        ' The order of this array is the left-to-right order of the groups on the page. The
        ' category joins the ribbon only after the page is fully populated.
        page.Groups.AddRange(New RibbonPageGroup() {New_Rb, D_rb, Action, R_rb, View, Additional, Notify})
        Startup.RibbonControl1.PageCategories.Add(Category)
    End Sub

    ''' <summary>
    ''' Reloads the challan list for the current company. The XpoProvider=MSSqlServer prefix tells
    ''' the DevExpress SqlDataSource which provider to use with the stored connection string. The
    ''' first parameter of the first query receives _CompanyCode before Fill runs the query and
    ''' rebinds the grid.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub
    ''' <summary>
    ''' The body runs through Task.Run and then Me.Invoke, so all setup still runs on the UI thread.
    ''' Because Load itself runs on that thread, the invoked block can only run once Load has
    ''' returned and the message loop is pumping. The worker thread only waits for that block.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim work = Task.Run(Sub()
                                Me.Invoke(Sub()
                                              GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                              ' GridView2 is the detail view. It is stripped down
                                              ' to a bare list with no column headers, no find
                                              ' panel and no horizontal lines.
                                              GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                              GridView2.OptionsView.ShowColumnHeaders = False
                                              GridView2.OptionsFind.AlwaysVisible = False
                                              GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                              ' The ribbon page and the nav bar are built before
                                              ' the first refresh. StopAnimation comes last, after
                                              ' the list has been filled.
                                              CreateOwnPage({"DeliveryChallan", "ctrDeliveryChallan"}, Color.FromArgb(146, 200, 152), {"Delivery Challan Item", "pagesforDeliveryChallan"})
                                              ApplyingNavBars()
                                              refresh()
                                              StopAnimation()
                                          End Sub)
                            End Sub)
    End Sub

    ''' <summary>
    ''' Runs one output action for the challan in the focused row. The row's id is read through
    ''' GridControl1.MainView. If no row is focused, the cell value is Nothing, CType turns it into
    ''' 0, and the user sees the select-a-row message.
    ''' </summary>
    Function Reporting(Mode As LanroVel.Reporting)
        Try
            Dim rowid As Integer = 0
            rowid = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id")
            If rowid > 0 Then
                WaitStart()
                Dim xtr As DevExpress.XtraReports.UI.XtraReport
                ' For every mode except SMS, the report layout is loaded from
                ' Report\DeliveryChallan_Report.repx. Its FilterString is then set so that only
                ' the selected challan prints. For example, rowid 42 gives "id=42".
                If Not Mode = LanroVel.Reporting.SMS Then
                    xtr = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\DeliveryChallan_Report.repx", True)
                    xtr.FilterString = "id=" & rowid.ToString()
                End If
                WaitStop()


                Select Case Mode
                    Case LanroVel.Reporting.QUICKPRINT
                        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(xtr)
                        WaitStop()
                        tool.Print()
                    Case LanroVel.Reporting.PRINTSHOW
                        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(xtr)
                        WaitStop()
                        tool.ShowPreviewDialog()
                    ' Both mail modes export the report as PDF into memory. The stream is rewound
                    ' to position 0 so that the notify form reads it from the first byte. The
                    ' stream is passed to that form together with the row id.
                    Case LanroVel.Reporting.MAIL_RECEIPT, LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        Dim stream As New IO.MemoryStream
                        xtr.ExportToPdf(stream)
                        stream.Seek(0, IO.SeekOrigin.Begin)
                        Child(New frmsaleinvoicenotify(rowid, NotifyMode.Email, stream), False)
                    Case LanroVel.Reporting.SMS
                        Child(New frmsaleinvoicenotify(rowid, NotifyMode.SMS, Nothing), False)
                    ' The file exports all follow one pattern. SaveFile is given the mode name as
                    ' the extension and a default file name made of today's short date plus that
                    ' mode name. The report is written to the chosen path, an alert confirms it,
                    ' and the user may then open the folder.
                    Case LanroVel.Reporting.CSV
                        Dim extension As String = LanroVel.Reporting.CSV.ToString
                        Dim filePath = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                        xtr.ExportToCsv(filePath)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            ' Process.Start is given the folder as the program to start and the
                            ' file name as its argument.
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(filePath), IO.Path.GetFileName(filePath))
                        End If

                    Case LanroVel.Reporting.IMAGE
                        Dim extension As String = LanroVel.Reporting.IMAGE.ToString
                        Dim filePath = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                        xtr.ExportToImage(filePath)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(filePath), IO.Path.GetFileName(filePath))
                        End If


                    Case LanroVel.Reporting.PDF
                        Dim extension As String = LanroVel.Reporting.PDF.ToString
                        Dim filePath = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                        xtr.ExportToPdf(filePath)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(filePath), IO.Path.GetFileName(filePath))
                        End If

                    Case LanroVel.Reporting.WEBPAGE
                        Dim extension As String = LanroVel.Reporting.WEBPAGE.ToString
                        Dim filePath = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                        xtr.ExportToHtml(filePath)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(filePath), IO.Path.GetFileName(filePath))
                        End If

                End Select
            Else : Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' Any failure clears the wait indicator and adds an entry to Setting\log.txt under the
            ' application folder. The entry is labelled "Sale Invoice" and holds the exception
            ' text followed by a trimmed tail of the stack trace.
            WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    ''' <summary>
    ''' Reloads the detail grid for the newly focused challan. The id of the focused row goes into
    ''' the first parameter of SqlDataSource1's first query before Fill runs. Any exception during
    ''' this reload is discarded without a message.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
            SqlDataSource1.Fill()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills the nav bar with three groups: Group, Sort (A-Z) and Sort (Z-A). Each group lists the
    ''' grid's columns by FieldName, and NavBarControl1_LinkClicked later looks up the column by
    ''' that caption.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim navGroupByColumns As NavBarGroup = NavBarControl1.Groups.Add()
        navGroupByColumns.Caption = "Group"
        navGroupByColumns.LargeImage = ImageCollection1.Images("GroupLevel.png")
        Dim navGroupSortAsc As NavBarGroup = NavBarControl1.Groups.Add()
        navGroupSortAsc.Caption = "Sort (A-Z)"
        navGroupSortAsc.LargeImage = ImageCollection1.Images("SortUp.png")
        Dim navGroupSortDesc As NavBarGroup = NavBarControl1.Groups.Add()
        navGroupSortDesc.Caption = "Sort (Z-A)"
        navGroupSortDesc.LargeImage = ImageCollection1.Images("SortDown.png")
        ' One nav item is created per grid column. The same item is linked into all three groups,
        ' so one caption appears three times.
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim navItem As NavBarItem = NavBarControl1.Items.Add()

            navItem.Caption = column.FieldName
            ' The clock icon is chosen by the column's runtime type name, so it only appears on
            ' columns typed exactly as System.DateTime.
            If column.ColumnType.ToString = "System.DateTime" Then navItem.SmallImage = ImageCollection1.Images("Time_16x16.png")
            ' The id and company code columns are skipped before any links are made. Their nav
            ' items are still created, but they appear in no group.
            Select Case column.FieldName.ToLower
                Case "id", "company code" : Continue For
            End Select

            navGroupSortAsc.ItemLinks.Add(navItem)
            navGroupSortDesc.ItemLinks.Add(navItem)
            navGroupByColumns.ItemLinks.Add(navItem)
        Next
        NavBarControl1.Groups.Add(navGroupByColumns)
        NavBarControl1.Groups.Add(navGroupSortAsc)
        NavBarControl1.Groups.Add(navGroupSortDesc)
    End Sub

    ''' <summary>
    ''' Acts on the column whose FieldName matches the clicked link's caption. The action depends on
    ''' the caption of the currently active group.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' GroupIndex 0 makes the clicked column the outermost grouping level.
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            ' Setting SortOrder adds this column to the grid's current sort.
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub
#Region "RibbonFunction"
    ''' <summary>
    ''' Each handler in this region ties one ribbon item to a form method. The sender and event
    ''' arguments are ignored.
    ''' </summary>
    Private Sub new_record(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        NewRecord()
    End Sub
    Private Sub edit(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' The edit button repeats the row check and the EditRecordID assignment that EditRecord
        ' performs itself, then opens the editor in EditRow mode.
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            EditRecord(Mode.EditRow)
        End If
    End Sub
    ''' <summary>
    ''' The face of the Invoice button opens a print preview of the challan report, filtered to the
    ''' focused row.
    ''' </summary>
    Private Sub PrintShow(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.PRINTSHOW)
    End Sub
    Private Sub print(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.QUICKPRINT)
    End Sub


    ''' <summary>
    ''' Exports the challan report of the focused row to a PDF file chosen by the user.
    ''' </summary>
    Private Sub PDF(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.PDF)
    End Sub
    ''' <summary>
    ''' Previews and prints the grid as it currently appears on screen, not the challan report.
    ''' </summary>
    Private Sub ReportPreview(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub print_grid(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub refresh_grid(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()
    End Sub
    ''' <summary>
    ''' The Clear Sort, Clear Group and Clear Filter handlers each reset one grid view setting and
    ''' then reload the data from the database.
    ''' </summary>
    Private Sub Clear_sort(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub Clear_group(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub Clear_filter(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' An empty ActiveFilterString removes every active column filter and any filter built in
        ' the filter editor.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
    ''' <summary>
    ''' The SMS path skips loading the report and opens the notify form in SMS mode with no
    ''' attachment stream.
    ''' </summary>
    Private Sub sms_send(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.SMS)
    End Sub
    Private Sub mail_only_RECEIPT(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT)
    End Sub
    Private Sub mail_RECEIPT_MESSAGE(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub
    ''' <summary>
    ''' A new settings popup is built on every click of the Notify caption button and shown at the
    ''' current mouse position. It offers Mail Setting, which opens Email_Manager, and SMS Setting,
    ''' which calls RibbonClass.SMSMMANAGER.
    ''' </summary>
    Private Shared Sub OpeningPopup(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs)
        Dim Setting_menu As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim mail_setting As New BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
        Dim sms_setting As New BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
        AddHandler sms_setting.ItemClick, AddressOf sms_setting_click
        AddHandler mail_setting.ItemClick, AddressOf email
        Setting_menu.AddItem(mail_setting)
        Setting_menu.AddItem(sms_setting)
        Setting_menu.ShowPopup(MousePosition)
    End Sub
    Private Shared Sub sms_setting_click(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        RibbonClass.SMSMMANAGER()
    End Sub
    ''' <summary>
    ''' Opens the shared Email_Manager form through Child, the same way the other child forms are
    ''' opened.
    ''' </summary>
    Private Shared Sub email(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Child(Email_Manager, False)
    End Sub

#End Region
End Class
