' Shows a day-end process report for the current company: SqlDataSource1 is queried with a company
' code, a start and end date and a counter name, and GridView1 is the view that the ribbon actions
' print, export and reshape. On load, the dates are set to today, a ribbon category and page are
' built for the form, and then both data sources are filled in that order. The search button
' reruns the query and adds colour rules for the difference amount; the clear button resets the
' filters and reruns it. Failures in loading, searching, clearing and exporting are appended to
' Setting\log.txt under the application's startup folder.
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Public Class DayEndProcessReport

    ''' <summary>
    ''' Builds and selects this form's own ribbon page. Each argument array holds the caption at
    ''' index 0 and the control name at index 1, so it must have at least two elements. All items
    ''' take fresh IDs from the ribbon's shared BarManager, and the Clear buttons and Refresh button
    ''' all end in refresh(), so the grid is re-queried after each of them.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        ' Other forms' ribbon headers are hidden first, so only this form's category stays visible
        ' once it is added at the end.
        GlobalModule.HideAllHeader()
        Dim newCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        newCategory.AutoStretchPageHeaders = True
        newCategory.Name = CategoryCaptionAndName(1)
        Dim newPage As DevExpress.XtraBars.Ribbon.RibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        newPage.Name = PageCaptionAndName(1)
        ' A category with the same name may be left over from an earlier load of this form; it is
        ' removed so the ribbon holds only one. Exit For stops at the first match, so the loop
        ' does not continue over a collection that was just changed.
        For Each pageCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If pageCategory.Name = newCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(pageCategory)
                Startup.RibbonControl1.Pages.Remove(newPage)
                Exit For
            End If
        Next

        newCategory.Pages.Add(newPage)

        '' CREATE REPORT
        Dim barBtnCreateReportNormal As New DevExpress.XtraBars.BarButtonItem
        barBtnCreateReportNormal.Caption = "Report"
        barBtnCreateReportNormal.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ' Glyph files are loaded from a relative Images folder, which resolves against the
        ' process's current directory. A missing file raises an exception, which ends the page
        ' build partway.
        barBtnCreateReportNormal.LargeGlyph = New System.Drawing.Bitmap("Images\CreateReportInDesignView.png")
        ' With DropDown style and ActAsDropDown off, clicking the button's main area raises
        ' ItemClick (the print preview below), while its arrow opens the popup menu attached
        ' further down.
        barBtnCreateReportNormal.ButtonStyle = BarButtonStyle.DropDown
        barBtnCreateReportNormal.ActAsDropDown = False
        Dim barBtnCreateReportDesign As BarButtonItem = barBtnCreateReportNormal
        AddHandler barBtnCreateReportDesign.ItemClick, Sub() GridView1.ShowPrintPreview()

        ''DROPDOWN REPORT AND PRINT
        Dim pops As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        Dim btnQPrint As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btnQPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btnQPrint.Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")
        Dim btnQuickPrint As BarButtonItem = btnQPrint
        AddHandler btnQuickPrint.ItemClick, Sub() GridView1.Print()

        Dim ExportToItem As DevExpress.XtraBars.BarSubItem = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportToItem.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")
        Dim btnExportToPDF As New DevExpress.XtraBars.BarButtonItem()
        btnExportToPDF.Caption = "PDF"
        btnExportToPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId
        btnExportToPDF.AllowStubGlyph = DefaultBoolean.True
        ExportToItem.AddItems(New BarButtonItem() {btnExportToPDF})

        ' The popup holds Quick Print and the Export To submenu; assigning it as DropDownControl
        ' is what links it to the Report button's arrow.
        pops.ItemLinks.AddRange(New BarItem() {btnQuickPrint, ExportToItem})
        barBtnCreateReportNormal.DropDownControl = pops

        ''CREATE REPORT
        Dim rgbiReportPrint As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        rgbiReportPrint.ShowCaptionButton = False
        rgbiReportPrint.AllowTextClipping = False
        rgbiReportPrint.ItemLinks.AddRange(New BarItem() {barBtnCreateReportNormal})

        Dim barbtnRefresh As New DevExpress.XtraBars.BarButtonItem
        barbtnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId
        barbtnRefresh.Caption = "Refresh"
        barbtnRefresh.LargeGlyph = New System.Drawing.Bitmap("Images\RefreshMeetingDetails.png")
        Dim rgbiRefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        rgbiRefresh.ShowCaptionButton = False
        rgbiRefresh.AllowTextClipping = False
        rgbiRefresh.ItemLinks.AddRange(New BarItem() {barbtnRefresh})
        ' The lambda discards the event arguments and just reruns the report query with the
        ' current filter values.
        AddHandler barbtnRefresh.ItemClick, Sub() refresh()

        Dim rgbiExportToExcel As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        rgbiExportToExcel.ShowCaptionButton = False
        rgbiExportToExcel.AllowTextClipping = False
        Dim barBtnExcel As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem With
        {.Id = Startup.RibbonControl1.Manager.GetNewItemId,
         .Caption = "Export To Excel",
         .LargeGlyph = New System.Drawing.Bitmap("Images\ExportExcel.png")}
        AddHandler barBtnExcel.ItemClick, Sub() Me.ExporttoItem()
        rgbiExportToExcel.ItemLinks.AddRange(New BarButtonItem() {barBtnExcel})

        ''ADDITIONAL
        Dim barBtnClearSort As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ' These glyphs come from the form's ImageCollection1 by key, not from files on disk like
        ' the other buttons.
        barBtnClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        barBtnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim barbtnClearSorting As BarButtonItem = barBtnClearSort
        AddHandler barbtnClearSorting.ItemClick, Sub()
                                                     GridView1.ClearSorting()
                                                     refresh()
                                                 End Sub

        Dim barBtnClearGroup As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        barBtnClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        barBtnClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim barbtnClearGrouping As BarButtonItem = barBtnClearGroup
        AddHandler barbtnClearGrouping.ItemClick, Sub()
                                                      GridView1.ClearGrouping()
                                                      refresh()
                                                  End Sub

        Dim barBtnClearFilter As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        barBtnClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        barBtnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim barClearFilter As BarButtonItem = barBtnClearFilter
        AddHandler barClearFilter.ItemClick, Sub()
                                                 ' An empty filter string removes every column filter
                                                 ' at once, including ones built in the grid's filter
                                                 ' editor.
                                                 GridView1.ActiveFilterString = ""
                                                 refresh()
                                             End Sub

        ''ADDITIONAL
        Dim rgbiAdditional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        rgbiAdditional.ShowCaptionButton = False
        rgbiAdditional.AllowTextClipping = False
        ' Buttons appear in this order (Group, Sort, Filter), which differs from the order they
        ' are declared in.
        rgbiAdditional.ItemLinks.AddRange(New BarItem() {barBtnClearGroup, barBtnClearSort, barBtnClearFilter})

        ' EditValue True makes the check box start ticked.
        Dim FixedGroupTop As BarEditItem = New BarEditItem With
                {.EditValue = True,
                 .EditWidth = 110,
                  .Id = Startup.RibbonControl1.Manager.GetNewItemId}

        Dim RepositoryItemCheckEdit1 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        RepositoryItemCheckEdit1.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        RepositoryItemCheckEdit1.Caption = "Fixed Group Top"
        RepositoryItemCheckEdit1.AllowFocused = False
        FixedGroupTop.Edit = RepositoryItemCheckEdit1

        Dim FixedGroupTopItem As BarEditItem = FixedGroupTop
        FixedGroupTopItem.Edit.Appearance.BackColor = Color.Transparent
        ' The handler reads the bar item's stored EditValue, not the in-place editor's value. A
        ' reading of False turns fixed group rows on, and True turns them off.
        AddHandler FixedGroupTopItem.Edit.EditValueChanged, Sub()
                                                                If FixedGroupTopItem.EditValue = False Then
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                                End If
                                                            End Sub

        ' Starts checked, as the designer already turns ShowFooter on. The grid follows
        ' this box only once its value changes.
        Dim FooterVisible As BarEditItem = New BarEditItem With
                {.EditValue = True,
                 .EditWidth = 110,
                  .Id = Startup.RibbonControl1.Manager.GetNewItemId}

        Dim RepositoryItemCheckEdit4 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        RepositoryItemCheckEdit4.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        RepositoryItemCheckEdit4.Caption = "Show Footer"
        RepositoryItemCheckEdit4.AllowFocused = False
        FooterVisible.Edit = RepositoryItemCheckEdit4

        Dim FooterVisibleItem As BarEditItem = FooterVisible
        FooterVisibleItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler FooterVisibleItem.Edit.EditValueChanged, Sub()
                                                                ' Uses the same pattern as Fixed Group Top: when the
                                                                ' bar item reads False the footer is shown, and when
                                                                ' it reads True the footer is hidden.
                                                                If FooterVisibleItem.EditValue = False Then
                                                                    GridView1.OptionsView.ShowFooter = True
                                                                Else
                                                                    GridView1.OptionsView.ShowFooter = False
                                                                End If
                                                            End Sub

        Dim SmoothScrolling As BarEditItem = New BarEditItem With
                {.EditValue = True,
                 .EditWidth = 110,
                  .Id = Startup.RibbonControl1.Manager.GetNewItemId}

        Dim RepositoryItemCheckEdit2 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        RepositoryItemCheckEdit2.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        RepositoryItemCheckEdit2.Caption = "Smooth Scrolling"
        RepositoryItemCheckEdit2.AllowFocused = False
        SmoothScrolling.Edit = RepositoryItemCheckEdit2

        Dim SmoothScrollingItem As BarEditItem = SmoothScrolling
        SmoothScrollingItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler SmoothScrollingItem.Edit.EditValueChanged, Sub()
                                                                  ' Reading False turns pixel-by-pixel scrolling on,
                                                                  ' and reading True turns it off. This is the same
                                                                  ' mapping as the other two view toggles.
                                                                  If SmoothScrollingItem.EditValue = False Then
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                                  End If
                                                              End Sub

        ''VIEW
        Dim rgbiView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        rgbiView.ShowCaptionButton = False
        rgbiView.AllowTextClipping = False
        rgbiView.ItemLinks.AddRange(New BarItem() {FooterVisibleItem, FixedGroupTopItem, SmoothScrollingItem})

        ' Groups appear on the page in this array's order: Action, Refresh, Export To Excel, View,
        ' Additional.
        newPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {rgbiReportPrint, rgbiRefresh, rgbiExportToExcel, rgbiView, rgbiAdditional})
        ' The category is added only after the page is fully populated, and the page is then
        ' selected so that it opens in front.
        Startup.RibbonControl1.PageCategories.Add(newCategory)
        Startup.RibbonControl1.SelectedPage = newPage

    End Sub

    ''' <summary>
    ''' Exports GridView1 to an .xls file that the user picks. It does nothing when the view has no
    ''' rows, and it does nothing if the dialog is cancelled. The user is asked whether to open the
    ''' file only after an OK.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTODAYENDPROCESSRPT"
                ' The suggested name adds day_month_four-digit-year, followed by the 12-hour hour
                ' and minute, to a fixed prefix.
                SaveFileDialog1.FileName = "EXPORTTODAYENDPROCESSRPT" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes the rows as the view currently shows them, so active
                        ' sorting, grouping and filtering carry into the file.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Process.Start with a file path opens it in whatever program Windows
                        ' associates with .xls.
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            ' The log entry gets a fixed heading, then the message, then the part of the stack
            ' trace from its last letter "c" onward.
            File.AppendAllText(logFile, Environment.NewLine & "EXPORT TO DAY END PROCESS " & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Reruns the report query. The four parameters are set by position, so their order (company
    ''' code, start date, end date, counter text) must match the query's parameter order. The
    ''' connection string is rebuilt from settings on every call with an XpoProvider prefix, which
    ''' tells DevExpress data access to use SQL Server.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString =
          "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        ' DateTime of each DateEdit is passed whole; Load and Clear set both to today's date at
        ' midnight.
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' The counter's display text is sent, not its EditValue, so after Clear this parameter is
        ' an empty string.
        SqlDataSource1.Queries(0).Parameters(3).Value = CmbCounter.Text.ToString
        SqlDataSource1.Fill()
    End Sub

    ''' <summary>
    ''' Fills SqlDataSource2 using only the company code as a filter; unlike refresh(), it takes no
    ''' dates or counter.
    ''' </summary>
    Sub FillCounter()
        SqlDataSource2.Connection.ConnectionString =
                 "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub

    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Task.Run only hops back: Invoke runs the whole body on the UI thread, and it can
            ' start only after Load returns and the UI thread is free. The outer Try therefore
            ' only sees errors from starting the task, and errors inside the body go to the inner
            ' Try.
            Dim p As System.Threading.Tasks.Task = Task.Run(Sub()
                                                                Me.Invoke(Sub()
                                                                              Try
                                                                                  ' Both dates are set before refresh() runs, because
                                                                                  ' refresh reads them as query parameters.
                                                                                  DateEdit1.DateTime = Now.Date
                                                                                  DateEdit2.DateTime = Now.Date
                                                                                  CreateOwnPage(New String() {"DayEndProcessReport", "ctrDayEndProcessReport"}, Color.FromArgb(146, 200, 152), {"Day End Process Report", "pagesforDayEndProcessReport"})
                                                                                  refresh()
                                                                                  FillCounter()
                                                                                  ' StopAnimation is called on both the success path
                                                                                  ' and the failure path, so the loading animation
                                                                                  ' ends either way.
                                                                                  GlobalModule.StopAnimation()
                                                                              Catch loadEx As Exception
                                                                                  GlobalModule.StopAnimation()
                                                                                  Dim loadLogFile As String = Application.StartupPath & "\\Setting\\log.txt"
                                                                                  File.AppendAllText(loadLogFile, Environment.NewLine & " DAY END PROCESS REPORT LOAD" & Environment.NewLine & loadEx.ToString + loadEx.StackTrace.Substring(loadEx.StackTrace.LastIndexOf("c")))
                                                                              End Try
                                                                          End Sub)
                                                            End Sub)
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & " DAY END PROCESS REPORT LOAD" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Search handler: reruns the query, then colours Diff_Amount. Negative values get red bold
    ''' text, positive ones get green bold, and zero gets neither. For example, -5 shows red, 0
    ''' plain and 12 green.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
            Dim FormatCondition14 As GridFormatRule = New GridFormatRule()
            Dim FormatConditionExp14 As FormatConditionRuleExpression = New FormatConditionRuleExpression()
            ' Both rules are bound to the Diff_Amount column, so only that cell is styled, not the
            ' whole row.
            FormatCondition14.Column = colDiff_Amount
            FormatConditionExp14.PredefinedName = "Red Bold Text"
            ' The expression uses the field name in brackets; it is evaluated per row against the
            ' bound data.
            FormatConditionExp14.Expression = "[Diff_Amount] < 0"
            FormatCondition14.Rule = FormatConditionExp14
            Me.GridView1.FormatRules.Add(FormatCondition14)
            Dim FormatCondition11 As GridFormatRule = New GridFormatRule()
            Dim FormatConditionExp11 As FormatConditionRuleExpression = New FormatConditionRuleExpression()
            FormatCondition11.Column = colDiff_Amount
            FormatConditionExp11.PredefinedName = "Green Bold Text"
            FormatConditionExp11.Expression = "[Diff_Amount] > 0 "
            FormatCondition11.Rule = FormatConditionExp11
            Me.GridView1.FormatRules.Add(FormatCondition11)
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & " DAY END PROCESS REPORT SEARCH" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Resets the filters to their starting state and reloads the report: both dates become today,
    ''' and the counter is emptied.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            DateEdit1.DateTime = Now.Date
            DateEdit2.DateTime = Now.Date
            ' Clearing Text is what matters to refresh(), which sends the text; EditValue -1
            ' clears the editor's selected value as well.
            CmbCounter.Text = ""
            CmbCounter.EditValue = -1
            ' With the counter text empty, parameter 3 goes to the query as an empty string.
            refresh()

        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & " DAY END PROCESS REPORT CLEAR" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
