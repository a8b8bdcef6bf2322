' Shows one month's customer turnover for the current company in a grid, and gives the screen its
' own ribbon tab with print, preview, Excel export, refresh and grid-view options. On load, the
' month picker is set to the current month and the item table is filled. CreateOwnPage then builds
' the ribbon category, and refresh binds the company code and the "MM-yyyy" month text to the SQL
' query and fills it. The search button, the Refresh button and the clear-sort, clear-group and
' clear-filter buttons all go back through refresh. So DateEdit1 and GlobalModule._CompanyCode are
' the shared state that decides what the grid shows. Failures are appended to Setting\log.txt
' under the application's startup folder.
Imports System.IO
Imports DevExpress.Images
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraPrinting

Public Class MonthlyCustomerTurnovereReport

    ''' <summary>
    ''' Builds the category and page from two-element arrays: index 0 is the visible caption and
    ''' index 1 the Name used to find the category again. Both arrays must have at least two
    ''' elements. Headers of other screens are hidden first through GlobalModule.HideAllHeader.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As System.Drawing.Color, ByVal PageCaptionAndName As String())
        GlobalModule.HideAllHeader()
        Dim rpcNew As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        rpcNew.AutoStretchPageHeaders = True
        rpcNew.Name = CategoryCaptionAndName(1)

        Dim mppNew As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        mppNew.Name = PageCaptionAndName(1)
        ' A category already on the ribbon with the same Name is removed before the new one is
        ' added, so opening the report again replaces its tab instead of adding a second one. The
        ' loop stops at the first match.
        For Each catObj As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If catObj.Name = rpcNew.Name Then
                Startup.RibbonControl1.PageCategories.Remove(catObj)
                Startup.RibbonControl1.Pages.Remove(mppNew)
                Exit For
            End If
        Next

        rpcNew.Pages.Add(mppNew)

        ' Each bar item takes a fresh Id from the ribbon's shared BarManager so its links do not
        ' clash with items created by other screens.
        Dim btnQuickPrint_Grid As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btnQuickPrint_Grid.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnQuickPrint_Grid.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btnQuickPrint_Grid.ItemClick, Sub(s As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                     GridView1.Print()
                                                 End Sub

        Dim SubItemExport_Grid As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        SubItemExport_Grid.Glyph = New Bitmap("Images\SaveHollow.png")


        ' The variable is reused here for a new "PDF" item. That item is kept as
        ' btnsubExportPDF_Grid and placed in SubItemExport_Grid, while the Quick Print item built
        ' above stays referenced by its click handler.
        btnQuickPrint_Grid = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        btnQuickPrint_Grid.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[False]
        btnQuickPrint_Grid.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim btnsubExportPDF_Grid As BarButtonItem = btnQuickPrint_Grid



        ' With ButtonStyle DropDown and ActAsDropDown False the button is split: its body raises
        ' ItemClick and opens the grid's print preview, and its arrow opens the DropDownControl
        ' assigned further down.
        Dim btnQuickReportShowDesigner As New BarButtonItem()
        btnQuickReportShowDesigner.Caption = "Report"
        btnQuickReportShowDesigner.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnQuickReportShowDesigner.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        btnQuickReportShowDesigner.ButtonStyle = BarButtonStyle.DropDown
        btnQuickReportShowDesigner.ActAsDropDown = False

        AddHandler btnQuickReportShowDesigner.ItemClick, Sub(s As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                             GridView1.ShowPrintPreview()
                                                         End Sub


        Dim popupMenuReportPreview As DevExpress.XtraBars.PopupMenu = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)


        ' A third object under the same name: this Quick Print item is the one placed in the
        ' Report button's popup menu.
        btnQuickPrint_Grid = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btnQuickPrint_Grid.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnQuickPrint_Grid.Glyph = New Bitmap("Images\PrintListRange (2).png")


        AddHandler btnQuickPrint_Grid.ItemClick, Sub(s As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                     GridView1.Print()
                                                 End Sub

        Dim menuItemExportTo_Grid = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        menuItemExportTo_Grid.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim menuExportToPDFItem_Grid = New DevExpress.XtraBars.BarButtonItem()
        menuExportToPDFItem_Grid.Caption = "PDF"
        menuExportToPDFItem_Grid.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        menuExportToPDFItem_Grid.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[False]


        menuItemExportTo_Grid.AddItems({menuExportToPDFItem_Grid})
        ' The popup holds a single link, Quick Print, which sends GridView1 straight to the
        ' printer without a preview.
        popupMenuReportPreview.ItemLinks.AddRange({btnQuickPrint_Grid})
        btnQuickReportShowDesigner.DropDownControl = popupMenuReportPreview


        SubItemExport_Grid.AddItems({btnsubExportPDF_Grid})


        ' The Action group shows only the Report button. The print and export items reach the user
        ' through its dropdown.
        Dim groupAction As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        groupAction.ShowCaptionButton = False
        groupAction.AllowTextClipping = False
        groupAction.ItemLinks.AddRange({btnQuickReportShowDesigner})


        Dim btnRefreshMeetingDet = New BarButtonItem()
        btnRefreshMeetingDet.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnRefreshMeetingDet.Caption = "Refresh"
        btnRefreshMeetingDet.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim groupViewcrdentials = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        groupViewcrdentials.ShowCaptionButton = False
        groupViewcrdentials.AllowTextClipping = False
        groupViewcrdentials.ItemLinks.AddRange({btnRefreshMeetingDet})

        ' Refresh re-runs the query with whatever month DateEdit1 holds now and the current
        ' company code.
        AddHandler btnRefreshMeetingDet.ItemClick, Sub(s As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                       Call refresh()
                                                   End Sub

        Dim ExportToExcelGrp As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        ExportToExcelGrp.ShowCaptionButton = False
        ExportToExcelGrp.AllowTextClipping = False
        Dim btnExportToExcel = New BarButtonItem()
        With btnExportToExcel
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With

        AddHandler btnExportToExcel.ItemClick, Sub(s As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                   Call ExporttoItem()
                                               End Sub

        ExportToExcelGrp.ItemLinks.AddRange({btnExportToExcel})


        ' These glyphs are looked up by key in ImageCollection1, while the other buttons load
        ' bitmaps from the Images folder relative to the working directory.
        Dim btnClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        btnClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        btnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' After the sort is cleared the data is fetched again through refresh, and the same
        ' happens for grouping and filtering below.
        AddHandler btnClearSort.ItemClick, Sub(s As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                               GridView1.ClearSorting()
                                               Call refresh()
                                           End Sub

        Dim btnClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        btnClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        btnClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearGroup.ItemClick, Sub(s As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                GridView1.ClearGrouping()
                                                Call refresh()
                                            End Sub

        Dim btnClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        btnClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        btnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearFilter.ItemClick, Sub(s As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                 ' An empty filter string removes every active column
                                                 ' filter from the view.
                                                 GridView1.ActiveFilterString = ""
                                                 Call refresh()
                                             End Sub


        Dim groupAdditional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        groupAdditional.ShowCaptionButton = False
        groupAdditional.AllowTextClipping = False
        groupAdditional.ItemLinks.AddRange({btnClearGroup, btnClearSort, btnClearFilter})


        ' Each View check item starts with EditValue True, and its handler sets the matching grid
        ' option to the opposite of the bar item's EditValue.
        Dim btnFixedGroup As New BarEditItem
        btnFixedGroup.EditValue = True
        btnFixedGroup.EditWidth = 110
        btnFixedGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnFixedGroup.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {
            .GlyphAlignment = HorzAlignment.Near,
            .Caption = "Fixed Group Top", .AllowFocused = False}


        btnFixedGroup.Edit.Appearance.BackColor = System.Drawing.Color.Transparent
        AddHandler btnFixedGroup.Edit.EditValueChanged, Sub(s As Object, e As EventArgs)
                                                            ' EditValue False gives AllowFixedGroups True. Any
                                                            ' other value gives False.
                                                            If btnFixedGroup.EditValue = False Then
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.[True]
                                                            Else
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.[False]
                                                            End If
                                                        End Sub


        Dim btnShowFooter As New BarEditItem
        btnShowFooter.EditValue = True
        btnShowFooter.EditWidth = 110
        btnShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {
            .GlyphAlignment = HorzAlignment.Near,
            .Caption = "Show Footer",
            .AllowFocused = False}
        btnShowFooter.Edit.Appearance.BackColor = System.Drawing.Color.Transparent

        AddHandler btnShowFooter.Edit.EditValueChanged, Sub(s As Object, e As EventArgs)
                                                            ' EditValue False shows the footer. Any other value
                                                            ' hides it.
                                                            If btnShowFooter.EditValue = False Then
                                                                GridView1.OptionsView.ShowFooter = True
                                                            Else
                                                                GridView1.OptionsView.ShowFooter = False
                                                            End If
                                                        End Sub


        Dim btnSmoothScrolling As New BarEditItem

        btnSmoothScrolling.EditValue = True
        btnSmoothScrolling.EditWidth = 110
        btnSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnSmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {
            .GlyphAlignment = HorzAlignment.Near,
            .Caption = "Smooth Scrolling",
            .AllowFocused = False}
        btnSmoothScrolling.Edit.Appearance.BackColor = System.Drawing.Color.Transparent

        AddHandler btnSmoothScrolling.Edit.EditValueChanged, Sub(s As Object, e As EventArgs)
                                                                 ' EditValue False turns pixel scrolling on. Any
                                                                 ' other value turns it off.
                                                                 If btnSmoothScrolling.EditValue = False Then
                                                                     GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.[True]
                                                                 Else
                                                                     GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.[False]
                                                                 End If
                                                             End Sub

        Dim groupView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        groupView.ShowCaptionButton = False
        groupView.AllowTextClipping = False

        groupView.ItemLinks.AddRange({btnShowFooter, btnFixedGroup, btnSmoothScrolling})


        ' Groups appear on the page in this order: Action, Refresh, Export To Excel, View,
        ' Additional. The category joins the ribbon only once it is complete, and selecting its
        ' page brings the new tab to the front.
        mppNew.Groups.AddRange({groupAction, groupViewcrdentials, ExportToExcelGrp, groupView, groupAdditional})
        Startup.RibbonControl1.PageCategories.Add(rpcNew)
        Startup.RibbonControl1.SelectedPage = mppNew
    End Sub

    ''' <summary>
    ''' Does nothing when the grid has no rows. Otherwise it asks for a target file, writes the grid
    ''' in .xls format and offers to open the result. Any exception is shown to the user and also
    ''' logged.
    ''' </summary>
    Private Sub ExporttoItem()
        Try

            If GridView1.RowCount > 0 Then
                Dim fileDefaultName As String = "ExportToMonthlyTurnoverRpt"
                Me.SaveFileDialog1.Filter = "Excel File|*.xls"
                Me.SaveFileDialog1.Title = "ExportToMonthlyTurnoverRpt"
                ' The suggested name is the fixed prefix plus day, month and year, then the
                ' 12-hour hour and minute, with no separator between the year and the hour.
                Me.SaveFileDialog1.FileName = "ExportToMonthlyTurnoverRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If Me.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The export runs only for a non-empty name, but the open-file question is
                    ' asked after any OK from the dialog.
                    If Me.SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(Me.SaveFileDialog1.FileName.ToString())
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' Process.Start with a file path opens the file in the application
                        ' associated with its extension.
                        System.Diagnostics.Process.Start(Me.SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Export failures are shown and go to the log file under the application's Setting
            ' folder.
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "Export To " + System.Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the connection string on every call. The "XpoProvider=MSSqlServer;" prefix tells
    ''' DevExpress data access which provider to use in front of the configured connection string.
    ''' Parameters are set by position, so parameter 0 of the first query must be the company code
    ''' and parameter 1 the month text. Fill then runs the query and replaces the data the grid is
    ''' bound to.
    ''' </summary>
    Public Sub refresh()

        Me.SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        Me.SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        ' The month goes to the query as text, not as a date: a picker value in March becomes
        ' "03-" followed by the four-digit year.
        Me.SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime.ToString("MM-yyyy")
        Me.SqlDataSource1.Fill()

    End Sub

    ''' <summary>
    ''' Starts a task only to marshal the real loading work back onto the form through Invoke.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            ' The task is not awaited, so an exception thrown inside it is logged by the Catch
            ' inside it and never reaches this one. Invoke moves the whole body back onto the UI
            ' thread, where the controls and the ribbon must be touched.
            Dim load As Task = Task.Run(Sub()
                                            Me.Invoke(New Action(Sub()
                                                                     Try
                                                                         ' The picker must be set before refresh runs,
                                                                         ' because refresh reads it. The "MM-yyyy" string is
                                                                         ' converted back to a Date implicitly by Visual
                                                                         ' Basic.
                                                                         Me.DateEdit1.DateTime = DateTime.Now.ToString("MM-yyyy")
                                                                         ' Loads the item table for the current company into
                                                                         ' the dataset before the ribbon page and the
                                                                         ' turnover query are built.
                                                                         ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, GlobalModule._CompanyCode)
                                                                         CreateOwnPage({"MonthlyTurnoverReport", "ctrMonthlyTurnoverReport"}, System.Drawing.Color.FromArgb(146, 200, 152), {"Monthly Turnover Report", "pagesforMonthlyTurnoverReport"})
                                                                         refresh()
                                                                     Catch ex As Exception
                                                                         ' Load failures are logged with the full exception
                                                                         ' text and the same stack-trace tail, and no message
                                                                         ' is shown to the user.
                                                                         System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "MONTHLY TURNOVER REPORT LOAD" + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                                     Finally
                                                                         ' The animation is stopped only after the data and
                                                                         ' the ribbon are ready, or a failure is logged.
                                                                         GlobalModule.StopAnimation()
                                                                     End Try
                                                                 End Sub))
                                        End Sub)

        Catch ex As Exception
            ' This entry carries its own label so that failures starting the task can be told
            ' apart in the shared log.
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "PURCHASE ITEM MATRIX REPORT LOAD" + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the query after the user picks another month in DateEdit1. Failures here are only
    ''' written to the log, with nothing shown on screen.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Call refresh()
        Catch ex As Exception
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "PURCHASE ITEM MATRIX REPORT SEARCH" + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
