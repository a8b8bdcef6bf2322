' Shows an inventory grid inside a form and gives it its own contextual ribbon category on the
' main Startup ribbon. On Load, a background task hands work back to the UI thread. There it
' builds that category and page, then fills the grid's SQL data source filtered by the company
' code, and stops the loading animation whether or not that worked. The ribbon buttons act on
' GridView1 directly: print preview, print, Excel export, clearing sort, group or filter, and view
' toggles. Several of them call refresh afterward to re-run the query. Double-clicking a row opens
' a detail report for that row's Item value, and failures are appended to a log file under the
' application's Setting folder.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.IO
Public Class inventory_Report
    ''' <summary>
    ''' Both string arrays are read as caption at index 0 and control name at index 1, so each needs
    ''' at least two elements or the Catch logs an IndexOutOfRangeException. The whole ribbon part
    ''' is rebuilt on each call, and the page is selected only once its category is in place.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        Try
            HideAllHeader()

            Dim ReportOnFlyCategory As RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
            ReportOnFlyCategory.AutoStretchPageHeaders = True
            ReportOnFlyCategory.Name = CategoryCaptionAndName(1)
            Dim ReportOnFly As RibbonPage = New RibbonPage(PageCaptionAndName(0))
            ReportOnFly.Name = PageCaptionAndName(1)
            ' A category left by an earlier call with the same name is removed before the new one
            ' is added, so opening the report again leaves one category of that name rather than
            ' two. Exit For stops the loop right after the removal, so it never goes on over a
            ' collection it has just changed.
            For Each category As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
                If category.Name = ReportOnFlyCategory.Name Then
                    Startup.RibbonControl1.PageCategories.Remove(category)
                    Startup.RibbonControl1.Pages.Remove(ReportOnFly)
                    Exit For

                End If
            Next

            ReportOnFlyCategory.Pages.Add(ReportOnFly)
            Dim DesignReport As BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
            DesignReport.Caption = "Report"
            ' Item ids come from the ribbon's shared bar manager, so they don't clash with items
            ' that other pages put on the same ribbon.
            DesignReport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            DesignReport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
            ' With DropDown style and ActAsDropDown off, the button splits in two: its main part
            ' raises ItemClick (print preview) and its arrow opens DropDownControl, the menu
            ' holding Quick Print.
            DesignReport.ButtonStyle = BarButtonStyle.DropDown
            DesignReport.ActAsDropDown = False
            AddHandler DesignReport.ItemClick, Sub() GridView1.ShowPrintPreview()
            Dim DesignReportsubMenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
            Dim QuickPrint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
            QuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            QuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
            AddHandler QuickPrint.ItemClick, Sub() GridView1.Print()
            Dim ExporedTo As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
            ExporedTo.Glyph = New Bitmap("Images\SaveHollow.png")

            Dim PDFExport As New BarButtonItem() With {
                      .Caption = "PDF",
                      .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
                      .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}
            ExporedTo.AddItems(New BarButtonItem() {PDFExport})
            DesignReportsubMenu.ItemLinks.AddRange(New BarItem() {QuickPrint})
            DesignReport.DropDownControl = DesignReportsubMenu
            Dim ActionGroup As RibbonPageGroup = New RibbonPageGroup("Action")
            ActionGroup.ShowCaptionButton = False
            ActionGroup.AllowTextClipping = False
            ActionGroup.ItemLinks.AddRange(New BarItem() {DesignReport})

            Dim RefreshDataFromDatabase1 As New BarButtonItem() With {
                .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
                .Caption = "Refresh",
            .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}
            Dim RefreshGroup As RibbonPageGroup = New RibbonPageGroup("Refresh")
            RefreshGroup.ShowCaptionButton = False
            RefreshGroup.AllowTextClipping = False
            RefreshGroup.ItemLinks.AddRange(New BarItem() {RefreshDataFromDatabase1})
            ' Refresh re-runs the data source query with the current connection settings and
            ' company code rather than only repainting the grid.
            AddHandler RefreshDataFromDatabase1.ItemClick, Sub() refresh()

            Dim ExpotoExcel As RibbonPageGroup = New RibbonPageGroup("Export To Excel")
            ExpotoExcel.ShowCaptionButton = False
            ExpotoExcel.AllowTextClipping = False
            Dim ExportToExcel As New BarButtonItem() With {
            .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
            .Caption = "Export To Excel",
           .LargeGlyph = New Bitmap("Images\ExportExcel.png")}
            AddHandler ExportToExcel.ItemClick, Sub() ExporttoItem()

            ExpotoExcel.ItemLinks.AddRange(New BarItem() {ExportToExcel})
            ' Each of the three Clear buttons resets one grid setting and then refetches the data,
            ' so the grid shows a fresh result set with that setting gone.
            Dim btnClearSorting As New BarButtonItem(Manager:=Startup.RibbonControl1.Manager, Caption:="Clear Sort") With {
                .Glyph = ImageCollection1.Images("SortRemoveAllSorts.png"),
                .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
            AddHandler btnClearSorting.ItemClick, Sub()
                                                      GridView1.ClearSorting()
                                                      refresh()
                                                  End Sub
            Dim btnClearGrouping As New BarButtonItem(Manager:=Startup.RibbonControl1.Manager, Caption:="Clear Group") With {
                .Glyph = ImageCollection1.Images("GroupItems.png"),
                .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
            AddHandler btnClearGrouping.ItemClick, Sub()
                                                       GridView1.ClearGrouping()
                                                       refresh()
                                                   End Sub
            Dim btnClearFilter As New BarButtonItem(Manager:=Startup.RibbonControl1.Manager, Caption:="Clear Filter") With {
                .Glyph = ImageCollection1.Images("FilterClear.png"),
                .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
            AddHandler btnClearFilter.ItemClick, Sub()
                                                     ' An empty ActiveFilterString removes the whole
                                                     ' filter expression at once, covering every column
                                                     ' filter.
                                                     GridView1.ActiveFilterString = ""
                                                     refresh()
                                                 End Sub
            Dim AdditionalGroup As RibbonPageGroup = New RibbonPageGroup("Additional")
            AdditionalGroup.ShowCaptionButton = False
            AdditionalGroup.AllowTextClipping = False
            AdditionalGroup.ItemLinks.AddRange(New BarItem() {btnClearGrouping, btnClearSorting, btnClearFilter})

            ' Each View check item starts with EditValue True and reacts only in its editor's
            ' EditValueChanged handler. That handler reads the bar item's EditValue and sets one
            ' GridView1 option from it.
            Dim FixedGroupTop As New BarEditItem() With {.EditValue = True,
                                                .EditWidth = 110,
                                                 .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
                                                .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
                                             }
            ' A transparent back colour lets the check box sit on the ribbon background instead of
            ' a filled box.
            FixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
            AddHandler FixedGroupTop.Edit.EditValueChanged, Sub()
                                                                If FixedGroupTop.EditValue = False Then
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                End If
                                                            End Sub
            ' Starts checked, which matches the designer setting ShowFooter = True. The handler
            ' only runs on a change, so the grid keeps its designer settings until the first
            ' toggle.
            Dim edVertFixedGroup_BarEditItem As New BarEditItem() With {.EditValue = True,
                                                .EditWidth = 110,
                                                 .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
                                                .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
                                            }
            edVertFixedGroup_BarEditItem.Edit.Appearance.BackColor = Color.Transparent
            AddHandler edVertFixedGroup_BarEditItem.Edit.EditValueChanged, Sub()
                                                                               If edVertFixedGroup_BarEditItem.EditValue = False Then
                                                                                   GridView1.OptionsView.ShowFooter = True
                                                                               Else
                                                                                   GridView1.OptionsView.ShowFooter = False
                                                                               End If
                                                                           End Sub
            Dim smoothScrolling_BarEditItem As New BarEditItem() With {.EditValue = True,
                                                .EditWidth = 110,
                                                 .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
                                                .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
                                            }
            smoothScrolling_BarEditItem.Edit.Appearance.BackColor = Color.Transparent
            AddHandler smoothScrolling_BarEditItem.Edit.EditValueChanged, Sub()
                                                                              If smoothScrolling_BarEditItem.EditValue = False Then
                                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                              Else
                                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                              End If
                                                                          End Sub
            Dim ViewGroup As RibbonPageGroup = New RibbonPageGroup("View")
            ViewGroup.ShowCaptionButton = False
            ViewGroup.AllowTextClipping = False
            ViewGroup.ItemLinks.AddRange(New BarItem() {edVertFixedGroup_BarEditItem, FixedGroupTop, smoothScrolling_BarEditItem})

            ' The groups appear left to right in the order of this array. The category is added to
            ' the ribbon only after its page is fully built, and selecting the page brings the new
            ' tab forward.
            ReportOnFly.Groups.AddRange(New RibbonPageGroup() {ActionGroup, RefreshGroup, ExpotoExcel, ViewGroup, AdditionalGroup})
            Startup.RibbonControl1.PageCategories.Add(ReportOnFlyCategory)
            Startup.RibbonControl1.SelectedPage = ReportOnFly
        Catch ex As Exception
            ' Errors while building the ribbon go only to the shared log file, with a section
            ' label, the exception text and the part of the stack trace from its last letter c
            ' onward; nothing is shown to the user.
            Dim absPath = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(absPath, Environment.NewLine + "INVENTORY REPORT LOAD" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub ExporttoItem()
        Try
            ' Export is offered only when the grid has at least one row; with no rows a click does
            ' nothing and no dialog opens.
            If GridView1.RowCount > 0 Then
                Dim fileDefaultName As String = "ExportToInventoryRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToInventoryRpt"
                ' The default name appends the current time as day, month and year, then the
                ' 12-hour hour and minute, joined by underscores except between year and hour.
                ' Exports made in different minutes get different names, but hh has no AM/PM
                ' marker, so the same clock minute in the morning and evening repeats a name.
                SaveFileDialog1.FileName = "ExportToInventoryRpt" + System.DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes out the view rather than the raw data source, so the
                        ' file follows the grid's current sorting, grouping and filter.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo,
                    MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Process.Start with a file path opens the file in whatever program
                        ' Windows associates with the .xls extension.
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Unlike the other handlers here, export errors are both shown to the user and logged,
            ' and the log gets only the message rather than the full exception text.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim absPath = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(absPath, Environment.NewLine + " INVENTORY REPORT  Export To " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Sets the connection string on every call, prefixing the stored setting with the XpoProvider
    ''' key that tells the data source to use SQL Server. It then binds the company code and lets
    ''' Fill run the query. There is no Try here, so callers must catch failures; Load and
    ''' SimpleButton1_Click log them.
    ''' </summary>
    Public Sub refresh()

        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' The query must keep the company code as its first parameter, since it is bound by
        ' position; reordering the parameters would put the code into the wrong one.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()

    End Sub
    Private Sub Sales_ItemWise_Report_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' The task only calls Invoke, so page creation, the database fill and StopAnimation
            ' all run on the UI thread after Load returns. The Try here covers starting the task;
            ' anything that fails inside it is logged by the Catch inside it.
            Dim Fillinventorydetail As Task = Task.Run(Sub()
                                                           Me.Invoke(Sub()
                                                                         Try
                                                                             ' CreateOwnPage catches and logs its own errors, so
                                                                             ' only a failure in refresh reaches this Catch. Page
                                                                             ' creation runs first, so the ribbon appears even
                                                                             ' when the query fails, and the Finally stops the
                                                                             ' animation either way.
                                                                             Me.CreateOwnPage(New String() {"InventoryReport", "ctrInventoryReport"}, Color.FromArgb(146, 200, 152), New String() {"Inventory Report", "pagesforInventoryReport"})
                                                                             refresh()
                                                                         Catch ex As Exception
                                                                             File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "INVENTORY REPORT LOAD" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                                         Finally
                                                                             StopAnimation()
                                                                         End Try
                                                                     End Sub)
                                                       End Sub)
        Catch ex As Exception
            Dim absPath = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(absPath, Environment.NewLine + "INVENTORY REPORT LOAD" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Re-runs the query and logs any failure under a SEARCH label instead of letting it reach the
    ''' user.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            refresh()

        Catch ex As Exception
            Dim absPath = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(absPath, Environment.NewLine + "INVENTORY REPORT SEARCH" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridView1.DoubleClick
        Try
            Dim foccussedrowhandle As Integer = 0
            ' The focused row's Item cell is converted to an integer. An empty cell (Nothing)
            ' converts to 0 and is skipped below, while a value that can't convert throws and is
            ' logged.
            foccussedrowhandle = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Item"))
            If foccussedrowhandle <> 0 Then
                ' The detail report receives the item value through its constructor.
                Child(New inventoryDetail_Report(foccussedrowhandle), False)
            End If
        Catch ex As Exception
            Dim absPath = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(absPath, Environment.NewLine + "INVENTORY REPORT DOUBLECLICK" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
