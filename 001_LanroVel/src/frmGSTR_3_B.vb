Imports DevExpress.XtraBars
Public Class frmGSTR_3_B
    ''' <summary>
    ''' Path chosen in the Shown handler; it stays empty when the save dialog is cancelled, and it
    ''' is passed on to frmActions when the form closes.
    ''' </summary>
    Dim Saving As String = ""
    ''' <summary>
    ''' XMonth and XYear are kept from the constructor so that DB_Purchase can query the same period
    ''' later.
    ''' </summary>
    Dim XMonth As String
    Dim XYear As Integer
    ''' <summary>
    ''' The background job in Shown enables this button once the export finishes, so the saved path
    ''' is normally set by the time frmActions receives it.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
        Child(New frmActions(Saving), False)
    End Sub
    ''' <summary>
    ''' The month and year are stored before InitializeComponent, and the sale data source is filled
    ''' right away, so the grid already holds sale rows when the form loads.
    ''' </summary>
    Sub New(XMonthi As String, XYeari As Integer)
        XMonth = XMonthi
        XYear = XYeari
        InitializeComponent()
        db_sale_invoice.Connection.ConnectionString = "XpoProvider=MSSqlServer;" &
                                                    My.Settings.DrateNex_OfficeConnectionString
        ' The sale query takes company code, month, year in that order; the purchase query in
        ' DB_Purchase takes year before month.
        db_sale_invoice.Queries(0).Parameters(0).Value = _CompanyCode
        db_sale_invoice.Queries(0).Parameters(1).Value = XMonthi
        db_sale_invoice.Queries(0).Parameters(2).Value = XYeari
        db_sale_invoice.Fill()
    End Sub
    ''' <summary>
    ''' Returns the first summary value of the named column, or 0 when the lookup throws, for
    ''' example when the column does not exist or has no summary item.
    ''' </summary>
    Function G(col As String)
        Try
            Return GridView1.Columns(col).Summary.Item(0).SummaryValue
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Unlike the string overload, this one lets any exception reach the caller.
    ''' </summary>
    Function G(col As DevExpress.XtraGrid.Columns.GridColumn)
        Return col.Summary.Item(0).SummaryValue
    End Function
    ''' <summary>
    ''' The grid is kept behind the other controls, probably because only the export needs it.
    ''' </summary>
    Private Sub frmGSTR_3_B_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridControl1.Visible = True
        GridControl1.SendToBack()
        ' Every time the row count changes, each column gets a Sum summary, so columns regenerated
        ' after DB_Purchase rebinds the grid also get totals; errors are ignored.
        AddHandler GridView1.RowCountChanged, Sub()
                                                  Try
                                                      Dim d As DevExpress.XtraGrid.Columns.GridColumn
                                                      For Each d In GridView1.Columns
                                                          d.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                                                      Next
                                                  Catch
                                                  End Try
                                              End Sub
    End Sub
    Private Sub frmGSTR_3_B_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Dim extension As String = ".xlsx"
        Dim FileName = "GSTR_3_B"
        ' The suggested file name is the report name followed by today's date in "dd MMMM yyyy"
        ' form.
        Saving = SaveFile(extension, FileName & " - " & Now.ToString("dd MMMM yyyy"))
        ' An empty result is treated as a cancel, so the form closes without exporting anything.
        If Saving = "" Then
            Me.Close()
            Exit Sub
        End If
        PictureEdit1.Image = Image.FromFile("Images\GSTR_3_B\" & FileName & ".gif")
        ' The work runs on a task so the form can repaint, and every control access goes through
        ' Invoke.
        Dim BGT As Task = Task.Run(Sub()
                                       Try
                                           Me.Invoke(Sub() ProgressBarControl1.EditValue = 10)
                                           Me.Invoke(Sub() ProgressBarControl1.EditValue = 20)
                                           Me.Invoke(Sub() ProgressBarControl1.EditValue = 30)
                                           Me.Invoke(Sub() ProgressBarControl1.EditValue = 40)
                                           ' The sale grid is written to the file, then
                                           ' DB_Purchase rebinds the grid, so both run through
                                           ' Invoke on the UI thread; the progress values before
                                           ' them are fixed steps, not measured.
                                           Me.Invoke(Sub()
                                                         GridView1.ExportToXlsx(Saving)
                                                         DB_Purchase()
                                                         ProgressBarControl1.EditValue = 80
                                                     End Sub)
                                           Me.Invoke(Sub()
                                                         Try
                                                             ' The earlier image is disposed only after the new
                                                             ' one is assigned, so the control never holds a
                                                             ' disposed image.
                                                             Dim oldImage As Image = PictureEdit1.Image
                                                             PictureEdit1.Image = Image.FromFile("Images\ok\ok.gif")
                                                             If oldImage IsNot Nothing Then oldImage.Dispose()
                                                             ProgressBarControl1.EditValue = 100
                                                             SimpleButton1.Enabled = True
                                                             SimpleButton1.Text = "OK"
                                                             My.Computer.Audio.Play("Agore\complete.wav", AudioPlayMode.Background)
                                                         Catch ex As Exception
                                                             ProgressBarControl1.EditValue = 100
                                                             SimpleButton1.Enabled = True
                                                             SimpleButton1.Text = "OK"
                                                             ErrorMessage(ex)
                                                         End Try
                                                     End Sub)
                                       Catch ex As Exception
                                           ' Any failure in the earlier steps, including the
                                           ' export, shows the error and closes the form.
                                           Me.Invoke(Sub()
                                                         ErrorMessage(ex)
                                                         Me.Close()
                                                     End Sub)
                                       End Try
                                   End Sub)
    End Sub
    ''' <summary>
    ''' Clearing the columns first lets the grid build its columns from the purchase table instead
    ''' of keeping the sale columns.
    ''' </summary>
    Sub DB_Purchase()
        GridView1.Columns.Clear()
        GridControl1.DataSource = db_purchase_Invoice
        GridControl1.DataMember = "Purchase Invoice"
        db_purchase_Invoice.Connection.ConnectionString = "XpoProvider=MSSqlServer;" &
                                                    My.Settings.DrateNex_OfficeConnectionString
        db_purchase_Invoice.Queries(0).Parameters(0).Value = _CompanyCode
        db_purchase_Invoice.Queries(0).Parameters(1).Value = XYear
        db_purchase_Invoice.Queries(0).Parameters(2).Value = XMonth
        db_purchase_Invoice.Fill()
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Ctrl+X closes the form.
    ''' </summary>
    Private Sub frmGSTR_3_B_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True Then
                If e.KeyCode = Keys.X Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Writes the exception text to Setting\log.txt, followed by the part of the stack
            ' trace that starts at its last "c".
            System.IO.File.AppendAllText(Application.StartupPath() & "\\Setting\\log.txt", Environment.NewLine & "GSTR_3_B MyBase.KeyDown " _
                                         & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
