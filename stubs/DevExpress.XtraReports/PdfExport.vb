' Part of the DevExpress XtraReports stand-in (not the real product): XtraReport.ExportToPdf.
' Writes the rendered pages through PDFsharp 6.2.4 (NuGet, MIT). PDFsharp reads its fonts through
' a font resolver; this one reads the DejaVu TrueType fonts (Debian package fonts-dejavu-core).

Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Friend Module PdfExport

        Private ReadOnly InitLock As New Object()

        ''' <summary>Writes the pages as a PDF document; the stream stays open.</summary>
        Sub Write(pages As List(Of RenderedPage), stream As Stream)
            SyncLock InitLock
                If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New DejaVuFontResolver()
            End SyncLock
            Dim doc As New PdfDocument()
            For Each page As RenderedPage In pages
                Dim pdfPage As PdfPage = doc.AddPage()
                pdfPage.Width = XUnit.FromPoint(RenderedPage.Width * 0.72)
                pdfPage.Height = XUnit.FromPoint(RenderedPage.Height * 0.72)
                Using gfx As XGraphics = XGraphics.FromPdfPage(pdfPage)
                    For Each it As RenderedItem In page.Items
                        If it.Text <> "" Then DrawItem(gfx, it)
                    Next
                End Using
            Next
            doc.Save(stream, False)
        End Sub

        ''' <summary>Draws the item's text word-wrapped in its bounds (points = 0.72 x 1/100 inch).</summary>
        Private Sub DrawItem(gfx As XGraphics, it As RenderedItem)
            ' Masking the style with 3 keeps only Bold and Italic, so underlined or struck-out
            ' text comes out plain here, while the DevExpress PDF export keeps those styles.
            Dim font As New XFont(it.Font.FontFamily.Name, it.Font.SizeInPoints, CType(CInt(it.Font.Style) And 3, XFontStyleEx))
            Dim r As Drawing.RectangleF = it.TextBounds
            Dim x As Double = r.X * 0.72, y As Double = r.Y * 0.72, w As Double = r.Width * 0.72, h As Double = r.Height * 0.72
            Dim lines As New List(Of String)
            For Each para As String In it.Text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).TrimEnd(ControlChars.Lf).Split(ControlChars.Lf)
                lines.AddRange(Wrap(gfx, para, font, w))
            Next
            Dim lineHeight As Double = font.GetHeight()
            Dim name As String = it.Alignment.ToString()
            Dim top As Double = y
            If name.StartsWith("Middle") Then top = y + (h - lines.Count * lineHeight) / 2
            If name.StartsWith("Bottom") Then top = y + h - lines.Count * lineHeight
            For i As Integer = 0 To lines.Count - 1
                Dim lineWidth As Double = gfx.MeasureString(lines(i), font).Width
                Dim left As Double = x
                If name.EndsWith("Center") Then left = x + (w - lineWidth) / 2
                If name.EndsWith("Right") Then left = x + w - lineWidth
                ' Every line is drawn in black, and only text reaches the page; the DevExpress
                ' export also draws control borders, back colours and fore colours.
                gfx.DrawString(lines(i), font, XBrushes.Black, New XPoint(left, top + i * lineHeight), XStringFormats.TopLeft)
            Next
        End Sub

        ''' <summary>Splits a paragraph into lines that fit the width, breaking between words.</summary>
        Private Function Wrap(gfx As XGraphics, para As String, font As XFont, width As Double) As List(Of String)
            Dim lines As New List(Of String)
            Dim line As String = ""
            For Each word As String In para.Split(" "c)
                Dim candidate As String = If(line = "", word, line & " " & word)
                If line <> "" AndAlso gfx.MeasureString(candidate, font).Width > width Then
                    lines.Add(line)
                    line = word
                Else
                    line = candidate
                End If
            Next
            lines.Add(line)
            Return lines
        End Function

        ''' <summary>
        ''' Maps font families to the DejaVu faces: serif families (Times, Georgia, ...) to DejaVu Serif,
        ''' fixed-width ones to DejaVu Sans Mono, all others to DejaVu Sans. A missing bold or italic face
        ''' is simulated from the regular one.
        ''' </summary>
        Private Class DejaVuFontResolver
            Implements IFontResolver

            Private ReadOnly _files As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

            Public Sub New()
                For Each folder As String In {"/usr/share/fonts", "/usr/local/share/fonts", Environment.GetFolderPath(Environment.SpecialFolder.Fonts)}
                    If String.IsNullOrEmpty(folder) OrElse Not Directory.Exists(folder) Then Continue For
                    For Each f As String In Directory.GetFiles(folder, "DejaVu*.ttf", SearchOption.AllDirectories)
                        Dim face As String = Path.GetFileNameWithoutExtension(f)
                        If Not _files.ContainsKey(face) Then _files(face) = f
                    Next
                Next
                If _files.Count = 0 Then
                    Throw New InvalidOperationException("ExportToPdf needs the DejaVu TrueType fonts (Debian package fonts-dejavu-core); none were found.")
                End If
            End Sub

            ''' <summary>
            ''' Every family is mapped to one of the DejaVu faces, so the PDF never carries the font
            ''' the control names, unlike the DevExpress export, which embeds the requested font.
            ''' </summary>
            Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
                Dim family As String = "DejaVuSans"
                Dim lower As String = familyName.ToLowerInvariant()
                If lower.Contains("times") OrElse lower.Contains("georgia") OrElse lower.Contains("roman") OrElse (lower.Contains("serif") AndAlso Not lower.Contains("sans")) Then family = "DejaVuSerif"
                If lower.Contains("mono") OrElse lower.Contains("courier") OrElse lower.Contains("consolas") Then family = "DejaVuSansMono"
                Dim suffix As String = If(bold, "Bold", "") & If(italic, If(family = "DejaVuSerif", "Italic", "Oblique"), "")
                Dim styled As String = If(suffix = "", family, family & "-" & suffix)
                If _files.ContainsKey(styled) Then Return New FontResolverInfo(styled)
                If bold AndAlso _files.ContainsKey(family & "-Bold") Then Return New FontResolverInfo(family & "-Bold", False, italic)
                If _files.ContainsKey(family) Then Return New FontResolverInfo(family, bold, italic)
                Return New FontResolverInfo(_files.Keys.First(), bold, italic)
            End Function

            Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
                Return File.ReadAllBytes(_files(faceName))
            End Function
        End Class
    End Module

End Namespace
