' Builds a Windows Forms report screen. It fills a SqlDataSource for the current company and a
' contact picked in CmdContact, shows the rows in GridView1, and adds a ribbon category of
' commands that print, preview, refresh, export to Excel and change grid options. On Load, a task
' marshals back to the UI thread to fill the Business lookup table, build the ribbon page and run
' the first query, in that order. Most ribbon handlers run their work through Me.Invoke and finish
' by calling refresh so the grid is re-queried. The nested ViewOptionsState class holds the three
' check-box bar items and a back reference to the form, so its handlers can change GridView1's
' options.
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraBars

Public Class CustomerProductMatrixMonthWIse


    ''' <summary>
    ''' Adds this form's ribbon category and page to the shared Startup ribbon. Index 0 of each
    ''' string array is the caption and index 1 is the name, so each array needs at least two
    ''' elements. Every item gets its Id from the ribbon manager's GetNewItemId, which keeps Ids
    ''' distinct from items that other forms have added.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        GlobalModule.HideAllHeader()
        Dim RibbonPageCategory001 As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        Dim BarBtn_Quick_Print As DevExpress.XtraBars.BarButtonItem
        Dim BarBtn_Export_Pdf As DevExpress.XtraBars.BarButtonItem
        Dim BarBtn_Export As DevExpress.XtraBars.BarSubItem
        Dim BarBtn_Showreport As DevExpress.XtraBars.BarButtonItem
        Dim BarBtn_Quick_Print1 As DevExpress.XtraBars.BarButtonItem
        Dim BarBtn_Export_Pdf1 As DevExpress.XtraBars.BarButtonItem
        Dim BarBtn_Export1 As DevExpress.XtraBars.BarSubItem
        Dim RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim RibbonPage1 As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        Dim PopupMenu1 As DevExpress.XtraBars.PopupMenu
        Dim RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim BtnExportToExcel As DevExpress.XtraBars.BarButtonItem
        Dim RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim BarBtn_RestoreLayout As DevExpress.XtraBars.BarButtonItem
        Dim RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim BarBtn_ClearSort As DevExpress.XtraBars.BarButtonItem
        Dim BarBtnClearGroup As DevExpress.XtraBars.BarButtonItem
        Dim BarBtn_ClearFilter As DevExpress.XtraBars.BarButtonItem

        Dim viewOptions As New ViewOptionsState
        ' Owner must be set before any handler below is wired, because every ViewOptionsState
        ' handler reaches GridView1 through Owner.
        viewOptions.Owner = Me
        RibbonPageCategory001.AutoStretchPageHeaders = True
        RibbonPageCategory001.Name = CategoryCaptionAndName(1)


        RibbonPage1.Name = PageCaptionAndName(1)
        ' Any category already registered under the same name is removed, so reopening the form
        ' does not stack duplicate categories. The loop exits right after the removal because
        ' changing the collection while For Each is still enumerating it would fail.
        For Each c As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If (c.Name = RibbonPageCategory001.Name) Then
                Startup.RibbonControl1.PageCategories.Remove(c)
                Startup.RibbonControl1.Pages.Remove(RibbonPage1)
                Exit For
            End If
        Next c
        RibbonPageCategory001.Pages.Add(RibbonPage1)

        ' The glyph files load from paths relative to the working directory. A missing image
        ' throws here, and inside the Load path that exception is logged and the page is never
        ' added.
        BarBtn_Quick_Print = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        BarBtn_Quick_Print.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarBtn_Quick_Print.Glyph = New Bitmap("Images\PrintListRange (2).png")

        AddHandler BarBtn_Quick_Print.ItemClick, AddressOf B_Export_Click_All

        BarBtn_Export = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        BarBtn_Export.Glyph = New Bitmap("Images\SaveHollow.png")

        BarBtn_Export_Pdf = New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        BarBtn_Export_Pdf.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        BarBtn_Export_Pdf.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' The Report button is a split button, because ActAsDropDown is False. Clicking its main
        ' part raises ItemClick and opens the print preview, while its arrow opens PopupMenu1,
        ' which holds the second Quick Print item.
        BarBtn_Showreport = New BarButtonItem()
        BarBtn_Showreport.Caption = "Report"
        BarBtn_Showreport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarBtn_Showreport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        BarBtn_Showreport.ButtonStyle = BarButtonStyle.DropDown
        BarBtn_Showreport.ActAsDropDown = False
        AddHandler BarBtn_Showreport.ItemClick, AddressOf B_Show_Report


        PopupMenu1 = New PopupMenu(Startup.RibbonControl1.Manager)
        BarBtn_Quick_Print1 = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        BarBtn_Quick_Print1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarBtn_Quick_Print1.Glyph = New Bitmap("Images\PrintListRange (2).png")

        AddHandler BarBtn_Quick_Print1.ItemClick, AddressOf B_ShowReport_ClickAll

        BarBtn_Export1 = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        BarBtn_Export1.Glyph = New Bitmap("Images\SaveHollow.png")

        BarBtn_Export_Pdf1 = New BarButtonItem()
        BarBtn_Export_Pdf1.Caption = "PDF"
        BarBtn_Export_Pdf1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarBtn_Export_Pdf1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        BarBtn_Export1.AddItems(New BarButtonItem() {BarBtn_Export_Pdf1})

        PopupMenu1.ItemLinks.AddRange(New BarItem() {BarBtn_Quick_Print1})
        BarBtn_Showreport.DropDownControl = PopupMenu1

        BarBtn_Export.AddItems(New BarButtonItem() {BarBtn_Export_Pdf})
        RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        RibbonPageGroup3.ShowCaptionButton = False
        RibbonPageGroup3.AllowTextClipping = False
        ' RibbonPageGroup4 is only another reference to RibbonPageGroup3, so the Report button
        ' lands in the "Action" group that is added to the page at the end. The same aliasing is
        ' used for groups 5 and 6.
        RibbonPageGroup4 = RibbonPageGroup3
        RibbonPageGroup4.ItemLinks.AddRange(New BarItem() {BarBtn_Showreport})


        BarBtn_RestoreLayout = New BarButtonItem
        BarBtn_RestoreLayout.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarBtn_RestoreLayout.Caption = "Refresh"
        BarBtn_RestoreLayout.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        RibbonPageGroup2.ShowCaptionButton = False
        RibbonPageGroup2.AllowTextClipping = False
        RibbonPageGroup5 = RibbonPageGroup2
        RibbonPageGroup5.ItemLinks.AddRange(New BarItem() {BarBtn_RestoreLayout})
        AddHandler BarBtn_RestoreLayout.ItemClick, AddressOf B_Refresh_Click
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        RibbonPageGroup1.ShowCaptionButton = False
        RibbonPageGroup1.AllowTextClipping = False
        RibbonPageGroup6 = RibbonPageGroup1
        BtnExportToExcel = New BarButtonItem
        With BtnExportToExcel
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        AddHandler BtnExportToExcel.ItemClick, AddressOf B_ExportToExcel_Click
        RibbonPageGroup6.ItemLinks.AddRange(New BarItem() {BtnExportToExcel})

        BarBtn_ClearSort = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ' These glyphs come from the form's ImageCollection1 by key instead of from files on disk.
        BarBtn_ClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        BarBtn_ClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BarBtn_ClearSort.ItemClick, AddressOf B_ClearSort_Click

        BarBtnClearGroup = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        BarBtnClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        BarBtnClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BarBtnClearGroup.ItemClick, AddressOf B_ClearGroup_Click


        BarBtn_ClearFilter = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        BarBtn_ClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        BarBtn_ClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BarBtn_ClearFilter.ItemClick, AddressOf B_ClearFilter_Click


        RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        RibbonPageGroup7.ShowCaptionButton = False
        RibbonPageGroup7.AllowTextClipping = False
        ' RibbonPageGroup7 is reassigned later for the "View" group. RibbonPageGroup7_0 keeps hold
        ' of this "Additional" group so both can still be added to the page.
        Dim RibbonPageGroup7_0 = RibbonPageGroup7
        RibbonPageGroup7_0.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarBtnClearGroup, BarBtn_ClearSort, BarBtn_ClearFilter})


        Dim FixedGroup = New DevExpress.XtraBars.BarEditItem


        ' The check box starts as True. Its caption "Fixed Group Top" describes what the user
        ' sees, and the handler maps the value onto AllowFixedGroups.
        FixedGroup.EditValue = True
        FixedGroup.EditWidth = 110
        FixedGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        FixedGroup.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Fixed Group Top", .AllowFocused = False}
        viewOptions.FixedGroupItem = FixedGroup

        ' A transparent background lets the check editor blend into the ribbon instead of showing
        ' an editor box.
        viewOptions.FixedGroupItem.Edit.Appearance.BackColor = Color.Transparent
        ' The handler is attached to the repository item, so it fires for the in-place check
        ' editor. The handler then reads the bar item's EditValue rather than the sender.
        AddHandler viewOptions.FixedGroupItem.Edit.EditValueChanged, AddressOf viewOptions.FixedGroup_Changed


        Dim FooterGroup = New DevExpress.XtraBars.BarEditItem

        ' True matches the designer's ShowFooter = True.
        FooterGroup.EditValue = True
        FooterGroup.EditWidth = 110
        FooterGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        FooterGroup.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Show Footer", .AllowFocused = False}
        viewOptions.FooterItem = FooterGroup

        viewOptions.FooterItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler viewOptions.FooterItem.Edit.EditValueChanged, AddressOf viewOptions.Footer_Changed


        Dim SmoothScroll = New DevExpress.XtraBars.BarEditItem


        SmoothScroll.EditValue = True
        SmoothScroll.EditWidth = 110
        SmoothScroll.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SmoothScroll.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Smooth Scrolling", .AllowFocused = False}
        viewOptions.SmoothScrollItem = SmoothScroll


        viewOptions.SmoothScrollItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler viewOptions.SmoothScrollItem.Edit.EditValueChanged, AddressOf viewOptions.SmoothScroll_Changed

        RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        RibbonPageGroup7.ShowCaptionButton = False
        RibbonPageGroup7.AllowTextClipping = False
        Dim RibbonPageGroup7_1 = RibbonPageGroup7
        RibbonPageGroup7_1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {viewOptions.FooterItem, viewOptions.FixedGroupItem, viewOptions.SmoothScrollItem})

        ' The page's groups appear in this order: Action, Refresh, Export To Excel, View,
        ' Additional.
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup3, RibbonPageGroup2, RibbonPageGroup1, RibbonPageGroup7_1, RibbonPageGroup7_0})
        ' The category is added only after its page is complete, and SelectedPage then brings the
        ' new page to the front.
        Startup.RibbonControl1.PageCategories.Add(RibbonPageCategory001)
        Startup.RibbonControl1.SelectedPage = RibbonPage1
    End Sub

    ''' <summary>
    ''' Writes GridView1 to an .xls file chosen by the user, then offers to open that file with its
    ''' associated program. Nothing happens when the grid has no rows. Any failure is shown in a
    ''' message box and also appended to Setting\log.txt under the startup folder.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToMonthlyTurnoverRpt"
                ' The default name is the base text followed by dd_MM_yyyy and then hh_mm with no
                ' separator between year and hour. Because hh is a 12-hour clock, exports made
                ' twelve hours apart on the same day suggest the same name.
                SaveFileDialog1.FileName = "ExportToMonthlyTurnoverRpt" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim strb As String = System.Environment.NewLine + "Export To " + System.Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            ' AppendAllText creates the log file if it is missing, but the Setting folder must
            ' already exist.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", strb)

        End Try
    End Sub

    ''' <summary>
    ''' Re-queries the grid's data source. The query's parameters are set by position, so parameter
    ''' 0 must stay the company code and parameter 1 the contact. Reordering them in the query
    ''' designer would swap the values. The "XpoProvider=MSSqlServer;" prefix tells the DevExpress
    ''' data source which provider to use with the settings connection string.
    ''' </summary>
    Public Sub refresh()

        Me.SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        Me.SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        Me.SqlDataSource1.Queries(0).Parameters(1).Value = Me.CmdContact.EditValue
        ' Fill runs the query again with the values just set. Sort, group and filter changes are
        ' kept in GridView1, not in the data source.
        Me.SqlDataSource1.Fill()

    End Sub

    ''' <summary>
    ''' Load starts a task only to post the real work back to the UI thread through Invoke. That
    ''' work therefore runs after this handler returns, once the message loop picks it up, not
    ''' inside Load itself.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            Dim thd = Task.Run(Sub()
                                   Me.Invoke(Sub()
                                                 Try
                                                     ' The Business table fill comes first, then the
                                                     ' ribbon page, then the grid query. A failure in any
                                                     ' step skips the steps after it and is logged.
                                                     Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, GlobalModule._CompanyCode)
                                                     Me.CreateOwnPage({"InventoryReport", "ctrInventoryReport"}, Color.FromArgb(146, 200, 152), {"Inventory Report", "pagesforInventoryReport"})
                                                     refresh()
                                                 Catch ex As Exception
                                                     Dim strb As String = System.Environment.NewLine + "INVENTORY REPORT LOAD" + System.Environment.NewLine + ex.ToString()
                                                     System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", strb)
                                                 Finally
                                                     ' StopAnimation sits in Finally so the animation
                                                     ' ends whether the load work succeeds or fails.
                                                     GlobalModule.StopAnimation()
                                                 End Try
                                             End Sub)
                               End Sub)

        Catch ex As Exception
            ' This outer Catch sees only failures from starting the task. Errors thrown inside the
            ' invoked delegate are handled by the inner Try.
            Dim strb As String = System.Environment.NewLine + "INVENTORY REPORT LOAD" + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", strb)
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the query with the contact currently chosen in CmdContact. Errors are written to the
    ''' log instead of being shown to the user.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            refresh()
        Catch ex As Exception
            Dim strb As String = System.Environment.NewLine + "INVENTORY REPORT SEARCH" + System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", strb)
        End Try
    End Sub

    ''' <summary>
    ''' Bound to the ribbon's Quick Print item. It sends GridView1 straight to the printer with no
    ''' preview.
    ''' </summary>
    Private Sub B_Export_Click_All(sender As Object, e As ItemClickEventArgs)
        Me.Invoke(Sub()
                      GridView1.Print()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Runs on the main part of the split Report button and opens the grid's print preview.
    ''' </summary>
    Private Sub B_Show_Report(sender As Object, e As ItemClickEventArgs)
        Me.Invoke(Sub()
                      GridView1.ShowPrintPreview()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Bound to the Quick Print item inside the Report drop-down, and does the same as
    ''' B_Export_Click_All.
    ''' </summary>
    Private Sub B_ShowReport_ClickAll(sender As Object, e As ItemClickEventArgs)
        Me.Invoke(Sub()
                      GridView1.Print()
                  End Sub)
    End Sub


    Private Sub B_Refresh_Click(sender As Object, e As ItemClickEventArgs)
        Me.Invoke(Sub()
                      refresh()

                  End Sub)

    End Sub

    Private Sub B_ExportToExcel_Click(sender As Object, e As ItemClickEventArgs)
        Me.Invoke(Sub()
                      ExporttoItem()

                  End Sub)
    End Sub


    ''' <summary>
    ''' Each Clear handler first resets one grid state and then calls refresh, so the data is also
    ''' fetched again from the database.
    ''' </summary>
    Private Sub B_ClearSort_Click(sender As Object, e As ItemClickEventArgs)
        Me.Invoke(Sub()
                      GridView1.ClearSorting()
                      refresh()
                  End Sub)
    End Sub
    Private Sub B_ClearGroup_Click(sender As Object, e As ItemClickEventArgs)
        Me.Invoke(Sub()
                      Me.GridView1.ClearGrouping()
                      refresh()
                  End Sub)
    End Sub

    Private Sub B_ClearFilter_Click(sender As Object, e As ItemClickEventArgs)
        Me.Invoke(Sub()
                      ' An empty filter string removes every active column and custom filter.
                      Me.GridView1.ActiveFilterString = ""
                      refresh()
                  End Sub)
    End Sub


    ''' <summary>
    ''' Links the three "View" check items to GridView1 options. Each handler reads its own item's
    ''' EditValue and sets the grid option to the opposite of that value, through the owning form's
    ''' Invoke.
    ''' </summary>
    Friend Class ViewOptionsState
        Public FixedGroupItem As BarEditItem
        Public FooterItem As BarEditItem
        Public SmoothScrollItem As BarEditItem

        Public Owner As CustomerProductMatrixMonthWIse
        Public Sub FixedGroup_Changed(sender As Object, e As EventArgs)
            Owner.Invoke(Sub()
                             ' FixedGroupItem.EditValue is an Object, so this comparison relies on
                             ' VB's late-bound conversion of the stored value to Boolean.
                             If FixedGroupItem.EditValue = False Then
                                 Owner.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                             Else
                                 Owner.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                             End If
                         End Sub)
        End Sub
        Public Sub Footer_Changed(sender As Object, e As EventArgs)

            Owner.Invoke(Sub()
                             ' A False value in the Show Footer item sets ShowFooter to True, and
                             ' any other value hides the footer.
                             If FooterItem.EditValue = False Then
                                 Owner.GridView1.OptionsView.ShowFooter = True
                             Else
                                 Owner.GridView1.OptionsView.ShowFooter = False
                             End If
                         End Sub)
        End Sub

        Public Sub SmoothScroll_Changed(sender As Object, e As EventArgs)
            Owner.Invoke(Sub()
                             ' A False value in the Smooth Scrolling item sets AllowPixelScrolling
                             ' to True, and any other value sets it to False.
                             If SmoothScrollItem.EditValue = False Then
                                 Owner.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                             Else
                                 Owner.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                             End If
                         End Sub)
        End Sub

    End Class
End Class
