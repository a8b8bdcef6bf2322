' Stand-in for DevExpress (reports): DevExpress.XtraReports.UI.ReportPrintTool. Print sends the report's
' pages to the printer named in PrinterSettings through WinForms printing; ShowPreviewDialog shows them.
Imports System.Drawing.Printing

Namespace DevExpress.XtraPrinting

    Public Class PrintingSystemBase
        Public Property ShowPrintStatusDialog As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI

    ' The printer the pages go to; none named means the default printer.
    Public Class ReportPrinterSettings
        Public Property PrinterName As String
    End Class

    Public Class ReportPrintTool

        Private ReadOnly _report As XtraReport

        Public Sub New(report As DevExpress.XtraReports.IReport)
            _report = DirectCast(report, XtraReport)
        End Sub

        Public ReadOnly Property PrinterSettings As New ReportPrinterSettings()
        Public ReadOnly Property PrintingSystem As New DevExpress.XtraPrinting.PrintingSystemBase()

        Public Sub Print()
            Using doc = _report.MakePrintDocument(PrinterSettings.PrinterName)
                If Not PrintingSystem.ShowPrintStatusDialog Then doc.PrintController = New StandardPrintController()
                doc.Print()
            End Using
        End Sub

        ''' <summary>
        ''' This preview offers only scrolling and a Print button, unlike DevExpress's preview
        ''' dialog, which also offers zoom, export and search.
        ''' </summary>
        Public Sub ShowPreviewDialog()
            ShowPreviewWindow(Enumerable.Range(0, _report.PageCount).Select(Function(n) CType(_report.RenderImage(n), Image)).ToList(), AddressOf Print)
        End Sub

        ' The pages one under the other, with a button that prints them.
        Friend Shared Sub ShowPreviewWindow(images As List(Of Image), print As Action)
            Using dlg As New Form With {.Text = "Print Preview", .WindowState = FormWindowState.Maximized, .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterScreen, .Size = New Size(900, 700)}
                Dim pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.DimGray}
                For Each img In images
                    pages.Controls.Add(New PictureBox With {.Image = img, .Size = img.Size, .Margin = New Padding(20, 10, 20, 10)})
                Next
                Dim bar As New ToolStrip()
                bar.Items.Add(New ToolStripButton("Print", Nothing, Sub() print()))
                bar.Items.Add(New ToolStripLabel(images.Count & " page(s)"))
                dlg.Controls.Add(pages)
                dlg.Controls.Add(bar)
                dlg.ShowDialog()
            End Using
        End Sub
    End Class

End Namespace
