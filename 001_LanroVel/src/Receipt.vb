' Shows receipt records for one company code in either a grid with a side navigation bar or a tile
' view, and adds its own ribbon category with page to the main Startup form. On load the form
' styles the grid, builds the ribbon page, fills the data source and then creates navigation items
' from the grid's columns. The Edit and Delete buttons call checkrowreductionandgeteditrecordid,
' which stores the focused row's id in EditRecordID, just before opening a New_Receipt child form.
' After each record action the form calls refresh to reload the data. Preview, print, export and
' notify buttons go through Reporting, which loads a report layout from file and limits it to the
' focused row's id. Work started with Task.Run is passed back to the form's thread with Me.Invoke,
' so it runs later than the code that queued it.
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI

Public Class Receipt

#Region "Inherited Properties from form"
    Private Report As Receipt_Report
    ''' <summary>
    ''' Reloads the grid's data. The connection string is rebuilt on every call, then _CompanyCode
    ''' is bound to the first parameter of the first query before Fill runs. Fill is synchronous, so
    ''' a ribbon handler that calls refresh sees the new rows once it returns.
    ''' </summary>
    Public Sub refresh()
        ' The XpoProvider=MSSqlServer prefix tells the DevExpress SQL data source which provider
        ' to use. It is placed in front of the connection string taken from the application
        ' settings.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The code binds to parameter index 0 of query 0 by position. Reordering the query's
        ' parameters would bind the company code to a different parameter.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' Returns False when CheckRow rejects the active view. Otherwise it stores the focused row's
    ''' colid value in EditRecordID and returns that value. The function has no declared type, so it
    ''' returns Object, and callers compare the result with False. A numeric id of 0 compares equal
    ''' to False in Visual Basic, so such a row is treated the same as no selection.
    ''' </summary>
    Public Function checkrowreductionandgeteditrecordid()
        ' The test compares references. It follows whichever view OfficeNavigationBar1_ItemClick
        ' last set as the MainView.
        If GridControl1.MainView Is GridView1 Then
            If CheckRow(GridView1) = False Then
                Return False
            Else
                ' EditRecordID is set here as a side effect. The Edit and Delete ribbon handlers
                ' call this function immediately before they construct New_Receipt.
                EditRecordID = GetRowValue(GridView1, colid)
                Return EditRecordID


            End If
        Else
            If CheckRow(TileView1) = False Then
                Return False
            Else
                EditRecordID = GetRowValue(TileView1, colid)
                Return EditRecordID

            End If
        End If

    End Function


    ''' <summary>
    ''' Builds the receipt report for the focused row and sends it to the target chosen by Mode: a
    ''' preview, a direct print, a mail or SMS notify form, or a CSV, image, PDF or HTML file. The
    ''' work is queued with Task.Run and then marshalled to the UI thread, so this function returns
    ''' before any report exists. Exceptions inside the report work only stop the wait indicator.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting)
        Dim taskt As Task = Task.Run(Sub()
                                         Me.Invoke(New MethodInvoker(Sub()
                                                                         ' When no row is focused, the cell value is Nothing.
                                                                         ' CInt(Nothing) is 0, so id stays 0 and the code
                                                                         ' shows the message below instead of building a
                                                                         ' report.
                                                                         Dim id As Integer = 0
                                                                         Try
                                                                             ' TileView is not a GridView, so when the tile view
                                                                             ' is active this DirectCast throws
                                                                             ' InvalidCastException. The catch then reads the
                                                                             ' same "id" field from the TileView.
                                                                             id = CInt(DirectCast(GridControl1.MainView, GridView).GetFocusedRowCellValue("id"))
                                                                         Catch ex As Exception
                                                                             id = CInt(DirectCast(GridControl1.MainView, TileView).GetFocusedRowCellValue("id"))
                                                                         End Try

                                                                         ' Only positive ids go on to build a report. A value
                                                                         ' of 0 or less, including the no-focus case, goes to
                                                                         ' the message branch.
                                                                         If id > 0 Then
                                                                             ' WaitStart shows the wait indicator. Every Case
                                                                             ' below calls WaitStop before it opens a dialog, a
                                                                             ' child form or a question, so the indicator is
                                                                             ' never left over a modal window.
                                                                             WaitStart()
                                                                             Try
                                                                                 Dim xtr As XtraReport

                                                                                 ' The SMS case needs no document, so the layout is
                                                                                 ' loaded only for the other modes. The SMS case
                                                                                 ' passes Nothing where the mail cases pass a stream.
                                                                                 If Mode <> Global.LanroVel.Reporting.SMS Then
                                                                                     ' The path is relative, so it resolves against the
                                                                                     ' process's current directory. The second argument,
                                                                                     ' True, makes FromFile restore the report's saved
                                                                                     ' state together with its layout.
                                                                                     xtr = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Receipt_Report.repx", True)
                                                                                     ' The filter limits the report's data to one
                                                                                     ' receipt: an id of 42 gives the criteria id=42.
                                                                                     ' Every output mode below therefore prints, mails or
                                                                                     ' exports only that record.
                                                                                     xtr.FilterString = "id=" & id.ToString()

                                                                                 End If

                                                                                 Select Case Mode
                                                                                     Case Global.LanroVel.Reporting.PRINTSHOW

                                                                                         ' ReportPrintTool wraps the filtered report.
                                                                                         ' ShowPreviewDialog blocks the UI thread until the
                                                                                         ' user closes the preview.
                                                                                         Dim printTool As DevExpress.XtraReports.UI.ReportPrintTool = _
                                                                                                                          New DevExpress.XtraReports.UI.ReportPrintTool(xtr)
                                                                                         WaitStop()
                                                                                         printTool.ShowPreviewDialog()
                                                                                     Case Global.LanroVel.Reporting.QUICKPRINT
                                                                                         Dim printTool = New ReportPrintTool(xtr)

                                                                                         WaitStop()
                                                                                         ' Print sends the report to the default printer
                                                                                         ' without showing a print dialog.
                                                                                         printTool.Print()
                                                                                     Case Global.LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE, Global.LanroVel.Reporting.MAIL_RECEIPT
                                                                                         ' Both mail modes run this same branch. The report
                                                                                         ' is written as PDF into memory and rewound to
                                                                                         ' position 0, so frmReceiptNotify can read it from
                                                                                         ' the start. The stream is not disposed here.
                                                                                         Dim pdfStream = New System.IO.MemoryStream()
                                                                                         xtr.ExportToPdf(pdfStream)
                                                                                         pdfStream.Seek(0, System.IO.SeekOrigin.Begin)
                                                                                         WaitStop()
                                                                                         Child(New frmReceiptNotify(id, NotifyMode.Email, pdfStream), False)
                                                                                     Case Global.LanroVel.Reporting.SMS
                                                                                         WaitStop()
                                                                                         Child(New frmReceiptNotify(id, NotifyMode.SMS, Nothing), False)
                                                                                     Case Global.LanroVel.Reporting.CSV
                                                                                         ' The enum member's name has two roles. It is the
                                                                                         ' type text passed to SaveFile, and it is the suffix
                                                                                         ' of the suggested name, which is the short date
                                                                                         ' text followed directly by that name.
                                                                                         Dim extension = Global.LanroVel.Reporting.CSV.ToString()
                                                                                         ' SaveFile returns the path the export writes to.
                                                                                         ' The file is produced only after the user has
                                                                                         ' chosen a location.
                                                                                         Dim filePath = GlobalModule.SaveFile(extension, Now.ToShortDateString & Global.LanroVel.Reporting.CSV.ToString())
                                                                                         xtr.ExportToCsv(filePath)
                                                                                         WaitStop()
                                                                                         alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                                                                                         ' The folder is opened only if the user answers yes.
                                                                                         ' Process.Start receives the containing folder as
                                                                                         ' the program and the file name as its argument.
                                                                                         If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                                                                                             Process.Start(System.IO.Path.GetDirectoryName(filePath), System.IO.Path.GetFileName(filePath))
                                                                                         End If
                                                                                     ' Follows the same save, export, alert and
                                                                                     ' open-folder steps as the CSV case. ExportToImage
                                                                                     ' uses the report's current image export options.
                                                                                     Case Global.LanroVel.Reporting.IMAGE

                                                                                         Dim extension = Global.LanroVel.Reporting.IMAGE.ToString()
                                                                                         Dim filePath = GlobalModule.SaveFile(extension, Now.ToShortDateString & Global.LanroVel.Reporting.IMAGE.ToString())
                                                                                         xtr.ExportToImage(filePath)
                                                                                         WaitStop()
                                                                                         alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                                                                                         If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                                                                                             Process.Start(System.IO.Path.GetDirectoryName(filePath), System.IO.Path.GetFileName(filePath))
                                                                                         End If
                                                                                     ' Here the PDF goes to a file chosen by the user.
                                                                                     ' The mail cases instead keep their PDF in a memory
                                                                                     ' stream.
                                                                                     Case Global.LanroVel.Reporting.PDF
                                                                                         Dim extension = Global.LanroVel.Reporting.PDF.ToString()
                                                                                         Dim filePath = GlobalModule.SaveFile(extension, Now.ToShortDateString & Global.LanroVel.Reporting.PDF.ToString())
                                                                                         xtr.ExportToPdf(filePath)
                                                                                         WaitStop()
                                                                                         alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                                                                                         If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                                                                                             Process.Start(System.IO.Path.GetDirectoryName(filePath), System.IO.Path.GetFileName(filePath))
                                                                                         End If
                                                                                     ' The HTML export uses WEBPAGE as the type text
                                                                                     ' passed to SaveFile, in the same way the other
                                                                                     ' cases pass their enum names.
                                                                                     Case Global.LanroVel.Reporting.WEBPAGE
                                                                                         Dim extension = Global.LanroVel.Reporting.WEBPAGE.ToString()
                                                                                         Dim filePath = GlobalModule.SaveFile(extension, Now.ToShortDateString & Global.LanroVel.Reporting.WEBPAGE.ToString())
                                                                                         xtr.ExportToHtml(filePath)
                                                                                         WaitStop()
                                                                                         alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                                                                                         If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                                                                                             Process.Start(System.IO.Path.GetDirectoryName(filePath), System.IO.Path.GetFileName(filePath))
                                                                                         End If
                                                                                 End Select
                                                                             Catch ex As Exception
                                                                                 ' A cancelled save dialog gives an empty path, and the export throws.
                                                                                 WaitStop()
                                                                             End Try
                                                                         Else
                                                                             ' This branch is reached when nothing is focused or
                                                                             ' the id is not positive. WaitStart has not run on
                                                                             ' this path, so there is nothing to stop.
                                                                             Msg("Please select one row after do action")
                                                                         End If

                                                                     End Sub))
                                     End Sub)
        ' The report work is still queued at this point, so the Nothing returned here carries no
        ' result of the report work.
        Return Nothing
    End Function
    ''' <summary>
    ''' Apply navigation bar to GridView1
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ApplyingNavBars()
        ' Creates three navigation groups: one for grouping, one for ascending sort and one for
        ' descending sort. One item per GridView1 column is then linked into all three groups.
        ' Columns named id or company code are left out of every group.
        Dim group1 As NavBarGroup = NavBarControl1.Groups.Add()
        group1.Caption = "Group"
        group1.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")
        Dim group2 As NavBarGroup = NavBarControl1.Groups.Add()
        group2.Caption = "Sort (A-Z)"
        group2.LargeImage = SharedImageCollection1.ImageSource.Images("SortUp.png")
        Dim group3 As NavBarGroup = NavBarControl1.Groups.Add()
        group3.Caption = "Sort (Z-A)"
        group3.LargeImage = SharedImageCollection1.ImageSource.Images("SortDown.png")
        ' The items follow whatever columns GridView1 has when this runs. The Load handler
        ' therefore calls it after refresh and after GridView1 has been made the main view.
        For Each column As GridColumn In GridView1.Columns
            Dim navBarItem As NavBarItem = NavBarControl1.Items.Add()
            ' Each item shows the column's FieldName, not its display caption.
            navBarItem.Caption = column.FieldName
            ' The type is compared by its full name as text. A nullable DateTime column reports
            ' System.Nullable`1[System.DateTime], so it gets no clock icon.
            If column.ColumnType.ToString = "System.DateTime" Then
                navBarItem.SmallImage = SharedImageCollection1.ImageSource.Images("Time_16x16")
            End If
            ' The field name is lowercased first, so ID or Id also match the first case. These two
            ' columns still get an item in NavBarControl1.Items, but that item is linked to no
            ' group.
            Select Case column.FieldName.ToLower
                Case "id"

                Case "company code"
                Case Else

                    ' The same item object is linked into all three groups, so each column appears
                    ' once in each group.
                    group2.ItemLinks.Add(navBarItem)
                    group3.ItemLinks.Add(navBarItem)
                    group1.ItemLinks.Add(navBarItem)
            End Select

        Next
        NavBarControl1.Groups.Add(group1)
        NavBarControl1.Groups.Add(group2)
        NavBarControl1.Groups.Add(group3)
    End Sub

    ''' <summary>
    ''' Builds a ribbon page category on the Startup form with one page and three groups: Receipt
    ''' for record and print actions, View for grid options and Notify for messages. Each button is
    ''' wired to this form's methods. In both string arrays index 0 is the visible text and index 1
    ''' the control Name, so each array needs at least two elements.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        ' HideAllHeader runs immediately. The ribbon build below is queued and runs afterwards on
        ' the UI thread.
        HideAllHeader()
        Dim taskt As Task = Task.Run(Sub()
                                         Me.Invoke(New MethodInvoker(Sub()
                                                                         With Startup

                                                                             ' For example, the Load handler passes
                                                                             ' {"Payment","ctrpayment"}, which gives a category
                                                                             ' shown as Payment with the Name ctrpayment.
                                                                             Dim rpCat As New RibbonPageCategory() With {.Color = CategoryColor, .Name = CategoryCaptionAndName(1), .Text = CategoryCaptionAndName(0)}
                                                                             Dim fixedGroupsCheckItem = New BarEditItem(), showFooterCheckItem = New BarEditItem(), pixelScrollingCheckItem = New BarEditItem()
                                                                             Dim rpHome As New RibbonPage() With {.Name = PageCaptionAndName(1), .Text = PageCaptionAndName(0)}
                                                                             rpCat.Pages.Add(rpHome)

                                                                             Dim rpgRecord As New RibbonPageGroup() With {.Text = "Receipt"}
                                                                             Dim rpgView As New RibbonPageGroup() With {.Text = "View"}
                                                                             Dim rpgNotify As New RibbonPageGroup() With {.Text = "Notify", .ShowCaptionButton = True}
                                                                             ' One check-edit repository item is shared by all
                                                                             ' three check items. It is registered with the
                                                                             ' ribbon's repository further down.
                                                                             Dim checkEdit As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
                                                                             Dim newItem As New BarButtonItem() With {.Caption = "New"}
                                                                             Dim editItem As New BarButtonItem() With {.Caption = "Edit"}
                                                                             Dim deleteItem As New BarButtonItem() With {.Caption = "Delete"}
                                                                             Dim gridPreviewItem As New BarButtonItem() With {.Caption = "Print Preview"}
                                                                             Dim gridPrintItem As New BarButtonItem() With {.Caption = "Print"}
                                                                             Dim receiptPreviewItem As New BarButtonItem() With {.Caption = "Receipt Preview"}
                                                                             Dim quickPrintItem As New BarButtonItem() With {.Caption = "Quick Print"}
                                                                             Dim pdfItem As New BarButtonItem() With {.Caption = "PDF"}
                                                                             Dim clearSortingItem As New BarButtonItem() With {.Caption = "Clear Sorting"}
                                                                             Dim clearGroupingItem As New BarButtonItem() With {.Caption = "Clear Grouping"}
                                                                             Dim clearFilterItem As New BarButtonItem() With {.Caption = "Clear Filter"}
                                                                             Dim smsItem As New BarButtonItem() With {.Caption = "SMS"}
                                                                             Dim mailItem As New BarButtonItem() With {.Caption = "Mail"}
                                                                             Dim mailMessageItem As New BarButtonItem() With {.Caption = "Mail with Message"}

                                                                             fixedGroupsCheckItem.Caption = "Fixed Groups"
                                                                             fixedGroupsCheckItem.Edit = checkEdit
                                                                             ' All three check items start as False, and their
                                                                             ' EditValueChanged handlers fire only on later
                                                                             ' changes. GridView1 therefore keeps its existing
                                                                             ' settings until the user toggles one.
                                                                             fixedGroupsCheckItem.EditValue = False
                                                                             showFooterCheckItem.Caption = "Footer"
                                                                             showFooterCheckItem.Edit = checkEdit
                                                                             showFooterCheckItem.EditValue = False
                                                                             pixelScrollingCheckItem.Caption = "Pixel Scrolling"
                                                                             pixelScrollingCheckItem.Edit = checkEdit
                                                                             pixelScrollingCheckItem.EditValue = False

                                                                             ' Each record handler opens New_Receipt through
                                                                             ' Child and calls refresh as soon as Child returns.
                                                                             ' New passes False as Child's second argument, while
                                                                             ' Edit and Delete pass True.
                                                                             AddHandler newItem.ItemClick, Sub()
                                                                                                               Child(New New_Receipt(Mode.NewRow), False)
                                                                                                               refresh()
                                                                                                           End Sub
                                                                             AddHandler deleteItem.ItemClick, Sub()
                                                                                                                  ' Edit and Delete continue only if
                                                                                                                  ' checkrowreductionandgeteditrecordid did not return
                                                                                                                  ' False. A False result, including a numeric id of
                                                                                                                  ' 0, skips both the form and the reload.
                                                                                                                  If checkrowreductionandgeteditrecordid() <> False Then
                                                                                                                      Child(New New_Receipt(Mode.DeleteRow), True)
                                                                                                                      refresh()
                                                                                                                  End If
                                                                                                              End Sub
                                                                             AddHandler editItem.ItemClick, Sub()
                                                                                                                If checkrowreductionandgeteditrecordid() <> False Then
                                                                                                                    Child(New New_Receipt(Mode.EditRow), True)
                                                                                                                    refresh()
                                                                                                                End If
                                                                                                            End Sub
                                                                             ' Print preview and print act on GridView1 directly,
                                                                             ' even while the tile view is the main view.
                                                                             AddHandler gridPreviewItem.ItemClick, Sub() GridView1.ShowPrintPreview()
                                                                             AddHandler gridPrintItem.ItemClick, Sub() GridView1.Print()
                                                                             ' The receipt actions go through Reporting, which
                                                                             ' reads the focused row from whichever view is
                                                                             ' currently active.
                                                                             AddHandler receiptPreviewItem.ItemClick, Sub() Reporting(Global.LanroVel.Reporting.PRINTSHOW)
                                                                             AddHandler quickPrintItem.ItemClick, Sub() Reporting(Global.LanroVel.Reporting.QUICKPRINT)
                                                                             AddHandler pdfItem.ItemClick, Sub() Reporting(Global.LanroVel.Reporting.PDF)
                                                                             ' Clearing sorting, grouping or the filter is
                                                                             ' followed by refresh, which refills the data source
                                                                             ' from the database.
                                                                             AddHandler clearSortingItem.ItemClick, Sub()
                                                                                                                        GridView1.ClearSorting()
                                                                                                                        refresh()
                                                                                                                    End Sub
                                                                             AddHandler clearGroupingItem.ItemClick, Sub()
                                                                                                                         GridView1.ClearGrouping()
                                                                                                                         refresh()
                                                                                                                     End Sub
                                                                             AddHandler clearFilterItem.ItemClick, Sub()
                                                                                                                       ' Setting ActiveFilterString to an empty string
                                                                                                                       ' removes the grid's active filter.
                                                                                                                       GridView1.ActiveFilterString = ""
                                                                                                                       refresh()
                                                                                                                   End Sub
                                                                             AddHandler smsItem.ItemClick, Sub() Reporting(Global.LanroVel.Reporting.SMS)
                                                                             AddHandler mailItem.ItemClick, Sub() Reporting(Global.LanroVel.Reporting.MAIL_RECEIPT)
                                                                             AddHandler mailMessageItem.ItemClick, Sub() Reporting(Global.LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
                                                                             ' One popup menu is built here and shown at the
                                                                             ' current mouse position each time the caption
                                                                             ' button is clicked.
                                                                             Dim mailSettingItem, smsSettingItem As BarButtonItem
                                                                             ' The menu is created with the ribbon's own bar
                                                                             ' manager, so its items belong to the same manager
                                                                             ' as the ribbon's items.
                                                                             Dim settingMenu As New PopupMenu(Startup.RibbonControl1.Manager)
                                                                             ' AllowStubGlyph lets an item without an image
                                                                             ' reserve space for a placeholder glyph, which keeps
                                                                             ' the menu's text aligned.
                                                                             mailSettingItem = New BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
                                                                             smsSettingItem = New BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
                                                                             AddHandler smsSettingItem.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                                             AddHandler mailSettingItem.ItemClick, Sub() Child(Email_Manager, False)
                                                                             settingMenu.AddItem(mailSettingItem)
                                                                             settingMenu.AddItem(smsSettingItem)
                                                                             AddHandler rpgNotify.CaptionButtonClick, Sub()
                                                                                                                          settingMenu.ShowPopup(Control.MousePosition)
                                                                                                                      End Sub

                                                                             ' The repository item has to be in the ribbon's
                                                                             ' RepositoryItems for the BarEditItems that use it
                                                                             ' as their Edit.
                                                                             Startup.RibbonControl1.RepositoryItems.Add(checkEdit)
                                                                             ' Items are registered with the ribbon first and
                                                                             ' then linked into groups below. The order of the
                                                                             ' links sets the order of the buttons within each
                                                                             ' group.
                                                                             Startup.RibbonControl1.Items.AddRange(New BarItem() {newItem, editItem, deleteItem, gridPreviewItem, gridPrintItem, receiptPreviewItem, quickPrintItem, pdfItem, clearSortingItem, clearGroupingItem, clearFilterItem, smsItem, mailItem, mailMessageItem, fixedGroupsCheckItem, showFooterCheckItem, pixelScrollingCheckItem})
                                                                             rpgRecord.ItemLinks.Add(newItem)
                                                                             rpgRecord.ItemLinks.Add(editItem)
                                                                             rpgRecord.ItemLinks.Add(deleteItem)
                                                                             rpgRecord.ItemLinks.Add(gridPreviewItem)
                                                                             rpgRecord.ItemLinks.Add(gridPrintItem)
                                                                             rpgRecord.ItemLinks.Add(receiptPreviewItem)
                                                                             rpgRecord.ItemLinks.Add(quickPrintItem)
                                                                             rpgRecord.ItemLinks.Add(pdfItem)
                                                                             rpgView.ItemLinks.Add(clearSortingItem)
                                                                             rpgView.ItemLinks.Add(clearGroupingItem)
                                                                             rpgView.ItemLinks.Add(clearFilterItem)
                                                                             rpgView.ItemLinks.Add(fixedGroupsCheckItem)
                                                                             rpgView.ItemLinks.Add(showFooterCheckItem)
                                                                             rpgView.ItemLinks.Add(pixelScrollingCheckItem)
                                                                             rpgNotify.ItemLinks.Add(smsItem)
                                                                             rpgNotify.ItemLinks.Add(mailItem)
                                                                             rpgNotify.ItemLinks.Add(mailMessageItem)
                                                                             ' Groups appear on the page in the order they are
                                                                             ' added: Receipt, View, Notify.
                                                                             rpHome.Groups.Add(rpgRecord)
                                                                             rpHome.Groups.Add(rpgView)
                                                                             rpHome.Groups.Add(rpgNotify)

                                                                             ' The category is added last, once every handler has
                                                                             ' been attached, and the new page is selected after
                                                                             ' it.
                                                                             ' Each check item switches one GridView1 option
                                                                             ' depending on its current EditValue. Keep the test
                                                                             ' and the branch assignments matched if you change
                                                                             ' either one.
                                                                             AddHandler fixedGroupsCheckItem.EditValueChanged, Sub()
                                                                                                                                   ' EditValue is an Object, so this comparison with
                                                                                                                                   ' True is late-bound. That compiles only with Option
                                                                                                                                   ' Strict off.
                                                                                                                                   If fixedGroupsCheckItem.EditValue = True Then
                                                                                                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
                                                                                                                                   Else
                                                                                                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
                                                                                                                                   End If
                                                                                                                               End Sub
                                                                             ' Action.PopulateCustomizationGroup receives rpHome
                                                                             ' after the three groups have been added, so
                                                                             ' anything it adds comes after them.
                                                                             Action.PopulateCustomizationGroup(rpHome, "Look & Feel")


                                                                             ' Switches the grid footer on or off to match the
                                                                             ' check state.
                                                                             AddHandler showFooterCheckItem.EditValueChanged, Sub()
                                                                                                                                  If showFooterCheckItem.EditValue = True Then
                                                                                                                                      GridView1.OptionsView.ShowFooter = True
                                                                                                                                  Else
                                                                                                                                      GridView1.OptionsView.ShowFooter = False
                                                                                                                                  End If
                                                                                                                              End Sub
                                                                             ' Switches pixel scrolling on or off to match the
                                                                             ' check state.
                                                                             AddHandler pixelScrollingCheckItem.EditValueChanged, Sub()
                                                                                                                                      If pixelScrollingCheckItem.EditValue = True Then
                                                                                                                                          GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
                                                                                                                                      Else
                                                                                                                                          GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[False]
                                                                                                                                      End If
                                                                                                                                  End Sub

                                                                             Startup.RibbonControl1.PageCategories.Add(rpCat)
                                                                             Startup.RibbonControl1.SelectedPage = rpHome

                                                                         End With
                                                                     End Sub))
                                     End Sub)
    End Sub
#End Region

    ''' <summary>
    ''' Stores the focused tile's colid value in EditRecordID when CheckRow accepts TileView1.
    ''' Otherwise EditRecordID keeps its previous value. Only the tile view is checked, whatever
    ''' view is active.
    ''' </summary>
    Public Sub EditRecord(action As Mode)
        If CheckRow(TileView1) Then
            EditRecordID = GetRowValue(TileView1, colid)
        End If
    End Sub

    Public Sub NewRecord()
    End Sub

    ''' <summary>
    ''' Runs setup in order: styling the grid, building the ribbon, filling the data, showing both
    ''' split panels with GridView1, creating the navigation items from the columns and stopping the
    ''' loading animation. CreateOwnPage queues its own build, so the ribbon page is created after
    ''' this whole block finishes, not before refresh. The block itself is queued, so it runs after
    ''' Load has returned.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim taskt As Task = Task.Run(Sub()
                                         Me.Invoke(New MethodInvoker(Sub()
                                                                         ' Grid styling is applied before the first fill and
                                                                         ' before the navigation bar reads the columns.
                                                                         GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                                                         CreateOwnPage(New String() {"Payment", "ctrpayment"}, Color.FromArgb(222, 178, 109), New String() {"Receipt", "pagereceipt"})
                                                                         refresh()
                                                                         ' Both panels are shown here so that the navigation
                                                                         ' bar is visible alongside the grid.
                                                                         SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
                                                                         GridControl1.MainView = GridView1
                                                                         NavBarControl1.Visible = True
                                                                         ApplyingNavBars()
                                                                         StopAnimation()
                                                                     End Sub))
                                     End Sub)
    End Sub

    Private Sub TileView1_RowCountChanged(sender As Object, e As EventArgs) Handles TileView1.RowCountChanged
        ' The count is bolded with DevExpress HTML-style tags: 25 tiles gives Total <B>25</b>.
        ' Only changes in TileView1's row count update this caption.
        Startup.BarStaticItem1.Caption = "Total <B>" & TileView1.RowCount.ToString & "</b>"
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' Switches between the card layout and the grid layout. Card hides the navigation bar, shows
    ''' only Panel1 and makes TileView1 the main view. Any other item restores both panels,
    ''' GridView1 and the navigation bar, and groups the grid by Payment Method.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        ' StartTransition captures the form's current appearance and EndTransition animates to the
        ' new one. The two calls must enclose all the layout changes.
        TransitionManager1.StartTransition(Me)
        Dim realWidth = SplitContainerControl1.Panel2.Width
        If e.Item.Text = "Card" Then
            NavBarControl1.Visible = False
            SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
            ' Replacing MainView changes which branch checkrowreductionandgeteditrecordid and
            ' Reporting take for the focused row.
            GridControl1.MainView = TileView1
        Else
            SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
            GridControl1.MainView = GridView1
            NavBarControl1.Visible = True
            ' The Payment Method column must exist, because a missing name returns Nothing and
            ' setting GroupIndex on it throws. GroupIndex 0 makes it the first grouping level, and
            ' it is applied again every time the grid view is chosen, even after Clear Grouping.
            GridView1.Columns("Payment Method").GroupIndex = 0

        End If

        ' Ends the transition begun above, which animates to the new layout.
        TransitionManager1.EndTransition()
    End Sub
End Class
