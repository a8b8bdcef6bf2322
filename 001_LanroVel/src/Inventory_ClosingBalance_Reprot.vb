' Shows an inventory closing balance grid filled from a SQL data source, filtered by the current
' company code and a date picked on the form. When the form loads, it sets the date to today,
' builds its own ribbon category and page on the shared Startup ribbon, and then loads the data.
' Ribbon buttons work on GridView1: print preview, quick print, Excel export, refresh, and
' clearing sort, group or filter, where each clear is followed by a refresh. Check boxes toggle
' view options. The search button reloads the data and adds rules that colour the closing stock
' column. Errors are appended to log.txt in the Setting folder under the application's startup
' path.
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository

Public Class Inventory_ClosingBalance_Reprot

    ''' <summary>
    ''' Builds a ribbon category holding one page and puts it on Startup.RibbonControl1. Each string
    ''' array needs at least two elements: index 0 is the visible caption and index 1 is the Name
    ''' used for lookup. Any existing category with the same Name is removed first, so opening the
    ''' form again replaces its category instead of adding a second one.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        Call GlobalModule.HideAllHeader()
        Dim OwnPageCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        OwnPageCategory.AutoStretchPageHeaders = True
        OwnPageCategory.Name = CategoryCaptionAndName(1)


        Dim OwnPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        OwnPage.Name = PageCaptionAndName(1)

        ' Only the first category whose Name matches is removed. Exit For also stops the loop once
        ' the ribbon's categories have changed.
        For Each Item As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If Item.Name = OwnPageCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(Item)
                Exit For
            End If
        Next


        OwnPageCategory.Pages.Add(OwnPage)

        Dim BarButtonItem1 As New DevExpress.XtraBars.BarButtonItem()
        BarButtonItem1.Caption = "Report"
        ' Every item takes its Id from the ribbon manager's GetNewItemId, so its Id cannot clash
        ' with items already registered on the shared ribbon.
        BarButtonItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' The image paths are relative to the process working directory. If a file cannot be
        ' loaded, the Bitmap constructor throws; in the Load path that exception is logged and
        ' refresh is never reached.
        BarButtonItem1.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' With DropDown style and ActAsDropDown False, the button is split: clicking the main part
        ' runs the print preview handler, and the arrow opens the popup menu assigned at
        ' DropDownControl below.
        BarButtonItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        BarButtonItem1.ActAsDropDown = False
        AddHandler BarButtonItem1.ItemClick, Sub() GridView1.ShowPrintPreview()


        'Create a quick print PopupMenu
        Dim pm = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim QuickPrintButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrintButtonItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickPrintButtonItem.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrintButtonItem.ItemClick, Sub() GridView1.Print()


        'Create a export PopupMenu
        Dim exportSubItem = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        exportSubItem.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim btnPDF = New DevExpress.XtraBars.BarButtonItem()
        btnPDF.Caption = "PDF"
        btnPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True


        exportSubItem.AddItems(New DevExpress.XtraBars.BarButtonItem() {btnPDF})
        pm.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {QuickPrintButtonItem})
        BarButtonItem1.DropDownControl = pm

        Dim grpReview As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        grpReview.ShowCaptionButton = False
        grpReview.AllowTextClipping = False

        grpReview.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem1})

        Dim BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
        BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        BarButtonItem5.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem5.Caption = "Refresh"
        BarButtonItem5.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")


        Dim grpRefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        grpRefresh.ShowCaptionButton = False
        grpRefresh.AllowTextClipping = False
        grpRefresh.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem5})
        ' Refresh reruns the query with the current company code and DateEdit1 value. The grid's
        ' sort, group and filter settings are left as they are.
        AddHandler BarButtonItem5.ItemClick, Sub() refresh()

        Dim grpExport As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        grpExport.ShowCaptionButton = False
        grpExport.AllowTextClipping = False

        Dim BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
        BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        With BarButtonItem2
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With

        AddHandler BarButtonItem2.ItemClick, Sub() ExporttoItem()
        grpExport.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem2})

        Dim BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
        BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        BarButtonItem10.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        BarButtonItem10.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Clear Sort, Clear Group and Clear Filter each reset one grid setting and then reload the
        ' data through refresh.
        AddHandler BarButtonItem10.ItemClick, Sub()
                                                  GridView1.ClearSorting()
                                                  refresh()
                                              End Sub


        Dim BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
        BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        BarButtonItem11.Glyph = ImageCollection1.Images("GroupItems.png")
        BarButtonItem11.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BarButtonItem11.ItemClick, Sub()
                                                  GridView1.ClearGrouping()
                                                  refresh()
                                              End Sub


        Dim BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
        BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        BarButtonItem12.Glyph = ImageCollection1.Images("FilterClear.png")
        BarButtonItem12.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BarButtonItem12.ItemClick, Sub()
                                                  ' An empty ActiveFilterString removes every column
                                                  ' filter and any custom filter criteria at once.
                                                  GridView1.ActiveFilterString = ""
                                                  refresh()
                                              End Sub


        Dim grpAdditional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        grpAdditional.ShowCaptionButton = False
        grpAdditional.AllowTextClipping = False
        grpAdditional.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem11, BarButtonItem10, BarButtonItem12})

        ' The Fixed Group Top check box starts checked (EditValue True). GridView1's
        ' AllowFixedGroups is not changed until the first EditValueChanged event, so the grid
        ' starts with whatever value the designer gave it.
        Dim FixedGroupBarEdit As New DevExpress.XtraBars.BarEditItem
        With FixedGroupBarEdit
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        End With

        Dim FixedGroupsItem As DevExpress.XtraBars.BarEditItem = FixedGroupBarEdit
        FixedGroupsItem.Edit.Appearance.BackColor = Color.Transparent
        ' The handler reads the bar item's EditValue and maps it in reverse: False turns fixed
        ' groups on and True turns them off. The Show Footer and Smooth Scrolling handlers below
        ' follow the same pattern.
        AddHandler FixedGroupsItem.Edit.EditValueChanged, Sub()
                                                              If FixedGroupsItem.EditValue = False Then
                                                                  Me.GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                              Else
                                                                  Me.GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                              End If
                                                          End Sub

        ' Show Footer starts unchecked (EditValue False). The footer's first state comes from the
        ' designer settings until the box is first toggled.
        Dim ShowFooterBarEdit As New DevExpress.XtraBars.BarEditItem
        With ShowFooterBarEdit
            .EditValue = False
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        End With

        Dim ShowFooterItem As DevExpress.XtraBars.BarEditItem = ShowFooterBarEdit
        ShowFooterItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFooterItem.Edit.EditValueChanged, Sub()
                                                             If ShowFooterItem.EditValue = False Then
                                                                 Me.GridView1.OptionsView.ShowFooter = True
                                                             Else
                                                                 Me.GridView1.OptionsView.ShowFooter = False
                                                             End If
                                                         End Sub

        Dim SmoothScrollBarEdit As New DevExpress.XtraBars.BarEditItem
        With SmoothScrollBarEdit
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        End With

        Dim SmoothScrollItem As DevExpress.XtraBars.BarEditItem = SmoothScrollBarEdit
        SmoothScrollItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler SmoothScrollItem.Edit.EditValueChanged, Sub()
                                                               If SmoothScrollItem.EditValue = False Then
                                                                   Me.GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                               Else
                                                                   Me.GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                               End If
                                                           End Sub

        ' The View group shows Show Footer, Fixed Group Top and Smooth Scrolling, in that order.
        Dim grpView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        grpView.ShowCaptionButton = False
        grpView.AllowTextClipping = False
        grpView.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ShowFooterItem, FixedGroupsItem, SmoothScrollItem})

        ' Groups appear on the page in the order they are added here: Action, Refresh, Export To
        ' Excel, View, Additional.
        OwnPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {grpReview, grpRefresh, grpExport, grpView, grpAdditional})

        ' The category is added only after the page and all its groups are complete. Selecting
        ' OwnPage then brings the new tab to the front straight away.
        Startup.RibbonControl1.PageCategories.Add(OwnPageCategory)
        Startup.RibbonControl1.SelectedPage = OwnPage

    End Sub

    ''' <summary>
    ''' Saves the grid's current view, including its filters, sorting and grouping, to an .xls file
    ''' the user chooses. Nothing happens, and no message is shown, when GridView1 has no rows.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                Dim filename As String = "EXPORTTOINVENTORYCLOSINGBALANCERPT"

                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTOINVENTORYCLOSINGBALANCERPT"
                ' The suggested name adds a timestamp in the form day_month_year followed directly
                ' by a 12-hour hour_minute, with no separator after the year and no AM/PM mark.
                ' Runs at the same clock time in the morning and the afternoon of one day
                ' therefore suggest the same name.
                SaveFileDialog1.FileName = "EXPORTTOINVENTORYCLOSINGBALANCERPT" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' After the export, the user may open the file, and Process.Start launches it
                    ' with the application registered for .xls files.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure, whether from the dialog, the export or the file launch, is shown to the
            ' user and then appended to the log. The logged text is the message plus the stack
            ' trace from its last lowercase "c" onward.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim errorLog As String = System.Windows.Forms.Application.StartupPath + "\\" + "Setting" + "\\" + "log.txt"
            IO.File.AppendAllText(errorLog, System.Environment.NewLine + "Export To " + System.Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the report data. The connection string is the app-settings connection string with
    ''' the XpoProvider=MSSqlServer prefix added. Parameters are set by position, so parameter 0 of
    ''' the first query must be the company code and parameter 1 the closing date. Fill then runs
    ''' the data source's queries with these values.
    ''' </summary>
    Public Sub refresh()

        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = Me.DateEdit1.DateTime
        SqlDataSource1.Fill()
    End Sub

    ''' <summary>
    ''' Task.Run starts work on a thread pool thread, but Me.Invoke sends it straight back to the UI
    ''' thread, so all the setup runs on the UI thread. The Load handler itself returns without
    ''' waiting for it. The task is not awaited, so errors inside it are handled only by the inner
    ''' Catch. The outer Catch sees only errors raised while starting the task.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim LoadItem = Task.Run(Sub()
                                        Me.Invoke(Sub()
                                                      Try
                                                          ' The date must be set before refresh, because
                                                          ' refresh reads DateEdit1.DateTime as the query's
                                                          ' date parameter.
                                                          DateEdit1.DateTime = Now.Date

                                                          ' The category Name "ctrClosingBalReport" is the key
                                                          ' CreateOwnPage uses to replace a category left by
                                                          ' an earlier instance of this form.
                                                          Call CreateOwnPage(New String() {"ClosingBalReport", "ctrClosingBalReport"}, Color.FromArgb(146, 200, 152), New String() {"Closing Balance Report", "pagesforClosingBalReport"})
                                                          Call refresh()
                                                      Catch LoadEx As Exception
                                                          Dim LoadErrorLog As String = System.Windows.Forms.Application.StartupPath + "\\" + "Setting" + "\\" + "log.txt"
                                                          IO.File.AppendAllText(LoadErrorLog, System.Environment.NewLine + "INVENTORY CLOSING BALANCE REPORT LOAD" + System.Environment.NewLine + LoadEx.ToString)
                                                      Finally
                                                          ' StopAnimation is in Finally, so it runs whether
                                                          ' the ribbon setup and first load succeed or fail.
                                                          Call StopAnimation()
                                                      End Try
                                                  End Sub)
                                    End Sub)
        Catch Ex As Exception
            Dim errorLog As String = System.Windows.Forms.Application.StartupPath + "\\" + "Setting" + "\\" + "log.txt"
            IO.File.AppendAllText(errorLog, System.Environment.NewLine + "INVENTORY CLOSING BALANCE REPORT LOAD" + System.Environment.NewLine + Ex.ToString + Ex.StackTrace.Substring(Ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button reloads the data for the date now in DateEdit1 and then adds two
    ''' conditional formats to the ClosingStock column.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()

            Dim gridFormatRuleObject6 As GridFormatRule = New GridFormatRule()
            Dim formatConditionRuleExpressionObject6 As FormatConditionRuleExpression = New FormatConditionRuleExpression()
            gridFormatRuleObject6.Column = colClosingStock
            formatConditionRuleExpressionObject6.PredefinedName = "Red Bold Text"
            ' The rule is checked for each row. For example, a ClosingStock of -5 shows in red
            ' bold and 12 shows in green bold. A value of exactly 0 matches neither rule and keeps
            ' the default look.
            formatConditionRuleExpressionObject6.Expression = "[ClosingStock] < 0"

            gridFormatRuleObject6.Rule = formatConditionRuleExpressionObject6
            GridView1.FormatRules.Add(gridFormatRuleObject6)

            Dim gridFormatRuleObject5 As GridFormatRule = New GridFormatRule()
            Dim formatConditionRuleExpressionObject5 As FormatConditionRuleExpression = New FormatConditionRuleExpression()
            gridFormatRuleObject5.Column = colClosingStock
            formatConditionRuleExpressionObject5.PredefinedName = "Green Bold Text"
            formatConditionRuleExpressionObject5.Expression = "[ClosingStock] > 0"

            gridFormatRuleObject5.Rule = formatConditionRuleExpressionObject5
            GridView1.FormatRules.Add(gridFormatRuleObject5)

        Catch Ex As Exception
            ' Errors from the reload or from adding the rules are written only to the log, so the
            ' user sees no message.
            Dim errorLog As String = System.Windows.Forms.Application.StartupPath + "\\" + "Setting" + "\\" + "log.txt"
            IO.File.AppendAllText(errorLog, System.Environment.NewLine + "INVENTORY CLOSING BALANCE REPORT SEARCH" + System.Environment.NewLine + Ex.ToString + Ex.StackTrace.Substring(Ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
