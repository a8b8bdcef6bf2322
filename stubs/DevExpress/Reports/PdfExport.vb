' Stand-in for DevExpress (reports): the PDF export of XtraReport, written with PDFsharp.
' Fonts come from the machine's TrueType files (PDFsharp's font resolver).
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace DevExpress.XtraReports.UI

    Friend NotInheritable Class PdfExport

        Private Shared _resolverSet As Boolean

        Friend Shared Sub Write(report As XtraReport, stream As Stream)
            SyncLock GetType(PdfExport)
                If Not _resolverSet Then
                    If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New FileFontResolver()
                    _resolverSet = True
                End If
            End SyncLock
            Dim sz = report.PageSize()
            Using doc As New PdfDocument()
                doc.Info.Title = If(report.Name, "Report")
                For Each items In report.Pages
                    Dim page = doc.AddPage()
                    page.Width = XUnit.FromPoint(sz.Width * 0.72)
                    page.Height = XUnit.FromPoint(sz.Height * 0.72)
                    Using g = XGraphics.FromPdfPage(page)
                        g.ScaleTransform(0.72)
                        For Each it In items
                            Select Case it.Kind
                                Case PageItemKind.Text
                                    Dim r As New XRect(it.Bounds.X, it.Bounds.Y, it.Bounds.Width, it.Bounds.Height)
                                    If it.Back.A > 0 Then g.DrawRectangle(New XSolidBrush(XColor.FromArgb(it.Back.ToArgb())), r)
                                    Dim style = If(it.Font.Bold, XFontStyleEx.Bold, XFontStyleEx.Regular)
                                    ' Only bold carries over to the PDF font; italic, underline
                                    ' and strikeout are dropped, whereas DevExpress's PDF export
                                    ' keeps the control's full font style.
                                    Dim f As New XFont(it.Font.FontFamily.Name, it.Font.SizeInPoints / 0.72, style)
                                    Dim fmt As New XStringFormat()
                                    fmt.Alignment = CType(CInt(it.Align) Mod 3, XStringAlignment)
                                    fmt.LineAlignment = CType(CInt(it.Align) \ 3, XLineAlignment)
                                    Dim brush As New XSolidBrush(XColor.FromArgb(it.Color.ToArgb()))
                                    Dim lines = it.Text.Replace(vbCr, "").Split(ControlChars.Lf)
                                    Dim lh = f.GetHeight()
                                    Dim top = r.Y
                                    If lines.Length > 1 Then fmt.LineAlignment = XLineAlignment.Near
                                    For Each l In lines
                                        g.DrawString(l, f, brush, New XRect(r.X, top, r.Width, If(lines.Length > 1, lh, r.Height)), fmt)
                                        top += lh
                                    Next
                                Case PageItemKind.Line
                                    Dim p As New XPen(XColor.FromArgb(it.Color.ToArgb()), it.Width)
                                    If it.Vertical Then
                                        Dim x = it.Bounds.Left + it.Bounds.Width / 2
                                        g.DrawLine(p, x, it.Bounds.Top, x, it.Bounds.Bottom)
                                    Else
                                        Dim y = it.Bounds.Top + it.Bounds.Height / 2
                                        g.DrawLine(p, it.Bounds.Left, y, it.Bounds.Right, y)
                                    End If
                                Case PageItemKind.Picture
                                    Dim ms As New MemoryStream()
                                    it.Image.Save(ms, Imaging.ImageFormat.Png)
                                    ms.Position = 0
                                    Using img = XImage.FromStream(ms)
                                        g.DrawImage(img, it.Bounds.X, it.Bounds.Y, it.Bounds.Width, it.Bounds.Height)
                                    End Using
                            End Select
                        Next
                    End Using
                Next
                doc.Save(stream, False)
            End Using
        End Sub

        ' Finds a TrueType file for each family: the Windows fonts folder, else the usual Linux folders
        ' (DejaVu Sans where the family is not there).
        Private Class FileFontResolver
            Implements IFontResolver

            Private Shared Function Folders() As IEnumerable(Of String)
                Return {Environment.GetFolderPath(Environment.SpecialFolder.Fonts), "/usr/share/fonts", "/usr/local/share/fonts"}.Where(Function(d) Not String.IsNullOrEmpty(d) AndAlso Directory.Exists(d))
            End Function

            Private Shared Function Find(pattern As String) As String
                For Each d In Folders()
                    Dim hit = Directory.GetFiles(d, pattern, SearchOption.AllDirectories).FirstOrDefault()
                    If hit IsNot Nothing Then Return hit
                Next
                Return Nothing
            End Function

            Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
                Dim baseName = familyName.Replace(" ", "")
                Dim file = If(bold, Find(baseName & "bd.ttf"), Find(baseName & ".ttf"))
                If file Is Nothing Then file = If(bold, Find(baseName & "-Bold.ttf"), Find(baseName & "-Regular.ttf"))
                If file Is Nothing Then file = If(bold, Find("DejaVuSans-Bold.ttf"), Find("DejaVuSans.ttf"))
                If file Is Nothing Then file = Find("*.ttf")
                Return New FontResolverInfo(file)
            End Function

            Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
                Return File.ReadAllBytes(faceName)
            End Function
        End Class

    End Class

End Namespace
