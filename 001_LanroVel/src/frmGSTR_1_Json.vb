Imports DevExpress.Spreadsheet
Public Class frmGSTR_1_Json
    ''' <summary>
    ''' Holds the path returned by SaveFile. An empty value means no path was chosen and the form
    ''' closes. Otherwise the path is handed to frmActions when the OK button closes the form.
    ''' </summary>
    Dim Saving As String = ""
    ''' <summary>
    ''' This must be an English full month name. The fp period parses XMonth &amp; " " &amp; XYear
    ''' with "MMMM yyyy" under the invariant culture, so "March" yields a period beginning "03". The
    ''' same text is also passed as a query parameter and compared with Sale_Invoices.Month.
    ''' </summary>
    Dim XMonth As String
    Dim XYear As Integer
    ''' <summary>
    ''' The value "Excel" sends Shown to the spreadsheet export. Any other value, including Nothing,
    ''' takes the JSON export path.
    ''' </summary>
    Dim Xmode As String
    ''' <summary>
    ''' Enabled at the end of a successful export. It closes this form first, then opens frmActions
    ''' with the saved file path.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
        Child(New frmActions(Saving), False)
    End Sub
    ''' <summary>
    ''' The period and mode are stored before InitializeComponent. The Shown handler reads them once
    ''' the form is displayed.
    ''' </summary>
    Public Sub New(ByVal XMonthi As String, ByVal XYeari As Integer, ByVal modex As String)
        XMonth = XMonthi
        XYear = XYeari
        Xmode = modex
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Newtonsoft writes each property under its own name, so these names are the JSON keys.
    ''' Renaming a property changes the output file.
    ''' </summary>
    Public Class ItmDet
        Public Property txval As Double
        Public Property rt As Double
        Public Property camt As Double
        Public Property samt As Double
        Public Property csamt As Double
        Public Property iamt As Double
    End Class
    ''' <summary>
    ''' The num field is the item's position within its invoice. The builders in this form number
    ''' items from 1.
    ''' </summary>
    Public Class Itm
        Public Property num As Integer
        Public Property itm_det As ItmDet
    End Class
    Public Class Inv
        Public Property inum As String
        Public Property idt As String
        Public Property val As Double
        Public Property pos As String
        Public Property rchrg As String
        Public Property cfs As String
        Public Property itms As IList(Of Itm)
        Public Property inv_typ As String
    End Class
    Public Class B2b
        Public Property ctin As String
        Public Property inv As List(Of Inv)
    End Class
    Public Class Datum
        Public Property num As Integer
        Public Property hsn_sc As String
        Public Property desc As String
        Public Property uqc As String
        Public Property qty As Double
        Public Property val As Double
        Public Property txval As Double
        Public Property iamt As Double
        Public Property camt As Double
        Public Property samt As Double
        Public Property csamt As Double
    End Class
    Public Class Hsn
        Public Property data As List(Of Datum)
    End Class

    ''' <summary>
    ''' This is one B2CL group per place of supply. pos receives the state Tin, and Inv is
    ''' serialized under the key "Inv", with its case kept as declared.
    ''' </summary>
    Public Class B2cl
        Public Property pos As String
        Public Property Inv As List(Of Invl)
    End Class

    ''' <summary>
    ''' This is one invoice within a B2CL group. idt receives Invoice_Date as text and val receives
    ''' the invoice's Grand_Total.
    ''' </summary>
    Public Class Invl
        Public Property inum As String
        Public Property idt As String
        Public Property val As Double
        Public Property itms As List(Of itml)
    End Class
    Public Class itml
        Public Property num As Integer
        Public Property itm_det As Itm_Det1
    End Class
    ''' <summary>
    ''' Only the taxable value, combined rate, IGST amount and cess are carried per item. No central
    ''' or state tax amounts are stored here.
    ''' </summary>
    Public Class Itm_Det1
        Public Property txval As Double
        Public Property rt As Double
        Public Property iamt As Double
        Public Property csamt As Double
    End Class
    ''' <summary>
    ''' This is the root object passed to JsonConvert. Because the serializer ignores nulls, any
    ''' list left unset here is omitted from the file entirely.
    ''' </summary>
    Public Class CompanyInfo
        Public Property gstin As String
        Public Property fp As String
        Public Property gt As Double
        Public Property cur_gt As Double
        Public Property version As String
        Public Property hash As String
        Public Property b2b As List(Of B2b)
        Public Property b2cl As List(Of B2cl)
        Public Property b2cs As List(Of B2cs)
        Public Property hsn As Hsn
    End Class

    Public Class B2cs
        Public Property sply_ty As String
        Public Property pos As String
        Public Property typ As String
        Public Property txval As Double
        Public Property rt As Double
        Public Property iamt As Double
        Public Property camt As Double
        Public Property samt As Double
        Public Property csamt As Double
    End Class

    Private iSummary As New List(Of Summary)
    ''' <summary>
    ''' Totals other than the count are declared Integer. Any Double assigned to them is converted
    ''' to a whole number.
    ''' </summary>
    Public Class Summary
        Public Property SectionName As String
        Public Property NoOfInvoice As Integer
        Public Property TotalCenteralText As Integer
        Public Property TotalState_UT_Tax As Integer
        Public Property TotalIntegretedTax As Integer
        Public Property TotalCess As Integer
        Public Property TotalTaxableValue As Integer
        Public Property TotalValue As Integer
        Public Property TotalTax As Integer
    End Class

    ''' <summary>
    ''' The b2cl builders query through this context. Each LINQ query runs when its For Each
    ''' enumerates it, not where it is declared.
    ''' </summary>
    Private DataClass As New DataClasses1DataContext
    ''' <summary>
    ''' There is one workbook per form instance. function_b2cl_excel writes into its third sheet,
    ''' and GSTR_1_Excel saves the whole workbook or that single sheet.
    ''' </summary>
    Dim workbook As New Workbook()
    Dim worksheet As Worksheet
    ''' <summary>
    ''' Sheets are added until the workbook has at least three, and the third (index 2) is returned.
    ''' Once three exist, later calls add nothing and keep returning the same sheet, so calling it
    ''' per row is harmless.
    ''' </summary>
    Private Function B2clSheet() As Worksheet
        Do While workbook.Worksheets.Count < 3
            workbook.Worksheets.Add()
        Loop
        Return workbook.Worksheets(2)
    End Function
    ''' <summary>
    ''' Reads GridView1's cell at row handle pos and column col. Any exception, for example a
    ''' missing column, yields 0 instead.
    ''' </summary>
    Public Function Gs(ByVal col As String, ByVal pos As Integer)
        Try
            Return GridView1.GetRowCellValue(pos, col)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Returns the computed value of the column's first summary item. A column without any summary
    ''' item throws here.
    ''' </summary>
    Public Function G(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Dim sum As DevExpress.XtraGrid.GridSummaryItem
        sum = col.Summary.Item(0)
        Return sum.SummaryValue
    End Function
    ''' <summary>
    ''' GridControl1 is pushed behind the other controls. Each time the grid's row count changes,
    ''' every column's summary type is reset to Sum, and any failure during that reset is swallowed.
    ''' </summary>
    Private Sub frmGSTR_3_B_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridControl1.SendToBack()
        AddHandler GridView1.RowCountChanged,
                        Sub()
                            Try
                                For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                                    col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                                Next
                            Catch ex As Exception
                            End Try
                        End Sub
    End Sub

    ''' <summary>
    ''' Excel mode hands off to GSTR_1_Excel and stops. Otherwise the user picks a .json target,
    ''' whose default name is "GSTR_1 - " plus today's date in "dd MMMM yyyy" form.
    ''' </summary>
    Private Sub frmGSTR_3_B_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If Xmode = "Excel" Then
            GSTR_1_Excel()
            Return
        End If
        Dim FileNames = "GSTR_1"
        Saving = SaveFile(".json", FileNames & " - " & Now.ToString("dd MMMM yyyy"))
        If Saving = "" Then
            Me.Close()
            Exit Sub
        End If
        ' The animation path is relative, so it resolves against the process's current directory.
        PictureEdit1.Image = Image.FromFile("Images\GSTR_1\" & FileNames & ".gif")
        ' The export runs on a pool thread and is not awaited, so Shown returns at once. Every
        ' control update below goes through Invoke because the controls belong to the UI thread.
        Dim task = System.Threading.Tasks.Task.Run(
            Sub()
                Try
                    ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 20))
                    ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 30))
                    ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 50))
                    ' Fill is marshalled to the UI thread along with the parameter setup, so the
                    ' query itself blocks the UI while it runs. Parameters are bound by position:
                    ' company code, month name, year.
                    Me.Invoke(New Action(
                                  Sub()
                                      DB_GroupBy_GSTTin.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                      DB_GroupBy_GSTTin.Queries(0).Parameters(0).Value = _CompanyCode
                                      DB_GroupBy_GSTTin.Queries(0).Parameters(1).Value = XMonth
                                      DB_GroupBy_GSTTin.Queries(0).Parameters(2).Value = XYear
                                      DB_GroupBy_GSTTin.Fill()
                                  End Sub))
                    ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 60))
                    Me.Invoke(New Action(
                                  Sub()
                                      ' Same binding as the grouped source, with the company's
                                      ' state as a fourth positional parameter.
                                      SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                      SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
                                      SqlDataSource1.Queries(0).Parameters(1).Value = XMonth
                                      SqlDataSource1.Queries(0).Parameters(2).Value = XYear
                                      SqlDataSource1.Queries(0).Parameters(3).Value = _CompanyState
                                      SqlDataSource1.Fill()
                                  End Sub))
                    ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 70))
                    ' The return's JSON: the company, its period (MMyyyy) and the turnover asked for
                    ' before, with the B2CL section; sections not built are left out.
                    IO.File.WriteAllText(Saving, Newtonsoft.Json.JsonConvert.SerializeObject(New CompanyInfo With {
                        .gstin = _CompanyGSTTin, .fp = Date.ParseExact(XMonth & " " & XYear, "MMMM yyyy", Globalization.CultureInfo.InvariantCulture).ToString("MMyyyy"),
                        .gt = _CompanyAnualTurnOver, .cur_gt = _companyQuartlyTurnOver, .b2cl = function_b2cl()},
                        New Newtonsoft.Json.JsonSerializerSettings With {.NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore}))
                    ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 95))

                    ' The old animation is disposed only after the ok image is assigned. This
                    ' releases its resources without ever leaving the control with a disposed
                    ' image.
                    PictureEdit1.Invoke(New Action(
                    Sub()
                        Dim oldImage As Image = PictureEdit1.Image
                        PictureEdit1.Image = Image.FromFile("Images\ok\ok.gif")
                        If oldImage IsNot Nothing Then oldImage.Dispose()
                        ProgressBarControl1.EditValue = 100
                        SimpleButton1.Enabled = True
                        SimpleButton1.Text = "OK"
                        My.Computer.Audio.Play("Agore\complete.wav", AudioPlayMode.Background)
                    End Sub))
                Catch ex As Exception
                    ' Shown on the UI thread. Progress stays where it stopped and the success
                    ' steps above are skipped.
                    Me.Invoke(New Action(Sub() ErrorMessage(ex)))
                End Try
            End Sub)

    End Sub

    ''' <summary>
    ''' EditRecordInvoiceID equal to "csv" selects a .zip target. Any other value selects .xlsx.
    ''' Both default names follow the JSON path's pattern.
    ''' </summary>
    Public Sub GSTR_1_Excel()
        Dim FileNames = "GSTR_1"
        If EditRecordInvoiceID = "csv" Then
            Saving = SaveFile(".zip", FileNames & " - " & Now.ToString("dd MMMM yyyy"))
        Else
            Saving = SaveFile(".xlsx", FileNames & " - " & Now.ToString("dd MMMM yyyy"))
        End If
        If Saving = "" Then
            Me.Close()
            Exit Sub
        End If
        PictureEdit1.Image = Image.FromFile("Images\GSTR_1\" & FileNames & ".gif")
        ' The same background pattern as the JSON export: fills are marshalled to the UI thread,
        ' and the workbook is built and saved on the pool thread.
        Dim task = System.Threading.Tasks.Task.Run(
           Sub()
               Try
               ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 20))
               ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 30))
               Me.Invoke(New Action(
                             Sub()
                                 DB_GroupBy_GSTTin.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                 DB_GroupBy_GSTTin.Queries(0).Parameters(0).Value = _CompanyCode
                                 DB_GroupBy_GSTTin.Queries(0).Parameters(1).Value = XMonth
                                 DB_GroupBy_GSTTin.Queries(0).Parameters(2).Value = XYear
                                 DB_GroupBy_GSTTin.Fill()
                             End Sub))
               ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 60))
               Me.Invoke(New Action(
                             Sub()
                                 SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                 SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
                                 SqlDataSource1.Queries(0).Parameters(1).Value = XMonth
                                 SqlDataSource1.Queries(0).Parameters(2).Value = XYear
                                 SqlDataSource1.Queries(0).Parameters(3).Value = _CompanyState
                                 SqlDataSource1.Fill()
                             End Sub))
               ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 70))

               SqlDataSource1.Queries(0).Name = "B2CL"

               ' The list returned by function_b2cl_excel is discarded. Only the rows it writes
               ' into the third sheet reach the saved file.
               worksheet = B2clSheet()
               function_b2cl_excel()
               ' .xlsx takes the whole workbook; the .zip holds that sheet as CSV.
               If EditRecordInvoiceID = "csv" Then
                   ' The CSV format stores a single sheet, so the B2CL sheet is made active before
                   ' saving.
                   workbook.Worksheets.ActiveWorksheet = worksheet
                   ' Both resources belong to one Using. The entry stream is disposed before the
                   ' archive, so the CSV bytes are complete when the archive writes its directory
                   ' and closes the file.
                   Using zip As New IO.Compression.ZipArchive(IO.File.Create(Saving), IO.Compression.ZipArchiveMode.Create), csv = zip.CreateEntry("b2cl.csv").Open()
                       workbook.SaveDocument(csv, DevExpress.Spreadsheet.DocumentFormat.Csv)
                   End Using
               Else
                   workbook.SaveDocument(Saving, DevExpress.Spreadsheet.DocumentFormat.Xlsx)
               End If
               ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 80))
               ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 90))
               ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 95))
               ProgressBarControl1.Invoke(New Action(Sub() ProgressBarControl1.EditValue = 98))

               PictureEdit1.Invoke(New Action(
               Sub()
                   Dim oldImage As Image = PictureEdit1.Image
                   PictureEdit1.Image = Image.FromFile("Images\ok\ok.gif")
                   If oldImage IsNot Nothing Then oldImage.Dispose()
                   ProgressBarControl1.EditValue = 100
                   SimpleButton1.Enabled = True
                   SimpleButton1.Text = "OK"
                   My.Computer.Audio.Play("Agore\complete.wav", AudioPlayMode.Background)
               End Sub))
               Catch ex As Exception
                   Me.Invoke(New Action(Sub() ErrorMessage(ex)))
               End Try
           End Sub)

    End Sub
    ''' <summary>
    ''' Builds the same B2cl groups as function_b2cl and also writes one row per invoice into the
    ''' third sheet, in columns A to G. Because iRow is incremented before each write, the first
    ''' invoice lands on row 5, leaving rows 1 to 4 untouched.
    ''' </summary>
    Public Function function_b2cl_excel()
        Dim iRow = 4
        ' Grouping covers only invoices above 250000, so every state yields a B2cl entry with at
        ' least one invoice.
        Dim list = From i In DataClass.Sale_Invoices
                   Join o In DataClass.linqBusinesses
                   On i.Business_Name Equals o.id
                   Join S In DataClass.Stbltates
                   On o.State Equals S.State
                   Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth And i.Total_Taxable > 250000
                   Group By GroupState = S.Tin Into GroupStateCount = Group, Count()

        Dim b2clList As New List(Of B2cl)
        For Each m In list

            ' A separate query runs for each state group. It repeats the group filter and adds the
            ' state Tin, so each group holds only the invoices counted in it.
            Dim invoices = From i In DataClass.Sale_Invoices
                       Join o In DataClass.linqBusinesses
                       On i.Business_Name Equals o.id
                       Join S In DataClass.Stbltates
                       On o.State Equals S.State
                       Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth And i.Total_Taxable > 250000 And S.Tin = m.GroupState
                       Select linqBusinesses = o, Sale_Invoices = i

            Dim invlList As New List(Of Invl)
            For Each dc In invoices
                ' Items are matched to the invoice by Invoice_Code equal to the invoice's id. Item
                ' order is whatever the query returns, since no ordering is applied.
                Dim itm = From i In DataClass.Sale_Invoice_Item_Lists
                          Where i.Invoice_Code = dc.Sale_Invoices.id
                          Select i

                Dim itmlList As New List(Of itml)
                Dim k = 0
                ' rate is reset for each invoice, so a rate from one invoice never carries into
                ' the next.
                Dim rate As Double = 0
                For Each op In itm
                    k += 1
                    ' rt is the GST rate: a line carries IGST or SGST and CGST, so SGST 9 and
                    ' CGST 9 give 18, as IGST 18 does. The cess is reported in csamt only.
                    itmlList.Add(New itml With {.num = k,
                                                  .itm_det = New Itm_Det1 With {
                                                      .txval = op.Taxable_Values,
                                                      .rt = op.IGST + op.SGST + op.CGST,
                                                      .csamt = op.CESS_Amt_,
                                                      .iamt = op.IGST_Amt_
                                       }
                              })
                    rate = op.IGST + op.SGST + op.CGST
                Next

                iRow += 1
                ' This returns the same third sheet on every call, so all rows go to one sheet.
                worksheet = B2clSheet()
                worksheet.Cells("A" & iRow.ToString).Value = dc.Sale_Invoices.Invoice_ID
                ' The date is written as text in the current culture's default date format, not as
                ' a spreadsheet date value.
                worksheet.Cells("B" & iRow.ToString).Value = dc.Sale_Invoices.Invoice_Date.ToString

                ' Format rounds to two decimals and Val parses the result back to a number. For
                ' example, 1234.567 becomes "1234.57" and then 1234.57.
                worksheet.Cells("C" & iRow.ToString).Value = Val(Format(dc.Sale_Invoices.Grand_Total, "0.00"))
                ' Column D holds the group's state Tin, which is the same value used as pos in the
                ' B2cl object.
                worksheet.Cells("D" & iRow.ToString).Value = m.GroupState
                ' rate holds the GST rate of the invoice's last item only, and stays 0 when the
                ' invoice has no items.
                worksheet.Cells("E" & iRow.ToString).Value = rate

                worksheet.Cells("F" & iRow.ToString).Value = Val(Format(dc.Sale_Invoices.Total_Taxable, "0.00"))
                worksheet.Cells("G" & iRow.ToString).Value = Val(Format(dc.Sale_Invoices.Total_CESS, "0.00"))

                ' The JSON-shaped invoice is built with its item list, just as in function_b2cl,
                ' even though only the sheet rows are saved by the Excel path.
                invlList.Add(New Invl With {.inum = dc.Sale_Invoices.Invoice_ID,
                              .idt = dc.Sale_Invoices.Invoice_Date,
                              .val = dc.Sale_Invoices.Grand_Total,
                              .itms = itmlList
                     })
            Next
            b2clList.Add(New B2cl With {.pos = m.GroupState,
                   .Inv = invlList
                    })
        Next

        Return b2clList
    End Function
    ''' <summary>
    ''' Groups the period's invoices by state Tin and returns a B2cl per state, each listing its
    ''' invoices and their numbered items. This list becomes the b2cl section of the JSON file.
    ''' </summary>
    Public Function function_b2cl()
        Dim list = From i In DataClass.Sale_Invoices
                   Join o In DataClass.linqBusinesses
                   On i.Business_Name Equals o.id
                   Join S In DataClass.Stbltates
                   On o.State Equals S.State
                   Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth And i.Total_Taxable > 250000
                   Group By GroupState = S.Tin Into GroupStateCount = Group, Count()

        Dim b2clList As New List(Of B2cl)
        For Each m In list

            ' One query per state group. It filters by the group's Tin plus the same company,
            ' period and above-250000 taxable condition used for grouping.
            Dim invoices = From i In DataClass.Sale_Invoices
                       Join o In DataClass.linqBusinesses
                       On i.Business_Name Equals o.id
                       Join S In DataClass.Stbltates
                       On o.State Equals S.State
                       Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth And i.Total_Taxable > 250000 And S.Tin = m.GroupState
                       Select linqBusinesses = o, Sale_Invoices = i

            Dim invlList As New List(Of Invl)
            For Each dc In invoices
                Dim itm = From i In DataClass.Sale_Invoice_Item_Lists
                          Where i.Invoice_Code = dc.Sale_Invoices.id
                          Select i

                Dim itmlList As New List(Of itml)
                ' k restarts for each invoice, so an invoice with three items gets num 1, 2 and 3.
                Dim k = 0
                For Each op In itm
                    k += 1
                    ' The combined rate is computed the same way as in the Excel builder. iamt
                    ' carries only the IGST amount for each item.
                    itmlList.Add(New itml With {.num = k,
                                                  .itm_det = New Itm_Det1 With {
                                                      .txval = op.Taxable_Values,
                                                      .rt = op.IGST + op.SGST + op.CGST,
                                                      .csamt = op.CESS_Amt_,
                                                      .iamt = op.IGST_Amt_
                                       }
                              })

                Next

                ' inum and val come directly from the invoice header, not from a total of its
                ' items.
                invlList.Add(New Invl With {.inum = dc.Sale_Invoices.Invoice_ID,
                              .idt = dc.Sale_Invoices.Invoice_Date,
                              .val = dc.Sale_Invoices.Grand_Total,
                              .itms = itmlList
                     })
            Next

            b2clList.Add(New B2cl With {
                   .pos = m.GroupState,
                   .Inv = invlList
                    })
        Next
        Return b2clList
    End Function

    ''' <summary>
    ''' Looks up the column by name and returns its first summary value. A missing column or missing
    ''' summary item yields 0.
    ''' </summary>
    Public Function G(ByVal col As String)
        Dim sum As DevExpress.XtraGrid.GridSummaryItem
        Try
            sum = GridView1.Columns.Item(col).Summary.Item(0)
            Return sum.SummaryValue
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Ctrl+X closes the form.
    ''' </summary>
    Private Sub frmGSTR_1_Json_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Failures are appended to Setting\log.txt under the startup path. The appended text
            ' is the exception text followed by the stack trace from its last letter "c" onward.
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "GSTR_1_Json MyBase.KeyDown " & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
