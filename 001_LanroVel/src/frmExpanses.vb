''' <summary>
''' Shows the current company's expense records from SqlDataSource1 in a grid that can switch to a
''' card (tile) view, and connects this screen to the main window's ribbon and to a side nav bar. On
''' Load, the grid is styled and a contextual ribbon page is built on a pool thread and then handed
''' to the main window. The nav bar groups are filled from GridView1's columns. Ribbon buttons open
''' entry, edit and category forms, reload the data through refresh, or pass a Reporting mode to
''' Reporting, which reports on the focused row's id. Editing relies on
''' checkrowreductionandgeteditrecordid, which stores the chosen id in GlobalModule.EditRecordID
''' before the edit form is created.
''' </summary>
Public Class frmExpanses
    Public Sub New()
        InitializeComponent()
        ' The data source is filled in the constructor, so it already holds rows before Load runs.
        ' refresh uses SqlDataSource1, which InitializeComponent creates, so InitializeComponent
        ' must be called first.
        Me.refresh()
    End Sub
    ''' <summary>
    ''' Re-reads the expense rows for one company. On every call, the connection string is rebuilt
    ''' from the application settings with the XPO provider prefix that the DevExpress SqlDataSource
    ''' reads to choose its SQL Server driver. The company code is bound before Fill. Every ribbon
    ''' action that changes data or resets the view calls this method afterwards.
    ''' </summary>
    Private Sub refresh()
        Me.SqlDataSource1.Connection.ConnectionString = ("XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString)
        ' Only parameter 0 of query 0 is set, so the company code must stay the first parameter of
        ' the first query. If another parameter is inserted ahead of it, the code would bind to
        ' the wrong one.
        Me.SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        Me.SqlDataSource1.Fill()
    End Sub
    Private Sub LoadMenu()
    End Sub
    ''' <summary>
    ''' Builds three nav bar groups: group by, sort ascending and sort descending. Each group lists
    ''' the grid's columns by field name. NavBarControl1_LinkClicked matches the active group's
    ''' caption and the clicked link's caption against these strings, so captions changed here must
    ''' also change there.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim XgrpColumn As DevExpress.XtraNavBar.NavBarGroup
        Dim XgrpNorm As DevExpress.XtraNavBar.NavBarGroup
        Dim XgrpRevers As DevExpress.XtraNavBar.NavBarGroup
        ' Groups.Add with no argument creates and appends an empty group and returns it, so it can
        ' be set up below.
        XgrpColumn = NavBarControl1.Groups.Add
        XgrpNorm = NavBarControl1.Groups.Add
        XgrpRevers = NavBarControl1.Groups.Add

        XgrpColumn.Caption = "Group"
        XgrpColumn.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")
        XgrpNorm.Caption = "Sort (A-Z)"
        XgrpNorm.LargeImage = SharedImageCollection1.ImageSource.Images("SortUp.png")
        XgrpRevers.Caption = "Sort (Z-A)"
        XgrpRevers.LargeImage = SharedImageCollection1.ImageSource.Images("SortDown.png")

        ' Each column gets one nav bar item, shared through separate links by the groups it joins.
        ' The item caption is the column's FieldName, and LinkClicked later uses it as the key
        ' into GridView1.Columns.
        For Each xColumn As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim xItem = NavBarControl1.Items.Add
            xItem.Caption = xColumn.FieldName
            ' The check compares the type's full name as text. A plain DateTime column gets the
            ' clock icon, but a nullable one, whose type text starts with System.Nullable, does
            ' not.
            If xColumn.ColumnType.ToString = "System.DateTime" Then
                xItem.SmallImage = SharedImageCollection1.ImageSource.Images("Time_16x16")
            End If

            ' ToLower makes the match case-insensitive, so "ID" or "Company Code" also match.
            ' These two columns still get an item, but no group links it, so they cannot be
            ' grouped or sorted from the nav bar.
            Select Case xColumn.FieldName.ToLower
                Case "id", "company code"
                Case Else
                    XgrpNorm.ItemLinks.Add(xItem)
                    XgrpRevers.ItemLinks.Add(xItem)
                    XgrpColumn.ItemLinks.Add(xItem)

            End Select
        Next
        NavBarControl1.Groups.Add(XgrpColumn)
        NavBarControl1.Groups.Add(XgrpNorm)
        NavBarControl1.Groups.Add(XgrpRevers)
    End Sub

    ''' <summary>
    ''' Returns False when CheckRow reports False for the active view. Otherwise it stores the colid
    ''' value of that view's row in GlobalModule.EditRecordID and returns it. The view checked
    ''' follows GridControl1.MainView, which OfficeNavigationBar1_ItemClick switches between
    ''' GridView1 and TileView1. The edit handler compares the result with False, so the edit form
    ''' is created only after the shared id has been set.
    ''' </summary>
    Function checkrowreductionandgeteditrecordid()
        If GridControl1.MainView Is GridView1 Then
            Dim IsRowselected = CheckRow(GridView1)
            If IsRowselected = False Then Return False
            GlobalModule.EditRecordID = GetRowValue(GridView1, colid)
            Return GlobalModule.EditRecordID

        Else
            Dim IsRowselected = CheckRow(TileView1)
            If IsRowselected = False Then Return False
            GlobalModule.EditRecordID = GetRowValue(TileView1, colid)
            Return GlobalModule.EditRecordID

        End If

    End Function
    ''' <summary>
    ''' Produces output for the focused record in the given mode. It loads Report\rptExpenses.repx,
    ''' a path relative to the process's current directory, and filters it to that record. It then
    ''' prints, previews, or exports to a file chosen through SaveFile, or opens frmExprensesNotify
    ''' for mail or SMS. The body is queued with Task.Run but goes straight back to the UI thread
    ''' through Me.Invoke, because it reads grid state and shows dialogs, which must happen on the
    ''' thread that owns the form.
    ''' </summary>
    Function Reporting(ByVal Mode As Reporting)
        Dim taskComplete2 = Task.Run(
            Sub()
                Me.Invoke(
                    Sub()
                        Dim rowid As Integer = 0
                        Try
                            ' The main view is first cast to GridView. When the card view is
                            ' active, that cast throws, and the catch reads the same id column
                            ' from TileView1 instead. A null cell value converts to 0, so an empty
                            ' or unfocused view ends up at the message below.
                            rowid = CType(Me.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id")
                        Catch ex As Exception
                            rowid = CType(Me.GridControl1.MainView, DevExpress.XtraGrid.Views.Tile.TileView).GetFocusedRowCellValue("id")
                        End Try
                        ' Only ids above zero count as a chosen record. Zero covers both no
                        ' focused row and an empty view.
                        If rowid > 0 Then
                            ' Each Case branch and the catch call WaitStop before the print,
                            ' preview, notify form or export alert appears, so the wait indicator
                            ' is gone before the user has to respond.
                            GlobalModule.WaitStart()
                            Try
                                Dim repItem As DevExpress.XtraReports.UI.XtraReport
                                Dim print As DevExpress.XtraReports.UI.ReportPrintTool
                                Dim Printprew As DevExpress.XtraReports.UI.ReportPrintTool
                                Dim ms As System.IO.MemoryStream
                                ' SMS sends no report, so the file is loaded only for the other
                                ' modes. In the SMS case, repItem is left unset and is not
                                ' touched.
                                If Mode <> LanroVel.Reporting.SMS Then
                                    repItem = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\rptExpenses.repx", True)
                                    ' The filter narrows the report to one record. For example,
                                    ' rowid 42 gives the criteria id=42, so the report's data must
                                    ' expose a column named id.
                                    repItem.FilterString = "id=" & rowid.ToString
                                End If
                                Select Case Mode
                                    Case LanroVel.Reporting.QUICKPRINT
                                        print = New DevExpress.XtraReports.UI.ReportPrintTool(repItem)
                                        GlobalModule.WaitStop()
                                        print.Print()
                                    Case LanroVel.Reporting.PRINTSHOW
                                        Printprew = New DevExpress.XtraReports.UI.ReportPrintTool(repItem)
                                        GlobalModule.WaitStop()
                                        Printprew.ShowPreviewDialog()
                                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                                        ' The email attachment is built in memory rather than on
                                        ' disk. Writing the PDF moves the stream position past the
                                        ' written bytes. Seek rewinds it to 0 so that the notify
                                        ' form reads the document from its start.
                                        ms = New System.IO.MemoryStream()
                                        repItem.ExportToPdf(ms)
                                        ms.Seek(0, System.IO.SeekOrigin.Begin)
                                        GlobalModule.WaitStop()
                                        ' The stream is not disposed here. It is passed, with
                                        ' rowid and the Email mode, to the notify form opened
                                        ' through Child.
                                        GlobalModule.Child(New frmExprensesNotify(rowid, NotifyMode.Email, ms), False)
                                    Case LanroVel.Reporting.SMS
                                        GlobalModule.WaitStop()
                                        GlobalModule.Child(New frmExprensesNotify(rowid, NotifyMode.SMS, Nothing), False)
                                    Case LanroVel.Reporting.CSV
                                        ' SaveFile gets the mode name and a suggested file name:
                                        ' the current culture's short date text followed by the
                                        ' mode name, such as the date text then "CSV". The export
                                        ' then writes to whatever path comes back.
                                        Dim filePath = SaveFile(LanroVel.Reporting.CSV.ToString, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                                        repItem.ExportToCsv(filePath)
                                        GlobalModule.WaitStop()
                                        ' alert and Question run on the UI thread here, because
                                        ' the whole body sits inside Me.Invoke.
                                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                                            ' The folder path is passed as the program to start,
                                            ' and the bare file name as its argument string.
                                            Process.Start(IO.Path.GetDirectoryName(filePath), IO.Path.GetFileName(filePath))
                                        End If
                                    ' IMAGE, PDF and WEBPAGE repeat the CSV steps. They differ
                                    ' only in the export call and in the mode name used for the
                                    ' suggested file name and the messages.
                                    Case LanroVel.Reporting.IMAGE
                                        Dim filePath = SaveFile(LanroVel.Reporting.IMAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                                        repItem.ExportToImage(filePath)
                                        GlobalModule.WaitStop()
                                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                                            Process.Start(IO.Path.GetDirectoryName(filePath), IO.Path.GetFileName(filePath))
                                        End If
                                    Case LanroVel.Reporting.PDF
                                        Dim filePath = SaveFile(LanroVel.Reporting.PDF.ToString, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                                        repItem.ExportToPdf(filePath)
                                        GlobalModule.WaitStop()
                                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                                            Process.Start(IO.Path.GetDirectoryName(filePath), IO.Path.GetFileName(filePath))
                                        End If
                                    Case LanroVel.Reporting.WEBPAGE
                                        Dim filePath = SaveFile(LanroVel.Reporting.WEBPAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                                        repItem.ExportToHtml(filePath)
                                        GlobalModule.WaitStop()
                                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                                            Process.Start(IO.Path.GetDirectoryName(filePath), IO.Path.GetFileName(filePath))
                                        End If

                                End Select
                            Catch ex As Exception
                                ' A cancelled save dialog gives an empty path, and the export throws.
                                GlobalModule.WaitStop()
                            End Try
                        Else
                            ' Reached when rowid is 0 or below, meaning no usable record was
                            ' focused in either view.
                            Msg("Please select one row after do action")
                        End If
                    End Sub)
            End Sub)
    End Function
    ''' <summary>
    ''' Builds this screen's ribbon page inside a contextual category. Both array arguments are
    ''' {caption, name}. PageCaptionAndName(1) is used both as the page name and as the key for its
    ''' image in SharedImageCollection1. The controls are built on a pool thread, and only the final
    ''' two steps touch the ribbon, through the main window's Invoke (taken before the task: there,
    ''' Startup would be the worker thread's own new window).
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()
        Dim main = Startup
        Task.Run(
            Sub()
                Dim page As DevExpress.XtraBars.Ribbon.RibbonPage
                Dim groupTableEditing As DevExpress.XtraBars.Ribbon.RibbonPageGroup
                Dim btnAdd As DevExpress.XtraBars.BarLargeButtonItem
                Dim btnQuick As DevExpress.XtraBars.BarLargeButtonItem
                Dim btnEdit As DevExpress.XtraBars.BarLargeButtonItem
                Dim btnRefresh As DevExpress.XtraBars.BarLargeButtonItem
                Dim grpPrevView As DevExpress.XtraBars.Ribbon.RibbonPageGroup
                Dim btnPrint As DevExpress.XtraBars.BarLargeButtonItem
                Dim btnQuickPrint As DevExpress.XtraBars.BarLargeButtonItem
                Dim btnPDF As DevExpress.XtraBars.BarSubItem
                Dim btnMail As DevExpress.XtraBars.BarSubItem
                Dim btnMailwithMessage As DevExpress.XtraBars.BarButtonItem
                Dim btnSMS As DevExpress.XtraBars.BarLargeButtonItem
                Dim btnCSV As DevExpress.XtraBars.BarSubItem
                Dim btnImage As DevExpress.XtraBars.BarSubItem
                Dim btnPageSetup As DevExpress.XtraBars.BarButtonItem
                Dim btnInvite As DevExpress.XtraBars.BarLargeButtonItem
                Dim grpLayout As DevExpress.XtraBars.Ribbon.RibbonPageGroup
                Dim btnCategory As DevExpress.XtraBars.BarLargeButtonItem
                Dim btnGroups As DevExpress.XtraBars.BarLargeButtonItem
                Dim grpsort As DevExpress.XtraBars.Ribbon.RibbonPageGroup
                Dim btnshowHideToolbar As DevExpress.XtraBars.BarCheckItem
                Dim btnAutoFooter As DevExpress.XtraBars.BarCheckItem
                Dim btnpixelscroll As DevExpress.XtraBars.BarCheckItem
                Dim chkFixedGroups As DevExpress.XtraBars.BarEditItem
                Dim chkFooter As DevExpress.XtraBars.BarEditItem
                Dim chkPixelScroll As DevExpress.XtraBars.BarEditItem
                Dim PropertyCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory
                Dim icons = Me.SharedImageCollection1.ImageSource
                ' In the Load call, PageCaptionAndName(1) is "page_expenses".
                ' SharedImageCollection1 therefore needs an image under that key for the page to
                ' show an icon.
                page = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
                page.Image = icons.Images(PageCaptionAndName(1))
                page.Name = PageCaptionAndName(1)
                groupTableEditing = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
                btnAdd = New DevExpress.XtraBars.BarLargeButtonItem()
                btnQuick = New DevExpress.XtraBars.BarLargeButtonItem()
                btnEdit = New DevExpress.XtraBars.BarLargeButtonItem()
                btnRefresh = New DevExpress.XtraBars.BarLargeButtonItem()
                grpPrevView = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
                btnPrint = New DevExpress.XtraBars.BarLargeButtonItem()
                btnQuickPrint = New DevExpress.XtraBars.BarLargeButtonItem()
                btnPDF = New DevExpress.XtraBars.BarSubItem()
                btnMail = New DevExpress.XtraBars.BarSubItem()
                btnMailwithMessage = New DevExpress.XtraBars.BarButtonItem()
                btnSMS = New DevExpress.XtraBars.BarLargeButtonItem()
                btnCSV = New DevExpress.XtraBars.BarSubItem()
                btnImage = New DevExpress.XtraBars.BarSubItem()
                btnPageSetup = New DevExpress.XtraBars.BarButtonItem()
                btnInvite = New DevExpress.XtraBars.BarLargeButtonItem()
                grpLayout = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
                btnCategory = New DevExpress.XtraBars.BarLargeButtonItem()
                btnGroups = New DevExpress.XtraBars.BarLargeButtonItem()
                grpsort = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
                btnshowHideToolbar = New DevExpress.XtraBars.BarCheckItem()
                btnAutoFooter = New DevExpress.XtraBars.BarCheckItem()
                btnpixelscroll = New DevExpress.XtraBars.BarCheckItem()
                chkFixedGroups = New DevExpress.XtraBars.BarEditItem()
                chkFooter = New DevExpress.XtraBars.BarEditItem()
                chkPixelScroll = New DevExpress.XtraBars.BarEditItem()
                PropertyCategory = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()

                ' 
                ' RibbonPageGroup1
                ' 
                groupTableEditing.ItemLinks.Add(btnAdd)
                ' The editing group holds, in order: Add, Quick, Edit and Refresh. ItemLinks order
                ' is display order.
                groupTableEditing.ItemLinks.Add(btnQuick)
                groupTableEditing.ItemLinks.Add(btnEdit)
                groupTableEditing.ItemLinks.Add(btnRefresh)
                ' 
                ' btnAdd
                ' 
                btnAdd.ActAsDropDown = True
                btnAdd.ActAsDropDownGlyphDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
                btnAdd.AllowDrawArrow = DevExpress.Utils.DefaultBoolean.[True]
                btnAdd.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.None
                btnAdd.DropDownArrowStyle = DevExpress.Utils.DefaultBoolean.[True]
                btnAdd.DropDownEnabled = False
                btnAdd.LargeImageIndex = 14
                btnAdd.Name = "btnAdd"
                btnAdd.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                ' Each action button gets two handlers, its own action and
                ' GlobalModule.StartAnimation, which run in the order they were added. Add and
                ' Quick differ only in the string passed to frmNew_Expenses ("Purchase" against
                ' empty). Both call refresh right after Child.
                AddHandler btnAdd.ItemClick, Sub()
                                                 Child(New frmNew_Expenses("Purchase"), False)
                                                 Me.refresh()
                                             End Sub
                ' StartAnimation is attached to each button here that has an action. Expanses_Load
                ' ends with StopAnimation.
                AddHandler btnAdd.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnQuick
                ' 
                btnQuick.AllowDrawArrow = DevExpress.Utils.DefaultBoolean.[False]
                btnQuick.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.None
                btnQuick.DropDownArrowStyle = DevExpress.Utils.DefaultBoolean.[False]
                btnQuick.DropDownEnabled = False
                btnQuick.LargeImageIndex = 15
                btnQuick.Name = "btnQuick"
                btnQuick.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                AddHandler btnQuick.ItemClick, Sub()
                                                   Child(New frmNew_Expenses(""), False)
                                                   Me.refresh()
                                               End Sub
                AddHandler btnQuick.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnEdit
                ' 
                btnEdit.ActAsDropDown = True
                btnEdit.ActAsDropDownGlyphDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
                btnEdit.AllowDrawArrow = DevExpress.Utils.DefaultBoolean.[True]
                btnEdit.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.None
                btnEdit.DropDownArrowStyle = DevExpress.Utils.DefaultBoolean.[True]
                btnEdit.DropDownEnabled = False
                btnEdit.LargeImageIndex = 8
                btnEdit.Name = "btnEdit"
                btnEdit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                AddHandler btnEdit.ItemClick, Sub()
                                                  ' The edit form is created only when the lookup did
                                                  ' not return False. By then, that call has already
                                                  ' set GlobalModule.EditRecordID.
                                                  If checkrowreductionandgeteditrecordid() <> False Then
                                                      Child(New New_Purchase_Invoice(Mode.EditRow), True)
                                                  End If
                                              End Sub
                AddHandler btnEdit.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnRefresh
                ' 
                btnRefresh.AllowDrawArrow = DevExpress.Utils.DefaultBoolean.[False]
                btnRefresh.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.None
                btnRefresh.DropDownArrowStyle = DevExpress.Utils.DefaultBoolean.[False]
                btnRefresh.DropDownEnabled = False
                btnRefresh.LargeImageIndex = 16
                btnRefresh.Name = "btnRefresh"
                btnRefresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                AddHandler btnRefresh.ItemClick, Sub()
                                                     Me.refresh()
                                                 End Sub
                AddHandler btnRefresh.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' RibbonPageGroup2
                ' 
                grpPrevView.ItemLinks.Add(btnPrint)
                ' Print, Quick Print, PDF, Mail, SMS, CSV and Image share this group. Its caption
                ' button, wired further down, opens the mail and SMS settings.
                grpPrevView.ItemLinks.Add(btnQuickPrint)
                grpPrevView.ItemLinks.Add(btnPDF)
                grpPrevView.ItemLinks.Add(btnMail)
                grpPrevView.ItemLinks.Add(btnSMS)
                grpPrevView.ItemLinks.Add(btnCSV)
                grpPrevView.ItemLinks.Add(btnImage)
                ' 
                ' btnPrint
                ' 
                btnPrint.LargeImageIndex = 11
                btnPrint.Name = "btnPrint"
                btnPrint.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                AddHandler btnPrint.ItemClick, Sub()
                                                   TileView1.Print()
                                               End Sub
                AddHandler btnPrint.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnQuickPrint
                ' 
                btnQuickPrint.LargeImageIndex = 12
                btnQuickPrint.Name = "btnQuickPrint"
                btnQuickPrint.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                ' This handler passes PRINTSHOW, so Reporting opens a preview dialog for the
                ' focused record.
                AddHandler btnQuickPrint.ItemClick, Sub()
                                                        Me.Reporting(LanroVel.Reporting.PRINTSHOW)
                                                    End Sub
                AddHandler btnQuickPrint.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnPDF
                ' 
                btnPDF.LargeImageIndex = 5
                btnPDF.Name = "btnPDF"
                ' The PDF item's click handler sends the PDF mode to Reporting, which asks for a
                ' save path and then exports the filtered report.
                AddHandler btnPDF.ItemClick, Sub()
                                                 Me.Reporting(LanroVel.Reporting.PDF)
                                             End Sub
                AddHandler btnPDF.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnMail
                ' 
                btnMail.LargeImageIndex = 6
                btnMail.Name = "btnMail"
                ' 
                ' btnMailwithMessage
                ' 
                btnMailwithMessage.Name = "btnMailwithMessage"
                ' 
                ' btnSMS
                ' 
                btnSMS.LargeImageIndex = 1
                btnSMS.Name = "btnSMS"
                ' For SMS, Reporting skips loading the report and opens the notify form in SMS
                ' mode with no attachment.
                AddHandler btnSMS.ItemClick, Sub()
                                                 Me.Reporting(LanroVel.Reporting.SMS)
                                             End Sub
                AddHandler btnSMS.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnCSV
                ' 
                btnCSV.LargeImageIndex = 4
                btnCSV.Name = "btnCSV"
                ' 
                ' btnImage
                ' 
                btnImage.LargeImageIndex = 19
                btnImage.Name = "btnImage"
                ' 
                ' btnPageSetup
                ' 
                btnPageSetup.Name = "btnPageSetup"
                ' 
                ' btnInvite
                ' 
                btnInvite.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
                btnInvite.LargeImageIndex = 11
                btnInvite.Name = "btnInvite"
                btnInvite.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                ' 
                ' RibbonPageGroup3
                ' 
                grpLayout.ItemLinks.Add(btnCategory)
                grpLayout.ItemLinks.Add(btnGroups)
                ' 
                ' btnCategory
                ' 
                btnCategory.LargeImageIndex = 18
                btnCategory.Name = "btnCategory"
                btnCategory.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                ' Category and group-list forms open through Child with False. Neither handler
                ' calls refresh afterwards.
                AddHandler btnCategory.ItemClick, Sub() Child(New frmNew_Category_xox(Mode.NewRow), False)

                AddHandler btnCategory.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnGroups
                ' 
                btnGroups.LargeImageIndex = 17
                btnGroups.Name = "btnGroups"
                btnGroups.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                AddHandler btnGroups.ItemClick, Sub() Child(New frmCategory_List_xox, False)

                AddHandler btnGroups.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' RibbonPageGroup4
                ' 
                grpsort.ItemLinks.Add(btnshowHideToolbar)
                ' The first three items in this group act as reset buttons, whatever their names
                ' say. Their handlers clear, in turn, sorting, grouping and the filter on
                ' GridView1. The last three are check editors that toggle view options.
                grpsort.ItemLinks.Add(btnAutoFooter)
                grpsort.ItemLinks.Add(btnpixelscroll)
                grpsort.ItemLinks.Add(chkFixedGroups)
                grpsort.ItemLinks.Add(chkFooter)
                grpsort.ItemLinks.Add(chkPixelScroll)
                ' 
                ' btnshowHideToolbar
                ' 
                btnshowHideToolbar.Glyph = DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clearsorting_16x16.png")
                btnshowHideToolbar.LargeGlyph = DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clearsorting_32x32.png")
                btnshowHideToolbar.LargeImageIndex = 22
                btnshowHideToolbar.Name = "btnshowHideToolbar"
                btnshowHideToolbar.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                ' Clears every sort on GridView1 and then reloads the data from the source.
                AddHandler btnshowHideToolbar.ItemClick, Sub()
                                                             GridView1.ClearSorting()
                                                             Me.refresh()
                                                         End Sub
                AddHandler btnshowHideToolbar.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnAutoFooter
                ' 
                btnAutoFooter.Glyph = DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clearsorting_16x16.png")
                btnAutoFooter.LargeGlyph = DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clearsorting_32x32.png")
                btnAutoFooter.LargeImageIndex = 22
                btnAutoFooter.Name = "btnAutoFooter"
                btnAutoFooter.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                AddHandler btnAutoFooter.ItemClick, Sub()
                                                        ' Removes all grouping, including the Payment Method
                                                        ' grouping that the list layout in
                                                        ' OfficeNavigationBar1_ItemClick sets.
                                                        GridView1.ClearGrouping()
                                                        Me.refresh()
                                                    End Sub
                AddHandler btnAutoFooter.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' btnpixelscroll
                ' 
                btnpixelscroll.Glyph = DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clearsorting_16x16.png")
                btnpixelscroll.LargeGlyph = DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clearsorting_32x32.png")
                btnpixelscroll.LargeImageIndex = 22
                btnpixelscroll.Name = "btnpixelscroll"
                btnpixelscroll.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                AddHandler btnpixelscroll.ItemClick, Sub()
                                                         ' An empty ActiveFilterString removes whatever
                                                         ' filter the user has built in the grid.
                                                         GridView1.ActiveFilterString = ""
                                                         Me.refresh()
                                                     End Sub
                AddHandler btnpixelscroll.ItemClick, AddressOf GlobalModule.StartAnimation
                ' 
                ' grpPrevView caption button (Mail / SMS settings)
                ' 
                AddHandler grpPrevView.CaptionButtonClick, Sub()
                                                               Dim btnMailSetting, btnSMSSetting As DevExpress.XtraBars.BarButtonItem
                                                               Dim popup As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                               btnMailSetting = New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True], .Caption = "Mail Setting"}
                                                               btnSMSSetting = New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True], .Caption = "SMS Setting"}
                                                               AddHandler btnSMSSetting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                               AddHandler btnMailSetting.ItemClick, Sub() GlobalModule.Child(Email_Manager, False)
                                                               popup.AddItem(btnMailSetting)
                                                               popup.AddItem(btnSMSSetting)
                                                               popup.ShowPopup(Control.MousePosition)
                                                           End Sub
                ' 
                ' chkFixedGroups
                ' 
                chkFixedGroups.Caption = "Fixed Groups"
                ' Each check editor starts at False. Its EditValueChanged handler maps the value
                ' onto one GridView1 option, so the grid's starting option values should match
                ' these unchecked states. The EditValue = True comparison is late-bound on the
                ' Object value.
                chkFixedGroups.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
                chkFixedGroups.EditValue = False
                chkFixedGroups.Name = "chkFixedGroups"
                AddHandler chkFixedGroups.EditValueChanged, Sub()
                                                                If chkFixedGroups.EditValue = True Then
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
                                                                End If
                                                            End Sub
                ' 
                ' chkFooter
                ' 
                chkFooter.Caption = "Footer"
                chkFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
                chkFooter.EditValue = False
                chkFooter.Name = "chkFooter"
                AddHandler chkFooter.EditValueChanged, Sub()
                                                           If chkFooter.EditValue = True Then
                                                               GridView1.OptionsView.ShowFooter = True
                                                           Else
                                                               GridView1.OptionsView.ShowFooter = False
                                                           End If
                                                       End Sub
                ' 
                ' chkPixelScroll
                ' 
                chkPixelScroll.Caption = "Pixel Scrolling"
                chkPixelScroll.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
                chkPixelScroll.EditValue = False
                chkPixelScroll.Name = "chkPixelScroll"
                AddHandler chkPixelScroll.EditValueChanged, Sub()
                                                                If chkPixelScroll.EditValue = True Then
                                                                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[False]
                                                                End If
                                                            End Sub
                ' 
                ' PropertyCategory (Ribbon Category)
                ' 
                PropertyCategory.Text = CategoryCaptionAndName(0)
                PropertyCategory.Name = CategoryCaptionAndName(1)
                PropertyCategory.Color = CategoryColor
                PropertyCategory.Pages.Add(page)

                page.Groups.Add(groupTableEditing)
                page.Groups.Add(grpPrevView)
                page.Groups.Add(grpLayout)
                page.Groups.Add(grpsort)

                ' Invoke blocks until the UI thread has run each delegate. This guarantees the
                ' category is in PageCategories before its page is made the selected page.
                main.Invoke(Sub() main.RibbonControl1.PageCategories.Add(PropertyCategory))
                main.Invoke(Sub() main.RibbonControl1.SelectedPage = page)
            End Sub)
    End Sub
    ''' <summary>
    ''' Order matters here. GridMajorProperty styles GridView1 first. CreateOwnPage only starts a
    ''' background task and returns, so the ribbon page may appear after Load has finished.
    ''' ApplyingNavBars reads GridView1's columns as they stand at this point. The layout is then
    ''' set to the grid view with the nav bar shown, and StopAnimation ends the animation that the
    ''' ribbon handlers start.
    ''' </summary>
    Private Sub Expanses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GlobalModule.GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        CreateOwnPage({"Payroll", "rcExprenses"}, Color.FromArgb(208, 120, 141), {"Expenses", "page_expenses"})
        ApplyingNavBars()
        Me.SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
        Me.GridControl1.MainView = Me.GridView1
        Me.NavBarControl1.Visible = True
        GlobalModule.StopAnimation()
    End Sub
    Private Sub TileView1_RowCountChanged(sender As System.Object, e As EventArgs) Handles TileView1.RowCountChanged
        ' The total in the main window's status item counts TileView1's rows and is updated only
        ' when that view raises RowCountChanged. The B tags make the number bold when the item
        ' renders HTML text.
        Startup.BarStaticItem1.Caption = "Total <B>" & Me.TileView1.RowCount.ToString() & "</b>"
    End Sub
    Private Sub BtnCategoryGroupclick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GlobalModule.Child(New frmGroup_Category, False)
    End Sub
    ''' <summary>
    ''' Switches between two layouts. The "Card" item shows TileView1 alone, with the nav bar panel
    ''' hidden. Any other item restores the grid and nav bar and groups by Payment Method.
    ''' StartTransition captures the form before the change and EndTransition animates to the new
    ''' state, so every layout change must stay between those two calls.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        TransitionManager1.StartTransition(Me)
        If e.Item.Text = "Card" Then
            Me.NavBarControl1.Visible = False
            Me.SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
            Me.GridControl1.MainView = Me.TileView1
        Else
            Me.SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
            Me.GridControl1.MainView = Me.GridView1
            Me.NavBarControl1.Visible = True
            ' GridView1 needs a column with the field name "Payment Method". Otherwise the lookup
            ' returns Nothing and setting GroupIndex throws. GroupIndex 0 puts it first among any
            ' existing groupings.
            Me.GridView1.Columns("Payment Method").GroupIndex = 0

        End If
        TransitionManager1.EndTransition()

    End Sub
    ''' <summary>
    ''' Acts on the clicked link's caption, which ApplyingNavBars set to a column's FieldName,
    ''' according to the active group's caption. Under "Group", GroupIndex 0 makes that column the
    ''' outermost grouping. Under the two sort groups, it sets that column's sort direction, so
    ''' clicking a column's link under "Sort (Z-A)" orders the grid by that column in descending
    ''' order.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub

End Class
