' A ledger report form that builds its own category and page on the shared startup ribbon, loads
' rows into GridView1 from SqlDataSource1 for a company code and a date range, and offers
' printing, Excel export and grid view toggles. On load, work is queued to a task that marshals
' back to the UI thread to set both date edits to today, build the ribbon page, load the data and
' call StopAnimation. Every data reload goes through refresh, which the ribbon buttons and
' SimpleButton1 call. Failures are appended to log.txt in the Setting folder under the startup
' path.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid


Public Class LedgerReport
    ''' <summary>
    ''' Each array holds a caption at index 0 and a name at index 1, so both need at least two
    ''' elements or the indexing throws; for example, Load passes {"LedgerReport",
    ''' "ctrLedgerReport"} for the category. HideAllHeader is called before anything is built.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()
        Dim ribbonPageCategory1 As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        ribbonPageCategory1.AutoStretchPageHeaders = True
        ribbonPageCategory1.Name = CategoryCaptionAndName(1)
        Dim ribbonPage1 As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        ribbonPage1.Name = PageCaptionAndName(1)

        ' Looks for an existing category with the same name and removes it, so opening the form
        ' again does not stack a second copy; Exit For ends the loop right after the removal
        ' rather than going on over a collection that may have just changed.
        For Each ctx As DevExpress.XtraBars.Ribbon.RibbonPageCategory In DirectCast(Startup.RibbonControl1.TotalPageCategory, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Collection
            If ctx.Name = ribbonPageCategory1.Name Then
                Startup.RibbonControl1.PageCategories.Remove(ctx)
                Startup.RibbonControl1.Pages.Remove(ribbonPage1)
                Exit For
            End If
        Next
        ' The page joins the category here; the category itself is added to the ribbon only at
        ' the end, once every group is filled, and the page is selected after that.
        ribbonPageCategory1.Pages.Add(ribbonPage1)

        ' With DropDown style and ActAsDropDown False, clicking the button itself runs ItemClick,
        ' which opens the print preview, while the arrow opens popupMenu1.
        Dim barButtonItem1 As New BarButtonItem()
        Dim popupMenu1 As PopupMenu
        barButtonItem1.Caption = "Report"
        ' Ids come from the ribbon's shared manager so items from different pages on the same
        ' ribbon do not reuse an Id.
        barButtonItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Glyph files are read from an Images folder relative to the current directory; a missing
        ' file makes the Bitmap constructor throw, which stops the page from being built.
        barButtonItem1.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        barButtonItem1.ButtonStyle = BarButtonStyle.DropDown
        barButtonItem1.ActAsDropDown = False
        AddHandler barButtonItem1.ItemClick, Sub() GridView1.ShowPrintPreview()
        popupMenu1 = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim barButtonItem3 As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        barButtonItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barButtonItem3.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler barButtonItem3.ItemClick, Sub() GridView1.Print()

        Dim barSubItem1 As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        barSubItem1.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim barButtonItem6 As New BarButtonItem
        barButtonItem6.Caption = "PDF"
        barButtonItem6.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barButtonItem6.AllowStubGlyph = DefaultBoolean.True

        barSubItem1.AddItems(New BarButtonItem() {barButtonItem6})

        ' The drop-down of the Report button lists Quick Print followed by the Export To submenu.
        popupMenu1.ItemLinks.AddRange(New BarItem() {barButtonItem3, barSubItem1})
        barButtonItem1.DropDownControl = popupMenu1

        Dim ribbonPageGroup2 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        ribbonPageGroup2.ShowCaptionButton = False
        ribbonPageGroup2.AllowTextClipping = False
        ribbonPageGroup2.ItemLinks.AddRange(New BarItem() {barButtonItem1})

        '*********************************Refresh*********************************

        Dim barButtonItem5 As New BarButtonItem()
        barButtonItem5.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barButtonItem5.Caption = "Refresh"

        barButtonItem5.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim ribbonPageGroup5 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        ribbonPageGroup5.ShowCaptionButton = False
        ribbonPageGroup5.AllowTextClipping = False
        ribbonPageGroup5.ItemLinks.AddRange(New BarItem() {barButtonItem5})
        ' Reloads the data with whatever dates are currently in the two date edits.
        AddHandler barButtonItem5.ItemClick, Sub() refresh()

        '*********************************Export TO Excel*********************************

        Dim ribbonPageGroup6 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        ribbonPageGroup6.ShowCaptionButton = False
        ribbonPageGroup6.AllowTextClipping = False

        Dim barButtonItem4 As New BarButtonItem()
        With barButtonItem4
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        AddHandler barButtonItem4.ItemClick, Sub() ExporttoItem()
        ribbonPageGroup6.ItemLinks.AddRange(New BarItem() {barButtonItem4})

        ' Each of the three Clear buttons resets one piece of grid view state and then reloads the
        ' data through refresh.
        Dim btnA As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        btnA.Glyph = Me.ImageCollection1.Images("SortRemoveAllSorts.png")
        btnA.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnA.ItemClick, Sub()
                                       GridView1.ClearSorting()
                                       refresh()
                                   End Sub

        Dim btnB As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        btnB.Glyph = Me.ImageCollection1.Images("GroupItems.png")
        btnB.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnB.ItemClick, Sub()
                                       GridView1.ClearGrouping()
                                       refresh()
                                   End Sub

        Dim btnC As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        btnC.Glyph = Me.ImageCollection1.Images("FilterClear.png")
        btnC.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnC.ItemClick, Sub()
                                       ' An empty filter string removes every active column filter
                                       ' at once.
                                       GridView1.ActiveFilterString = ""
                                       refresh()
                                   End Sub

        Dim ribbonPageGroup7 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        ribbonPageGroup7.ShowCaptionButton = False
        ribbonPageGroup7.AllowTextClipping = False
        ribbonPageGroup7.ItemLinks.AddRange(New BarItem() {btnB, btnA, btnC})

        Dim QuickedtThickness As New DevExpress.XtraBars.BarEditItem
        ' All three view check boxes start checked.
        QuickedtThickness.EditValue = True
        QuickedtThickness.EditWidth = 110
        QuickedtThickness.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' AllowFocused False keeps the check box from drawing a focus frame; the caption is shown
        ' next to the box within the 110-pixel edit width.
        QuickedtThickness.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        Dim btl As DevExpress.XtraBars.BarEditItem = QuickedtThickness
        btl.Edit.Appearance.BackColor = Color.Transparent
        ' The handler reads the bar item's EditValue rather than the editor's, and maps False to
        ' enabling fixed group rows and True to disabling them.
        AddHandler btl.Edit.EditValueChanged, Sub()
                                                  If btl.EditValue = False Then
                                                      Me.GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                  Else
                                                      Me.GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                  End If
                                              End Sub


        Dim QuickedtThickness1 As New DevExpress.XtraBars.BarEditItem
        QuickedtThickness1.EditValue = True
        QuickedtThickness1.EditWidth = 110
        QuickedtThickness1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickedtThickness1.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        Dim btm As DevExpress.XtraBars.BarEditItem = QuickedtThickness1
        btm.Edit.Appearance.BackColor = Color.Transparent
        AddHandler btm.Edit.EditValueChanged, Sub()
                                                  ' Same mapping as the fixed-group box: a False
                                                  ' EditValue shows the footer, True hides it.
                                                  If btm.EditValue = False Then
                                                      Me.GridView1.OptionsView.ShowFooter = True
                                                  Else
                                                      Me.GridView1.OptionsView.ShowFooter = False
                                                  End If
                                              End Sub

        Dim QuickedtThickness2 As New DevExpress.XtraBars.BarEditItem
        QuickedtThickness2.EditValue = True
        QuickedtThickness2.EditWidth = 110
        QuickedtThickness2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickedtThickness2.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        Dim btn As DevExpress.XtraBars.BarEditItem = QuickedtThickness2
        btn.Edit.Appearance.BackColor = Color.Transparent
        AddHandler btn.Edit.EditValueChanged, Sub()
                                                  ' Same mapping again: a False EditValue turns on
                                                  ' pixel scrolling, True turns it off.
                                                  If btn.EditValue = False Then
                                                      Me.GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                  Else
                                                      Me.GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                  End If
                                              End Sub

        Dim ribbonPageGroup8 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        ribbonPageGroup8.ShowCaptionButton = False
        ribbonPageGroup8.AllowTextClipping = False
        ribbonPageGroup8.ItemLinks.AddRange(New BarItem() {btm, btl, btn})

        ' Groups appear on the page in this order (Action, Refresh, Export To Excel, View,
        ' Additional), not in the order they were built.
        ribbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {ribbonPageGroup2, ribbonPageGroup5, ribbonPageGroup6, ribbonPageGroup8, ribbonPageGroup7})
        ' The category goes onto the ribbon only after its page is complete; selecting the page
        ' before this step would select a page that is not yet on the ribbon.
        Startup.RibbonControl1.PageCategories.Add(ribbonPageCategory1)
        Startup.RibbonControl1.SelectedPage = ribbonPage1
    End Sub

    ''' <summary>
    ''' Does nothing, and shows no message, when the grid has no rows.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                Dim fileDefaultName As String = "EXPORTTOLEDGERRPT"

                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTOLEDGERRPT"
                ' The suggested name is the fixed prefix plus day_month_year and then a 12-hour
                ' hour_minute with no separator between year and hour, so the same clock time in
                ' the morning and the afternoon gives the same name.
                SaveFileDialog1.FileName = "EXPORTTOLEDGERRPT" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                Dim r As DialogResult = SaveFileDialog1.ShowDialog()
                If r = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' Process.Start on a file path opens it with the program the shell associates
                    ' with the extension.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' The user sees the error first; the log entry is written after the dialog is closed.
            MessageBox.Show("The file could not be exported." & Environment.NewLine & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The Setting folder under the startup path is created if it is missing.
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\\Setting")
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            ' The entry holds a heading, the exception message, and the part of the stack trace
            ' from its last letter c onward.
            System.IO.File.AppendAllText(path, Environment.NewLine & "EXPORT TO LEDGER REPROT " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' The "XpoProvider=MSSqlServer;" prefix tells the DevExpress data source which provider to use
    ''' for the stored connection string.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position: 0 is the company code, 1 the start date, 2 the end date,
        ' so their order must match the query's parameter list.
        SqlDataSource1.Queries(0).Parameters.Item(0).Value = _CompanyCode
        ' At load both dates are today, so the first fill covers a single day.
        SqlDataSource1.Queries(0).Parameters.Item(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters.Item(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()
    End Sub
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The task only hops back onto the UI thread through Invoke, so the whole body runs on
            ' the UI thread, but after Load has returned.
            Dim t = Task.Run(Sub()
                                 Invoke(Sub()
                                            Try
                                                DateEdit1.DateTime = Now.Date
                                                DateEdit2.DateTime = Now.Date
                                                CreateOwnPage(New String() {"LedgerReport", "ctrLedgerReport"}, Color.FromArgb(146, 200, 152), New String() {"Ledger Report", "pagesforLedgerReport"})
                                                refresh()
                                                StopAnimation()
                                            Catch ex As Exception
                                                StopAnimation()
                                                Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
                                                System.IO.File.AppendAllText(path, Environment.NewLine & "LEDGER REPROT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                            End Try
                                        End Sub)
                             End Sub)
        Catch ex As Exception
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(path, Environment.NewLine & "LEDGER REPROT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the data, then adds two conditional formats on the closing stock column; each click
    ''' appends another pair and leaves the rules already added in place.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
            Dim NegativeHighlightGridFormatRule As New GridFormatRule()
            Dim NegativeHighlightFormatConditionRuleExpression As New DevExpress.XtraEditors.FormatConditionRuleExpression()

            NegativeHighlightGridFormatRule.Column = colClosingStock
            NegativeHighlightFormatConditionRuleExpression.PredefinedName = "Red Bold Text"
            ' [ClosingStock] must match the bound field name; a value of -5 shows red bold, 12
            ' shows green bold, and 0 matches neither rule and keeps the default look.
            NegativeHighlightFormatConditionRuleExpression.Expression = "[ClosingStock] < 0"
            NegativeHighlightGridFormatRule.Rule = NegativeHighlightFormatConditionRuleExpression

            GridView1.FormatRules.Add(NegativeHighlightGridFormatRule)

            Dim PositiveHighlightGridFormatRule As New GridFormatRule()
            Dim PositiveHighlightFormatConditionRuleExpression As New DevExpress.XtraEditors.FormatConditionRuleExpression()

            PositiveHighlightGridFormatRule.Column = colClosingStock
            PositiveHighlightFormatConditionRuleExpression.PredefinedName = "Green Bold Text"
            PositiveHighlightFormatConditionRuleExpression.Expression = "[ClosingStock] > 0"
            PositiveHighlightGridFormatRule.Rule = PositiveHighlightFormatConditionRuleExpression
            GridView1.FormatRules.Add(PositiveHighlightGridFormatRule)
        Catch ex As Exception
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            ' Only the log entry is written here; no message is shown to the user when the search
            ' fails.
            System.IO.File.AppendAllText(path, Environment.NewLine & "LEDGER REPROT REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
