' Builds a stock consumption report screen. On load it sets both date editors to today, adds a
' colored contextual ribbon category with print, refresh, Excel export, view toggles and clear
' actions bound to GridView1, then fills the grid from SqlDataSource1. Every data load goes
' through refresh, which sets the connection string and passes the company code and the date range
' into the first query's three parameters before filling. The search button reloads and adds color
' rules for the closing stock column, while the clear buttons reset the grid and reload. Errors
' are shown in a message box and appended to log.txt in the Setting folder under the startup path.
Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.IO

Public Class Inventory_StockConsumptionReport
    ''' <summary>
    ''' Expects two-element arrays for both the category and the page, with the caption at index 0
    ''' and the name at index 1. The names are what identify an existing category on a later call.
    ''' It must run on the UI thread because it changes the shared ribbon in Startup and ends by
    ''' selecting the new page.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)

        HideAllHeader()

        ' The True argument makes the category visible; it is created before the duplicate check
        ' so its name can be compared.
        Dim pageCategory As New RibbonPageCategory(CategoryCaptionAndName(0) _
                                                    , CategoryColor _
                                                    , True)

        pageCategory.AutoStretchPageHeaders = True
        pageCategory.Name = CategoryCaptionAndName(1)
        Dim page As New RibbonPage(PageCaptionAndName(0))

        page.Name = PageCaptionAndName(1)

        ' If a category with the same name is already on the ribbon, for example when this report
        ' is opened a second time, it is removed first so the ribbon does not show two identical
        ' categories; Exit For stops after the first match.
        For Each dExist As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If dExist.Name = pageCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(dExist)
                Startup.RibbonControl1.Pages.Remove(page)
                Exit For

            End If
        Next

        'Creating Category

        pageCategory.Pages.Add(page)

        'Adding New Item

        Dim Print_Item As New BarButtonItem
        With Print_Item
            .Caption = "Report"
            ' Each item takes a fresh id from the ribbon's bar manager, so items added to the
            ' shared ribbon do not reuse an id.
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            ' Images load from an Images folder relative to the current working directory; a
            ' missing file throws here and aborts the whole page build, which the Load handler's
            ' inner catch then reports.
            .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
            ' With DropDown style and ActAsDropDown False, the main part of the button raises
            ' ItemClick to open the print preview, while the arrow opens the popup menu attached
            ' below as DropDownControl.
            .ButtonStyle = BarButtonStyle.DropDown
            .ActAsDropDown = False
        End With
        ' The lambdas close over GridView1, so each ribbon button acts on this form's grid even
        ' though the items live on the shared ribbon.
        AddHandler Print_Item.ItemClick, Sub() GridView1.ShowPrintPreview()
        Dim Get_Normal_Print As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim QuickPrint_Item As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        With QuickPrint_Item
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Glyph = New Bitmap("Images\PrintListRange (2).png")
        End With
        AddHandler QuickPrint_Item.ItemClick, Sub() GridView1.Print()

        Dim Get_ExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        Get_ExportTo.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim Get_Export_standardPrinting As New BarButtonItem

        Get_Export_standardPrinting.Caption = "PDF"
        Get_Export_standardPrinting.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Get_Export_standardPrinting.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        Get_ExportTo.AddItems(New BarButtonItem() {Get_Export_standardPrinting})
        Get_Normal_Print.ItemLinks.AddRange(New BarItem() {QuickPrint_Item}) ' Quick Print
        Print_Item.DropDownControl = Get_Normal_Print
        Dim Report_Group As New RibbonPageGroup("Action")
        With Report_Group
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With
        Report_Group.ItemLinks.AddRange(New BarItem() {Print_Item})

        Dim Refresh_Item As New BarButtonItem()
        With Refresh_Item
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Caption = "Refresh"
            .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        End With
        Dim Refresh_Group As New RibbonPageGroup("Refresh")
        With Refresh_Group
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With
        Refresh_Group.ItemLinks.AddRange(New BarItem() {Refresh_Item})
        ' Refresh re-runs the query with the current date editor values, so a changed date range
        ' takes effect here as well as through the search button.
        AddHandler Refresh_Item.ItemClick, Sub() refresh()

        Dim Export_Group As New RibbonPageGroup("Export To Excel")
        With Export_Group
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With
        Dim ExportToExcel_Item As New BarButtonItem
        With ExportToExcel_Item
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With

        AddHandler ExportToExcel_Item.ItemClick, Sub() ExporttoItem()
        Export_Group.ItemLinks.AddRange(New BarItem() {ExportToExcel_Item})

        'OTHER GROUP

        Dim Clear_Sort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        With Clear_Sort
            ' These glyphs come from the form's ImageCollection1 by key rather than from files on
            ' disk.
            .Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
        End With
        ' Clearing sorting, and likewise grouping and the filter below, only changes the grid
        ' view; the following refresh also reloads the data from the database.
        AddHandler Clear_Sort.ItemClick, Sub()
                                             GridView1.ClearSorting()
                                             refresh()
                                         End Sub

        Dim Clear_Group As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        With Clear_Group
            .Glyph = ImageCollection1.Images("GroupItems.png")
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
        End With
        AddHandler Clear_Group.ItemClick, Sub()
                                              GridView1.ClearGrouping()
                                              refresh()
                                          End Sub

        Dim Clear_Filter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        With Clear_Filter
            .Glyph = ImageCollection1.Images("FilterClear.png")
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
        End With
        AddHandler Clear_Filter.ItemClick, Sub()
                                               ' An empty filter string removes any filter the user
                                               ' built in the grid.
                                               GridView1.ActiveFilterString = ""
                                               refresh()
                                           End Sub
        Dim OtherGroup As New RibbonPageGroup("Additional")
        With OtherGroup
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With
        OtherGroup.ItemLinks.AddRange(New BarItem() {Clear_Group, Clear_Sort, Clear_Filter})
        Dim OtherEditItem As New BarEditItem
        With OtherEditItem

            ' Each check item starts with EditValue True; the footer and smooth scrolling items
            ' below repeat the same setup.
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {
                .GlyphAlignment = DevExpress.Utils.HorzAlignment.Near,
                .Caption = "Fixed Group Top",
                .AllowFocused = False
            }

        End With
        ' The item is copied into its own variable before OtherEditItem is reused for the next
        ' check box, so the handler lambda keeps referring to this item rather than to whichever
        ' item OtherEditItem points to last.
        Dim fixedGroupItem As BarEditItem = OtherEditItem
        ' A transparent background lets the check box blend with the ribbon group.
        fixedGroupItem.Edit.Appearance.BackColor = System.Drawing.Color.Transparent
        ' The handler maps the item's EditValue onto the grid option: when the value reads False
        ' it enables fixed group rows, otherwise it disables them; the footer and scrolling
        ' handlers below follow the same mapping.
        AddHandler fixedGroupItem.Edit.EditValueChanged, Sub()
                                                  If fixedGroupItem.EditValue = False Then
                                                      GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                  Else
                                                      GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                  End If
                                              End Sub

        OtherEditItem = New BarEditItem
        With OtherEditItem
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {
                .GlyphAlignment = DevExpress.Utils.HorzAlignment.Near,
                .Caption = "Show Footer",
                .AllowFocused = False
            }
        End With
        Dim footerItem As BarEditItem = OtherEditItem
        footerItem.Edit.Appearance.BackColor = System.Drawing.Color.Transparent
        AddHandler footerItem.Edit.EditValueChanged, Sub()
                                                  If footerItem.EditValue = False Then
                                                      GridView1.OptionsView.ShowFooter = True
                                                  Else
                                                      GridView1.OptionsView.ShowFooter = False
                                                  End If
                                              End Sub

        OtherEditItem = New BarEditItem
        With OtherEditItem
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near, .Caption = "Smooth Scrolling", .AllowFocused = False}
        End With
        Dim smoothScrollItem As BarEditItem = OtherEditItem
        smoothScrollItem.Edit.Appearance.BackColor = System.Drawing.Color.Transparent
        AddHandler smoothScrollItem.Edit.EditValueChanged, Sub()
                                                  If smoothScrollItem.EditValue = False Then
                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                  Else
                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                  End If
                                              End Sub

        Dim ViewGroup As New RibbonPageGroup("View")
        With ViewGroup
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With
        ViewGroup.ItemLinks.AddRange(New BarItem() {footerItem, fixedGroupItem, smoothScrollItem})
        ' Groups appear left to right in this order; the category is added to the ribbon only
        ' after the page is fully built, and the page is then selected so the user lands on it.
        page.Groups.AddRange(New RibbonPageGroup() {Report_Group, Refresh_Group, Export_Group, ViewGroup, OtherGroup})
        Startup.RibbonControl1.PageCategories.Add(pageCategory)
        Startup.RibbonControl1.SelectedPage = page

    End Sub
    ''' <summary>
    ''' Exports only when the grid has at least one row; with zero rows the method returns without
    ''' showing a dialog.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then

                Dim FNm As String

                FNm = "EXPORTTOSTOCKCONSUMPTIONRPT"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTOSTOCKCONSUMPTIONRPT"
                ' The default file name is the fixed prefix followed by the current day, month,
                ' year, 12-hour hour and minute, joined by underscores except between the year and
                ' the hour, so exports made in different minutes get different default names.
                SaveFileDialog1.FileName = "EXPORTTOSTOCKCONSUMPTIONRPT" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then

                        ' ExportToXls writes what the grid view currently shows, in the older
                        ' Excel format that matches the .xls filter.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())

                    End If

                    ' Any answer other than No opens the saved file with the program Windows
                    ' associates with its extension.
                    If Not MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString())
                    End If

                End If

            End If

        Catch ex As Exception

            ' Failures are shown to the user and appended to Setting\log.txt under the startup
            ' folder.
            MessageBox.Show(ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim logFile As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            ' Appends a header line naming the operation, then the message and the part of the
            ' stack trace from its last letter c onward.
            File.AppendAllText(logFile, Environment.NewLine & "EXPORT TO STOCK CONSUMPTION " & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid's data source. Parameter positions 0, 1 and 2 must match the order in which
    ''' the first query declares the company code, the start date and the end date. Fill runs the
    ''' query and the caller waits for the database before continuing.
    ''' </summary>
    Sub refresh()

        ' The XpoProvider prefix tells the DevExpress data access layer to use its SQL Server
        ' provider with the connection string stored in application settings; it is set on every
        ' call, so a changed setting applies on the next refresh.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        ' On load both editors hold today's date, so the first fill covers a single day until the
        ' user picks a wider range.
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()

    End Sub

    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' The task's only work is to Invoke back onto the UI thread, so every step inside runs
            ' on the UI thread as a queued call rather than inline in Load.
            Task.Run(Sub()

                         Invoke(Sub()
                                    Try

                                    ' Both editors are set to today before the page is built and
                                    ' before the first refresh reads them.
                                    DateEdit1.DateTime = Now.Date
                                    DateEdit2.DateTime = Now.Date

                                    CreateOwnPage({"stockconsumptionReport", "ctrstockconsumptionReport"}, Color.FromArgb(146, 200, 152), {"Stock Consumption Report", "pagesforstockconsumptionReport"})

                                    refresh()
                                    ' StopAnimation is called both here and in the catch, so it
                                    ' runs whichever way the load ends.
                                    StopAnimation()

                                    Catch exLoad As Exception
                                        StopAnimation()
                                        MessageBox.Show(exLoad.Message, "Stock Consumption Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Dim logFile As String = Application.StartupPath & "\\Setting\\" & "log.txt"
                                        File.AppendAllText(logFile, Environment.NewLine & "INVENTORY STOCK CONSUMPTION REPORT LOAD" & Environment.NewLine & exLoad.ToString())
                                    End Try
                                End Sub)

                     End Sub)
        Catch ex As Exception
            ' This outer catch sees only exceptions thrown while starting the task; errors inside
            ' the invoked work are handled by the inner catch.
            Dim logFile As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "INVENTORY STOCK CONSUMPTION REPORT LOAD" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            refresh()
            ' After reloading, colors the closing stock column: values below zero get red bold
            ' text, values above zero get green bold text, and zero matches neither rule, so -3
            ' shows red, 5 shows green and 0 keeps the default look.
            Dim negativeRule As New GridFormatRule()
            Dim negativeCondition As New FormatConditionRuleExpression()
            negativeRule.Column = Me.colClosingStock
            negativeCondition.PredefinedName = "Red Bold Text"
            ' The expression refers to the ClosingStock field by name, so it depends on the query
            ' returning a column with exactly that name.
            negativeCondition.Expression = "[ClosingStock] < 0"

            negativeRule.Rule = negativeCondition
            Me.GridView1.FormatRules.Add(negativeRule)
            Dim positiveRule As New GridFormatRule()
            Dim positiveCondition As New FormatConditionRuleExpression()
            positiveRule.Column = Me.colClosingStock
            positiveCondition.PredefinedName = "Green Bold Text"
            positiveCondition.Expression = "[ClosingStock] > 0"

            positiveRule.Rule = positiveCondition
            Me.GridView1.FormatRules.Add(positiveRule)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Stock Consumption Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim logFile As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "INVENTORY STOCK CONSUMPTION REPORT SEARCH" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

End Class
