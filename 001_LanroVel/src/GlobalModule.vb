Imports DevExpress.Images
Imports DevExpress.Printing.Core.PdfExport.Metafile
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Customization
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSplashScreen
Imports Microsoft.VisualBasic.FileIO
Imports System.Security.Cryptography
Imports WebSocket4Net

Module GlobalModule
#Region "Rg Offline"
    Public GblURL As String
    Public Rg_Offline_WebSoc As WebSocket
    Public PongTime As Date
    Public PingTime As Date
    Public Rg_Offline_Key As String
    Public Rg_Offline_User As String
    Public Rg_Offline_Connect As Boolean
    Public Rg_Offline As Boolean
    Public PingInterval As Integer = 20
    Public RgOffline_Log As String = ""
    Public thr_RgOffline As System.Threading.Thread

#End Region
#Region "HideAnimation"
    ''' <summary>
    ''' Its signature matches a bar item's ItemClick, so it can be attached straight to a ribbon
    ''' button. Call it before the panel's contents change; StopAnimation's EndTransition then plays
    ''' the captured change as one animation.
    ''' </summary>
    Sub StartAnimation(sender As Object, e As ItemClickEventArgs)
        Startup.TransitionManager1.StartTransition(Startup.PanelControl1)
    End Sub
    Sub StopAnimation()
        Startup.TransitionManager1.EndTransition()
    End Sub
    ''' <summary>
    ''' Draws img scaled to width x height inside a rectangle whose corners are rounded by radius
    ''' (0 keeps square corners) and returns the new bitmap.
    ''' </summary>
    Function RBBL(img As Image, radius As Integer, width As Integer, height As Integer) As Image
        ' The bitmap is always exactly width by height, whatever the source size, so the image is
        ' stretched to fit. When radius > 0, d must be no larger than width and height, or the
        ' arcs overlap.
        Dim bmp As New Bitmap(width, height)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            If radius > 0 Then
                Using path As New Drawing2D.GraphicsPath
                    ' Each corner arc sits in a d by d box. With radius 10 and a 100 by 60 target,
                    ' d is 20 and the right-hand arcs start at x = 79, the bottom ones at y = 39.
                    ' The -1 keeps the outline inside the last pixel row and column.
                    Dim d As Integer = radius * 2
                    path.AddArc(0, 0, d, d, 180, 90)
                    path.AddArc(width - d - 1, 0, d, d, 270, 90)
                    path.AddArc(width - d - 1, height - d - 1, d, d, 0, 90)
                    path.AddArc(0, height - d - 1, d, d, 90, 90)
                    path.CloseFigure()
                    ' Clipping before DrawImage masks the square image to the rounded outline;
                    ' anti-aliasing smooths the clip edge.
                    g.SetClip(path)
                End Using
            End If
            g.DrawImage(img, 0, 0, width, height)
        End Using
        Return bmp
    End Function
#End Region
#Region "SAVE CONNECTION STRING,SAVE POSITION,EDIT FORM WIDTH"

    ''' <summary>
    ''' Filled by ErrorMessage with the full exception text just before the Report form is opened.
    ''' </summary>
    Public ErrorReport As String = ""

#End Region
#Region "Hide Header"
    Public Sub HideAllHeader()
        ' Every category in the total collection is hidden, not only the current page's, so
        ' callers must re-show the ones they need.
        For Each Ribbon_Header As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            Ribbon_Header.Visible = False
        Next
    End Sub
#End Region
#Region "ProductRoutine"
    Sub ProductRoutine()
        ' Read relative to the working directory. The whole file text must equal "B" or "S"
        ' exactly, so a trailing newline or space falls to the Else branch.
        Dim _CName As String = System.IO.File.ReadAllText("service.txt")
        If _CName = "B" Then
            _ProductCompanyName = "Brasatix Software Systems"
            _ProductCompanyAddress = "Unit 12, Example Plaza, Main Road" & vbNewLine & "Sample City - 000000" & vbNewLine & "Sample State"
            _ProductCompanyHelpLineNumber = "(555)-010-0100"
            _ProductCompanyOfficeNumber = "(555)-010-0199"
            _ProductCompanyWebSite = "www.brasatix.example"

        ElseIf _CName = "S" Then
            _ProductCompanyName = "Lakeview Partners"
            _ProductCompanyAddress = "Unit 7, Sample Tower, Park Lane" & vbNewLine & "Other Town - 000001" & vbNewLine & "Sample State"
            _ProductCompanyHelpLineNumber = "(555)-010-0142"
            _ProductCompanyOfficeNumber = "(555)-010-0142"
            _ProductCompanyWebSite = "partner-site.example"

        Else
            ' Any other content, or a file that reads differently, shows this message and then
            ' asks the application to close.
            Msg("You've changed something, Software is crashed now! Reinstall it")
            Application.Exit()
        End If
    End Sub
#End Region
#Region "Grind View"
    Function CheckRow(gridview As TileView, Primarykeyfield As String)
        ' The focused row's key is compared late-bound, so a key of zero or below counts as
        ' "nothing selected", shows the message and returns False.
        If gridview.GetFocusedRowCellValue(gridview.Columns(Primarykeyfield)) <= 0 Then
            Msg("There no one row selected to do any action.")
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Same check as the overload above, with the key column fixed to "id".
    ''' </summary>
    Function CheckRow(gridview As TileView)
        If gridview.GetFocusedRowCellValue(gridview.Columns("id")) <= 0 Then
            Msg("There no one row selected to do any action.")
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' GridView counterpart of the TileView check on "id".
    ''' </summary>
    Function CheckRow(gridview As GridView)
        If gridview.GetFocusedRowCellValue(gridview.Columns("id")) <= 0 Then
            Msg("There no one row selected to do any action.")
            Return False
        Else
            Return True
        End If
    End Function
    Function CheckRow(gridview As GridView, PrimaryKeyFGiedl As String)
        If gridview.GetFocusedRowCellValue(gridview.Columns(PrimaryKeyFGiedl)) <= 0 Then
            Msg("There no one row selected to do any action.")
            Return False
        Else
            Return True
        End If

    End Function


    Sub showprogress()
        ' The animated resource image is assigned before the item is made visible, so the progress
        ' bar never appears empty.
        Startup.BarEditItem3.EditValue = My.Resources._3__1_
        Startup.BarEditItem3.Visibility = BarItemVisibility.Always
    End Sub
    Sub hideprogress()
        Startup.BarEditItem3.Visibility = BarItemVisibility.Never
        Startup.BarEditItem3.EditValue = Nothing
    End Sub
    Sub EditRow(grid As GridView, Widthtt As Integer)
        ' Editing is switched on only around ShowEditForm and off again afterwards, so the grid
        ' stays read-only except inside the popup edit form.
        grid.OptionsBehavior.Editable = True
        grid.OptionsBehavior.EditingMode = GridEditingMode.EditFormInplaceHideCurrentRow
        grid.OptionsEditForm.PopupEditFormWidth = Widthtt
        grid.OptionsEditForm.EditFormColumnCount = 1
        grid.ShowEditForm()
        ' Hides the new-item row again in case AddNewRow left it at the top.
        grid.OptionsView.NewItemRowPosition = NewItemRowPosition.None
        grid.OptionsBehavior.Editable = False
    End Sub

    Sub AddNewRow(grid As GridView, Widthtt As Integer)
        grid.OptionsBehavior.Editable = True
        grid.OptionsBehavior.EditingMode = GridEditingMode.EditFormInplaceHideCurrentRow
        ' The new-item row is shown at the top and auto-focused so AddNewRow lands on it. The row
        ' is then stamped with the current company code before the form opens.
        grid.OptionsView.NewItemRowPosition = NewItemRowPosition.Top
        grid.OptionsNavigation.AutoFocusNewRow = True
        grid.OptionsEditForm.PopupEditFormWidth = Widthtt
        grid.OptionsEditForm.EditFormColumnCount = 1
        grid.AddNewRow()
        ' Requires a column whose field is literally "Company Code"; _CompanyCode comes from the
        ' globals below.
        grid.SetFocusedRowCellValue("Company Code", _CompanyCode)
        grid.ShowEditForm()
        grid.OptionsView.NewItemRowPosition = NewItemRowPosition.None
        grid.OptionsBehavior.Editable = False
    End Sub

#End Region
#Region "wait"
    ''' <summary>
    ''' Any exception from showing or closing the wait form is swallowed, so these can be called
    ''' freely. Msg, Question, ErrorMessage and Child each call WaitStop before showing their own
    ''' window.
    ''' </summary>
    Sub WaitStart()
        Try
            SplashScreenManager.ShowForm(GetType(WaitForm1))
        Catch

        End Try


    End Sub
    Sub WaitStop()
        Try
            SplashScreenManager.CloseForm()
        Catch

        End Try

    End Sub

    Function SaveFile(Externstion As String, DefaultName As String)
        Dim Save As New SaveFileDialog
        ' The filter is "*" plus the argument, so pass the extension with its dot: ".pdf" gives
        ' "*.pdf".
        Save.Filter = "Save With|*" & Externstion
        Save.Title = "Save File"
        Save.FileName = DefaultName

        If Save.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return Save.FileName
        End If
        ' Returns "" when the dialog is cancelled; callers test for the empty string.
        Return ""
    End Function
#End Region
#Region "Peek"
    Sub OfficeBarPicking(officenavbar As DevExpress.XtraBars.Navigation.OfficeNavigationBar)
        '+++ Picking

        officenavbar.PeekFormShowDelay = 1000
        ' Each call adds another handler, so call this once per navigation bar. Peek forms appear
        ' after a one-second hover.
        AddHandler officenavbar.QueryPeekFormContent, AddressOf startpeek

    End Sub

    Private Sub startpeek(sender As Object, e As DevExpress.XtraBars.Navigation.QueryPeekFormContentEventArgs)
        ' Chooses the help control by the item's caption. Captions other than these four leave
        ' e.Control unset.
        Select Case e.Item.Text
            Case "List"
                Dim help As New ListViewHelp2
                e.Control = help
            Case "Card"
                Dim help As New CardViewHelp
                e.Control = help
            Case "Slide"
                Dim help As New CarouselViewhelp
                e.Control = help
            Case "Tile"
                Dim help As New TileViewHelp2
                e.Control = help
        End Select

    End Sub
#End Region
#Region "Reg"
    Sub setreg(ProductName As String, name As String, values As Object)
        ' The value is stored encrypted with EncryptData and a fixed passphrase, as a value named
        ' "RGB_HEXTRANSFORM_" plus name. getreg must use the same prefix and passphrase to read it
        ' back.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\IME\15.0\IMEJP\StyleList\WX\Color", "RGB_HEXTRANSFORM_" & name, EncryptData(values, "MyLoveGoneILoveyouSoMuchMyThatDate"))
    End Sub
    Function getreg(ProductName As String, name As String)
        Dim value As Object = ""
        Try
            ' The default "" is returned when the value is missing. Any failure in reading or
            ' decrypting falls to the Catch, which returns whatever was read (the raw stored text,
            ' or "").
            value = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\IME\15.0\IMEJP\StyleList\WX\Color", "RGB_HEXTRANSFORM_" & name, "")
            If value IsNot Nothing Then
                Return DecryptString(value, "MyLoveGoneILoveyouSoMuchMyThatDate")
            Else
                Return value
            End If
        Catch ex As Exception
            Return value
        End Try

    End Function
#End Region
#Region "Message Box"
    Sub HelpDialoge(title As String, file As String)
        Child(New Help_Group(title, file))
    End Sub
    ''' <summary>
    ''' WaitStop comes first so the splash form doesn't sit over the dialog. AllowHtmlText is a
    ''' shared setting, so HTML tags render in every later message box too.
    ''' </summary>
    Sub Msg(msg As Object)
        WaitStop()
        DevExpress.XtraEditors.XtraMessageBox.AllowHtmlText = True
        If Not IsDBNull(msg) Then
            ' A "W:" anywhere in the text selects the warning style, and every "W:" is removed
            ' from the shown text. Example: "W:Stock low" shows "Stock low" under "Attention!".
            If msg.ToString.Contains("W:") Then
                DevExpress.XtraEditors.XtraMessageBox.Show(msg.ToString.Replace("W:", ""), "Attention!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Else
                DevExpress.XtraEditors.XtraMessageBox.Show(CStr(msg), "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Else
            ' A DBNull argument shows an empty information box rather than failing in CStr.
            DevExpress.XtraEditors.XtraMessageBox.Show("", "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If


    End Sub
    Function Question(msg As Object) As Boolean
        WaitStop()
        DevExpress.XtraEditors.XtraMessageBox.AllowHtmlText = True
        ' Only an explicit Yes returns True; No or closing the box returns False.
        Dim r = DevExpress.XtraEditors.XtraMessageBox.Show(CStr(msg), "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If r = Windows.Forms.DialogResult.Yes Then
            Return True
        Else
            Return False
        End If

    End Function

    Function GetPC_ID() As String
        Dim PcID As Integer
        Dim fso As Object
        Dim d As Object
        Dim SerialText As String
        Dim ct As Integer
        Dim i As Integer
        Dim l As Integer
        fso = CreateObject("Scripting.FileSystemObject")
        ' The serial comes from the drive holding the application folder, through the Scripting
        ' runtime's late-bound COM object.
        d = fso.GetDrive(fso.GetDriveName(My.Application.Info.DirectoryPath))
        If d.IsReady Then
            PcID = d.SerialNumber
        Else
            ' An unready drive gives -1, which formats as "FFFFFFFF".
            PcID = -1
        End If
        d = Nothing
        ' "X2" gives upper-case hex with at least two digits. l is taken before "0" is replaced by
        ' "VB", so the loop bound uses the original length while the inserts work on the longer
        ' text.
        SerialText = PcID.ToString("X2")
        ct = 3
        l = SerialText.Length
        SerialText = SerialText.Replace("0", "VB")
        ' VB evaluates Step once, so i always advances by 3 while the insert offset grows by one
        ' each pass. Tracing "FFFFFFFF" (l = 8): i = 0 inserts at 3 giving "FFF-FFFFF", i = 3
        ' inserts at 7 giving "FFF-FFF-FF", then i = 6 passes the bound 5.
        For i = 0 To l - 3 Step ct
            SerialText = SerialText.Insert(i + ct, "-")
            ct = ct + 1
        Next i
        Return SerialText
    End Function

    Sub ErrorMessage(ex As System.Exception)
        WaitStop()
        DevExpress.XtraEditors.XtraMessageBox.AllowHtmlText = True
        ' Only OK records the error and opens the report form; Cancel discards it.
        If DevExpress.XtraEditors.XtraMessageBox.Show("We encounter an error! Please send us report now!", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK Then
            ErrorReport = ex.ToString

            Child(Report)
        End If
    End Sub
#End Region
#Region "Open Child Form"
    Public Function Child(ch As DevExpress.XtraEditors.XtraForm, Optional fixedwith As Boolean = False) As DialogResult
        ' The wait form is started here and closed by the Shown handler added below, once the
        ' dialog is actually on screen.
        WaitStart()
        ch.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Glow
        ch.ShowInTaskbar = False
        ' The form's design size becomes its minimum size, so resizing can only enlarge it.
        ch.MinimumSize = New Size(ch.Width, ch.Height)
        If fixedwith Then
            ch.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
            ch.MaximizeBox = True
        Else
            ch.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            ch.MaximizeBox = False
        End If

        ch.MinimizeBox = False
        ch.Icon = Startup.Icon
        ch.StartPosition = FormStartPosition.CenterParent
        ch.AutoSize = False
        ' The caption is cleaned ("frm" and underscores removed, proper-cased) but then replaced,
        ' so every child dialog shows the fixed product title.
        Dim formTitle As String = ch.Text
        formTitle = formTitle.Replace("frm", "")
        formTitle = formTitle.Replace("_", " ")
        formTitle = StrConv(formTitle, VbStrConv.ProperCase)
        ch.Text = formTitle
        ch.Text = "Brasatix Pos And Accounting Software"
        AddHandler ch.Shown, AddressOf shown
        Try

            ' Returns the dialog's result. If ShowDialog throws, the error dialog is shown and the
            ' function returns the default DialogResult.None. The form is disposed in every case,
            ' so pass a new instance each time.
            Return ch.ShowDialog()
        Catch ex As Exception
            ErrorMessage(ex)

        Finally
            ch.Dispose()
        End Try


    End Function
    Sub stopuser()
        WaitStop()
        Msg("You've no authority to use this function." & vbNewLine & "Contact Admine to get privilege")
    End Sub
#End Region
#Region "Mask"
    Enum EnumMask
        Gmail
        Phone
        UserName
    End Enum
    Sub Mask(textedit As TextEdit, mask As EnumMask)
        ' RegEx is the default type; UserName then switches masking off entirely.
        textedit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Select Case mask
            Case EnumMask.UserName
                textedit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            Case EnumMask.Gmail
                textedit.Properties.Mask.EditMask = "(\w|[\.\-])+@(\w|[\-]+\.)*(\w|[\-]){2,63}\.[a-zA-Z]{2,4}"
            Case EnumMask.Phone
                ' Accepts a three-digit area code in parentheses followed by seven digits or
                ' capital letters, e.g. "(123)4567890".
                textedit.Properties.Mask.EditMask = "\(\d{3}\)[0-9A-Z]{3}[0-9A-Z]{4}"
        End Select
    End Sub
#End Region
#Region "Grid Row  get set value"
    Function SetRowValue(Grid As GridView, Column As GridColumn, value As Object)
        Try
            ' Failures, such as having no focused row or a value the column rejects, are ignored,
            ' and the function returns Nothing.
            Grid.SetFocusedRowCellValue(Column, value)
        Catch ex As Exception
        Finally

        End Try

    End Function
    Function GetRowDisplayText(Grid As GridView, Column As GridColumn)
        Try
            If Not IsDBNull(Grid.GetFocusedRowCellDisplayText(Column)) Then
                ' For this literal placeholder or a DBNull, the column's field name is returned
                ' with "col"/"Col" removed, e.g. "colAmount" gives "Amount". Any exception returns
                ' 0.
                If Grid.GetFocusedRowCellDisplayText(Column) = "[EditValue is null]" Then
                    Return Column.FieldName.ToString.Replace("col", "").Replace("Col", "")
                Else
                    Return Grid.GetFocusedRowCellDisplayText(Column)
                End If

            Else
                Return Column.FieldName.ToString.Replace("col", "").Replace("Col", "")
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Function GetRowValue(Grid As GridView, Column As GridColumn)
        Try
            ' DBNull becomes 0 and any exception also returns 0, so callers can't tell an empty
            ' cell from a failed read.
            If Not IsDBNull(Grid.GetFocusedRowCellValue(Column)) Then
                Return Grid.GetFocusedRowCellValue(Column)
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Function GetRowValue(Grid As TileView, Column As GridColumn)
        Try
            If Not IsDBNull(Grid.GetFocusedRowCellValue(Column)) Then
                Return Grid.GetFocusedRowCellValue(Column)
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

#End Region
    Public Sub shown(sender As Object, e As EventArgs)
        ' Attached to every form opened by Child; closes the wait form that Child started.
        WaitStop()

    End Sub
#Region "Grid"
    Public Sub GridMajorProperty(gridview As DevExpress.XtraGrid.Views.Grid.GridView, alowgroupselect As Boolean, Design As GridDesign, Optional EventsOnOrOff As Boolean = True)
        Try

            gridview.OptionsFind.ShowClearButton = False
            gridview.OptionsFind.ShowCloseButton = False
            gridview.OptionsFind.ShowFindButton = False
            gridview.OptionsBehavior.Editable = False
            gridview.OptionsView.ShowIndicator = False
            gridview.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
            gridview.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
            gridview.OptionsView.ShowGroupPanel = True
            gridview.OptionsView.ShowIndicator = False
            gridview.OptionsBehavior.AutoExpandAllGroups = True

            gridview.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
            gridview.OptionsFind.AlwaysVisible = True
            gridview.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
            ' Handlers are added on every call, so applying this twice to the same view runs each
            ' handler twice.
            AddHandler gridview.CustomDrawEmptyForeground, AddressOf DrawForGround
            If EventsOnOrOff = True Then


                AddHandler gridview.RowCountChanged, AddressOf rowcountchaged

                ' The focus guard is attached only when group selection is off; it keeps focus off
                ' group and new-item rows.
                If alowgroupselect = False Then
                    AddHandler gridview.FocusedRowChanged, AddressOf focusedrowchanged
                End If

                AddHandler gridview.ShowingPopupEditForm, AddressOf popupopen
            End If
            gridview.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            gridview.OptionsSelection.EnableAppearanceFocusedCell = False
            Dim F As GridColumn
            For Each F In gridview.Columns
                ' Date columns get a long display format; rowcountchaged later reapplies a shorter
                ' "yy" year form.
                If F.ColumnType.ToString = "System.DateTime" Then

                    F.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    F.DisplayFormat.FormatString = "dd MMM yyyy, dddd"
                End If
                If F.ColumnType.FullName = "System.Double" Then
                    F.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    F.DisplayFormat.FormatString = "₹ {0:n2}"
                    ' Each Double column shows rupee amounts to two decimals and gets a footer Sum
                    ' in the same format.
                    F.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    F.SummaryItem.DisplayFormat = "₹ {0:n2}"
                End If
                If F.FieldName = "id" Then
                    F.Visible = False
                End If
            Next
            ' Simple and SimpleWithHeader run after the loop and override the find panel, grid
            ' lines and group panel set above; they differ only in showing column headers.
            If Design = GridDesign.Simple Then
                gridview.OptionsFind.AlwaysVisible = False
                gridview.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                gridview.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
                gridview.OptionsView.ShowGroupPanel = False
                gridview.OptionsView.ShowColumnHeaders = False
            End If
            If Design = GridDesign.SimpleWithHeader Then
                gridview.OptionsFind.AlwaysVisible = False
                gridview.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                gridview.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
                gridview.OptionsView.ShowGroupPanel = False
                gridview.OptionsView.ShowColumnHeaders = True
            End If
        Catch ex As Exception
            ' Two boxes are shown in turn: a generic one, then the exception message.
            Msg("Error")
            Msg(ex.Message)

        End Try

    End Sub
#End Region
#Region "NEW MESSAGE BOX"
    Sub alert(frm As Form, t As String, i As String)
        Dim ac As New DevExpress.XtraBars.Alerter.AlertControl
        ac.ShowToolTips = False
        ac.ShowPinButton = False
        ac.ShowCloseButton = True
        ac.AllowHotTrack = False
        ac.ControlBoxPosition = DevExpress.XtraBars.Alerter.AlertFormControlBoxPosition.Right
        ac.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.BottomRight
        ac.AutoHeight = True
        ac.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.Moderate
        ac.AppearanceCaption.ForeColor = appcolor
        ac.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.FadeIn

        ' The image path is relative to the working directory. The text is wrapped in blank lines
        ' for spacing in the alert window.
        ac.Show(frm, t, vbNewLine + i + vbNewLine, True, New Bitmap("Images\SharingOpenMailFolder.png"))
    End Sub
#End Region
#Region "Globle Var"
    Public appcolor As System.Drawing.Color = Color.FromArgb(&H19, &H47, &H8A)
    Public _ProductName As String = "Brasatix Pos And Accounting Software"
    Public _ProductCompanyName As Object
    Public _ProductCompanyAddress As Object
    Public _ProductCompanyHelpLineNumber As Object
    Public _ProductCompanyWebSite As String
    Public _ProductCompanyOfficeNumber As Object
    Public _CompanyAnualTurnOver As Double
    Public _companyQuartlyTurnOver As Double
    Public _UserName As Integer

    Public GblConectionString As String = ""
    Public GblTableName As String = ""
    Public GblType As String = ""
    Public GblTableId As Integer = 0
    Public _CompayName As String = ""
    Public _CompanyCode As Integer = 0
    Public _CompanyAddress As String = ""
    Public _Companyregisterdate As Date = Now
    Public _InvoiceLength As Integer = 0
    Public _NewSalePrefix As String = ""
    Public _DeliveryChallanPrefix As String = ""
    Public _QTPrefix As String = ""

    Public _Park_Prefix As String = ""
    Public ManagementState As String = "M"
    Public _NewReceiptPrefix As String = ""
    Public _NewExpensePrefix As String = ""
    ''' <summary>
    ''' Untyped list of companies shared by the whole program.
    ''' </summary>
    Public _availablecompany As New ArrayList

    Public _verson As String = "1.1.2"
    Public _SkinName As String = "Office 2010 Blue"
    ''' <summary>
    ''' Shared lookup of ribbon buttons keyed by string.
    ''' </summary>
    Public BltnItems As New Dictionary(Of String, BarButtonItem)
    Public GblKotNo As Integer = 0
    Public Gbl_ItemID As Integer = 0
    Public _Build As String = "3600"
    Public _globalloginJson As Login_Json


    Public _CompanyState As String = ""
    Public EditRecordID As Integer = 0
    Public EditRecordInvoiceID As String = ""

    Public GblCounterName As String = ""
    Public _CompanyGSTTin As String = ""
    Public _EmailHost As String = ""
    Public _SendInvoiceCopyToMe As Boolean = False
    Public _EmailDisplayName As String = ""
    Public _EmailPassword As String = ""
    Public _From As String = ""
    Public _SMSAPI As String = ""
    Public _SMSRESPONSE As String = ""
    ''' <summary>
    ''' A single shared panel: each FlyHelp call replaces its content and owner, so only one help
    ''' bubble is ever shown.
    ''' </summary>
    Public FlyOutHelp As New FlyoutPanel
    Sub FlyHelpClose()
        FlyOutHelp.HideBeakForm()
    End Sub
    Private Sub FlyHelpOwnerMouseLeave(sender As Object, e As EventArgs)
        FlyHelpClose()
    End Sub
    Sub FlyHelp(Owner As Object, Mode As FlyOutMode, location As BeakPanelBeakLocation, txt As String)

        Try
            Dim FlyOutHelpuc As New FlyOutHelp
            FlyOutHelpuc.Dock = DockStyle.Fill
            FlyOutHelpuc.LabelControl1.Text = txt
            FlyOutHelp.Controls.Clear()
            FlyOutHelp.Controls.Add(FlyOutHelpuc)
            FlyOutHelp.OwnerControl = Owner
            FlyOutHelp.OptionsBeakPanel.BeakLocation = location
            FlyOutHelp.OptionsBeakPanel.BorderColor = Color.OrangeRed
            FlyOutHelp.OptionsBeakPanel.Opacity = 80
            FlyOutHelp.BorderStyle = BorderStyle.None
            FlyOutHelp.AutoSize = True
            FlyOutHelp.OptionsBeakPanel.BackColor = Color.OrangeRed

            FlyOutHelp.AutoSizeMode = AutoSizeMode.GrowAndShrink
            FlyOutHelp.Options.AnimationType = DevExpress.Utils.Win.PopupToolWindowAnimation.Slide
            ' Removing before adding keeps exactly one MouseLeave handler per owner, however often
            ' FlyHelp is called. Owner must be a Control, or the cast throws and the empty Catch
            ' means no bubble appears.
            RemoveHandler DirectCast(Owner, Control).MouseLeave, AddressOf FlyHelpOwnerMouseLeave
            AddHandler DirectCast(Owner, Control).MouseLeave, AddressOf FlyHelpOwnerMouseLeave
            ' ViaControll anchors the beak to the owner control; any other mode shows it at the
            ' mouse cursor.
            If Mode = FlyOutMode.ViaControll Then
                FlyOutHelp.ShowBeakForm()
            Else
                FlyOutHelp.ShowBeakForm(System.Windows.Forms.Cursor.Position, True)
            End If

        Catch ex As Exception

        End Try

    End Sub
#End Region
#Region "Change realtime binding"
    Sub SetCurrentRowValueViaBinding(bindingsource As BindingSource, Field As String, value As Object)
        Try
            ' Square brackets are stripped from the field name, so "[Total]" and "Total" address
            ' the same column.
            DirectCast(bindingsource.Current, System.Data.DataRowView)(Field.Replace("[", "").Replace("]", "")) = value
        Catch ex As Exception
            ' A field the row lacks is reported; no current row (the POS totals change before a bill is started) and a
            ' value the row refuses (the edit forms write a row's read-only id back to it) stay silent.
            Dim row = TryCast(bindingsource.Current, System.Data.DataRowView)
            If row IsNot Nothing AndAlso Not row.Row.Table.Columns.Contains(Field.Replace("[", "").Replace("]", "")) Then ErrorMessage(ex)

        End Try

    End Sub
    Function GetCurrentRowValueViaBinding(bindingsource As BindingSource, Field As String)
        Try
            ' DBNull reads as 0. A missing current row or column shows the error dialog and
            ' returns Nothing.
            If Not IsDBNull(DirectCast(bindingsource.Current, System.Data.DataRowView)(Field.Replace("[", "").Replace("]", ""))) Then
                Return DirectCast(bindingsource.Current, System.Data.DataRowView)(Field.Replace("[", "").Replace("]", ""))
            Else
                Return 0
            End If

        Catch ex As Exception
            ErrorMessage(ex)

        End Try

    End Function
#End Region
#Region "AlerBedge"
    Sub CreateBedger(playsound As Boolean, ClearAll As Boolean, Negativ As Boolean)
        ' Elements are cleared first, so the manager only ever holds this one badge.
        Startup.AdornerUIManager1.Elements.Clear()
        Startup.AdornerUIManager1.BeginUpdate()

        Dim labelElement As DevExpress.Utils.VisualEffects.Badge = New DevExpress.Utils.VisualEffects.Badge()
        labelElement.TargetElement = Startup.BarButtonItem134
        labelElement.Visible = True

        labelElement.Properties.Location = System.Drawing.ContentAlignment.TopLeft


        If Negativ = True Then
            ' The button's Tag serves as the unread count and must already hold a number. Negativ
            ' decrements it; otherwise it is incremented.
            Startup.BarButtonItem134.Tag -= 1

        Else
            Startup.BarButtonItem134.Tag += 1

        End If
        labelElement.Properties.Text = Startup.BarButtonItem134.Tag
        labelElement.Properties.Offset = New Point(0, 0)
        labelElement.Appearance.BackColor = System.Drawing.Color.Coral
        labelElement.Appearance.ForeColor = System.Drawing.Color.White
        labelElement.Properties.TextMargin = New System.Windows.Forms.Padding(1)
        labelElement.Properties.ImageStretchMargins = New System.Windows.Forms.Padding(1)
        Startup.AdornerUIManager1.Elements.Add(labelElement)

        ' ClearAll, or a count that reaches 0, resets Tag to 0 and hides the badge. Example: Tag 1
        ' with Negativ True gives 0, so no badge shows.
        If ClearAll = True Or Startup.BarButtonItem134.Tag = 0 Then
            Startup.BarButtonItem134.Tag = 0
            labelElement.Visible = False


        End If
        Startup.AdornerUIManager1.EndUpdate()
        If playsound Then
            ' Played in the background from a path relative to the working directory, so the call
            ' returns at once.
            My.Computer.Audio.Play("Agore\message_alert.wav", AudioPlayMode.Background)

        End If
    End Sub
#End Region
#Region "GridMajorProperty"
    Private Sub rowcountchaged(sender As Object, e As EventArgs)
        Dim g As DevExpress.XtraGrid.Views.Grid.GridView = sender
        ' The status bar shows the count for whichever grid changed last.
        Startup.BarStaticItem1.Caption = "Total: " + g.DataRowCount.ToString

        ' Columns are refitted and formats reapplied on every row-count change, so columns added
        ' by a new data source get them too.
        g.BestFitColumns(True)
        Dim F As GridColumn
        For Each F In g.Columns
            If F.ColumnType.ToString = "System.DateTime" Then

                F.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                F.DisplayFormat.FormatString = "dd MMM yy, dddd"
            End If
            If F.ColumnType.ToString = "System.Double" Then
                F.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                F.DisplayFormat.FormatString = "₹ {0:n2}"
                F.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                F.SummaryItem.DisplayFormat = "₹ {0:n2}"
            End If

        Next
    End Sub
    Sub SetPersonallyMessage(txt As String)
        Startup.RightStatus.Visibility = BarItemVisibility.Always
        Startup.RightStatus.Caption = txt
    End Sub
    Private Sub focusedrowchanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        Try
            Dim View As GridView = CType(sender, GridView)

            ' A negative handle means a group or new-item row; focus goes back to the previous
            ' row, or to row 0 if the previous handle was Int32.MinValue (no valid row).
            If e.FocusedRowHandle < 0 Then
                View.FocusedRowHandle = If(e.PrevFocusedRowHandle = Int32.MinValue, 0, e.PrevFocusedRowHandle)

            End If

        Catch ex As Exception
            ' Errors are appended to Setting\log.txt beside the executable; the folder is created
            ' first if missing.
            System.IO.Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath + "\\Setting")
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "======== Globle File========= " + Environment.NewLine + ex.Message.ToString + ex.StackTrace)
        End Try

    End Sub
    Private Sub popupopen(sender As Object, e As ShowingPopupEditFormEventArgs)
        ' Every popup edit form opened from a configured grid is centred, fixed in size and 300
        ' pixels wide.
        e.EditForm.StartPosition = FormStartPosition.CenterParent
        e.EditForm.Width = 300
        e.EditForm.Text = "Update/New"
        e.EditForm.MaximizeBox = False
        e.EditForm.MinimizeBox = False
        e.EditForm.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
    End Sub
    Private Sub DrawForGround(ByVal sender As Object, ByVal e As CustomDrawEventArgs)
        ' Centres the image assuming it is 92 by 23 pixels. "/" is floating-point division, and
        ' the Point conversion rounds to even: for 400 by 200 bounds, x is 154 and y is 88.5,
        ' rounded to 88.
        Dim pt = New Point(e.Bounds.Width / 2 - 92 / 2, e.Bounds.Height / 2 - 23 / 2)
        ' The image is loaded from disk and disposed on every paint.
        Using img As New Bitmap("Images\0.png")
            e.Graphics.DrawImage(img, pt)
        End Using

    End Sub
#End Region
#Region "Encrypt/Decrypt"
    Public Function DecryptString(ByVal Message As String, ByVal passphrase As String) As String
        Dim Results() As Byte
        Dim UTF8 As System.Text.UTF8Encoding = New System.Text.UTF8Encoding()
        Dim HashProvider As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        ' The MD5 hash of the UTF-8 passphrase gives a 16-byte key, used as two-key TripleDES.
        ' Decryption must use the same passphrase, ECB mode and PKCS7 padding as EncryptData.
        Dim TDESKey() As Byte = HashProvider.ComputeHash(UTF8.GetBytes(passphrase))
        Dim TDESAlgorithm As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider()
        TDESAlgorithm.Key = TDESKey
        TDESAlgorithm.Mode = CipherMode.ECB
        TDESAlgorithm.Padding = PaddingMode.PKCS7
        ' Text that isn't valid Base64 throws here, before the Try, so the caller sees the
        ' exception.
        Dim DataToDecrypt() As Byte = Convert.FromBase64String(Message)
        Try
            Dim Decryptor As ICryptoTransform = TDESAlgorithm.CreateDecryptor
            Results = Decryptor.TransformFinalBlock(DataToDecrypt, 0, DataToDecrypt.Length)
        Finally
            ' The cipher and hash objects are cleared even when decryption fails, for example on
            ' bad padding from a wrong passphrase.
            TDESAlgorithm.Clear()
            HashProvider.Clear()
        End Try
        Return UTF8.GetString(Results)
    End Function
    Public Function EncryptData(ByVal Message As String, ByVal passphrase As String) As String
        Dim Results() As Byte
        Dim UTF8 As System.Text.UTF8Encoding = New System.Text.UTF8Encoding()
        Dim HashProvider As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        Dim TDESKey() As Byte = HashProvider.ComputeHash(UTF8.GetBytes(passphrase))
        Dim TDESAlgorithm As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider()
        TDESAlgorithm.Key = TDESKey
        TDESAlgorithm.Mode = CipherMode.ECB
        TDESAlgorithm.Padding = PaddingMode.PKCS7
        ' PKCS7 always adds padding: a 5-byte message grows to one 8-byte block (12 Base64
        ' characters), while an 8-byte message gets a full extra block, giving 16 bytes (24
        ' characters).
        Dim DataToEncrypt() As Byte = UTF8.GetBytes(Message)
        Try
            Dim Encryptor As ICryptoTransform = TDESAlgorithm.CreateEncryptor
            Results = Encryptor.TransformFinalBlock(DataToEncrypt, 0, DataToEncrypt.Length)
        Finally
            TDESAlgorithm.Clear()
            HashProvider.Clear()
        End Try
        Return Convert.ToBase64String(Results)
    End Function


#End Region

End Module
