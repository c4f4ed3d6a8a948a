' Stand-in for GrapeCity ActiveReports (the commercial report renderer, not available here).
' This file: PdfExport, writing the recorded pages of a SectionDocument to a real PDF file with
' PDFsharp, one PDF page per recorded page, in the same layout as the GDI+ page drawing; all
' text uses the IPA Gothic font (Japanese glyphs) whatever family the styles name.
Imports System.Collections.Generic
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf
Imports ArDoc = GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    ''' <summary>PDF version written: 1.n for value n (Pdf17 is 1.7).</summary>
    Public Enum PdfVersion
        Pdf17 = 7
    End Enum

    Public Class PdfExport
        Implements IDisposable

        Public Property Version As PdfVersion = PdfVersion.Pdf17

        ''' <summary>Writes every page of the document into the PDF file at path.</summary>
        Public Sub Export(document As ArDoc.SectionDocument, filePath As String)
            IpaFontResolver.Install()
            Using pdf As New PdfDocument()
                pdf.Version = Math.Max(14, Math.Min(17, 10 + CInt(Version)))
                If Not String.IsNullOrEmpty(document.Name) Then pdf.Info.Title = document.Name
                For Each page In document.Pages
                    Dim pp = pdf.AddPage()
                    pp.Width = XUnit.FromInch(page.Width)
                    pp.Height = XUnit.FromInch(page.Height)
                    Using gfx = XGraphics.FromPdfPage(pp)
                        DrawPage(gfx, page)
                    End Using
                Next
                If pdf.PageCount = 0 Then pdf.AddPage()
                pdf.Save(filePath)
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>Draws a recorded page in points, item by item as PageRenderer does on GDI+.</summary>
        Private Shared Sub DrawPage(gfx As XGraphics, page As ArDoc.Page)
            For Each it In page.Items
                Dim x = it.X * 72.0, y = it.Y * 72.0, w = it.W * 72.0, h = it.H * 72.0
                Select Case it.Kind
                    Case ArDoc.PageItemKind.Line
                        Dim pen As New XPen(XColors.Black, it.LineWeight)
                        If it.Dash Then pen.DashStyle = XDashStyle.Dash
                        gfx.DrawLine(pen, x, y, it.X2 * 72.0, it.Y2 * 72.0)
                    Case ArDoc.PageItemKind.Box
                        Dim pen As New XPen(XColors.Black, it.LineWeight)
                        Dim d = Math.Min(2 * it.Radius * 72.0, Math.Min(w, h))
                        If d > 0 Then
                            gfx.DrawRoundedRectangle(pen, x, y, w, h, d, d)
                        Else
                            gfx.DrawRectangle(pen, x, y, w, h)
                        End If
                    Case ArDoc.PageItemKind.Image
                        Dim r = it.ImageRect()
                        Using ms As New MemoryStream()
                            it.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                            ms.Position = 0
                            Dim img = XImage.FromStream(ms)
                            Dim state = gfx.Save()
                            gfx.IntersectClip(New XRect(x, y, w, h))
                            gfx.DrawImage(img, r.X * 72.0, r.Y * 72.0, r.Width * 72.0, r.Height * 72.0)
                            gfx.Restore(state)
                        End Using
                    Case ArDoc.PageItemKind.Text
                        DrawText(gfx, it, x, y, w, h)
                End Select
            Next
        End Sub

        Private Shared Function ToX(c As System.Drawing.Color) As XColor
            Return XColor.FromArgb(c.A, c.R, c.G, c.B)
        End Function

        Private Shared Sub DrawText(gfx As XGraphics, it As ArDoc.PageItem, x As Double, y As Double, w As Double, h As Double)
            If Not it.BackColor.IsEmpty AndAlso it.BackColor.A > 0 Then gfx.DrawRectangle(New XSolidBrush(ToX(it.BackColor)), x, y, w, h)
            Dim pen As New XPen(XColors.Black, 1)
            If it.BorderTop Then gfx.DrawLine(pen, x, y, x + w, y)
            If it.BorderLeft Then gfx.DrawLine(pen, x, y, x, y + h)
            If it.BorderRight Then gfx.DrawLine(pen, x + w, y, x + w, y + h)
            If it.BorderBottom Then gfx.DrawLine(New XPen(ToX(it.BorderBottomColor), 1), x, y + h, x + w, y + h)
            If String.IsNullOrEmpty(it.Text) OrElse it.FontSize <= 0 Then Return

            Dim style = If(it.Bold, XFontStyleEx.Bold, XFontStyleEx.Regular) Or If(it.Italic, XFontStyleEx.Italic, XFontStyleEx.Regular)
            ' Every text item is set in the one IPA Gothic family, whatever font family its style
            ' names; ActiveReports' PDF export instead draws each text in the font its style
            ' gives.
            Dim font As New XFont(ArDoc.PageRenderer.FontFamilyName, it.FontSize, style)
            Dim brush As New XSolidBrush(ToX(it.ForeColor))
            Dim lines = it.Lines()
            Dim state = gfx.Save()
            gfx.IntersectClip(New XRect(x, y, w, h))
            Dim ly As Double = it.FirstLineTop(lines.Count)
            For Each line In lines
                If line.Length > 0 Then
                    gfx.DrawString(line, font, brush, x + it.LineLeft(line), y + ly + (it.LineHeight - it.FontSize) / 2, XStringFormats.TopLeft)
                End If
                ly += it.LineHeight
            Next
            gfx.Restore(state)
        End Sub
    End Class

    ''' <summary>Text widths for the page layout (line breaks, alignment), the same for viewer, printer and PDF.</summary>
    Friend Module TextMeasure
        Private _gfx As XGraphics
        Private ReadOnly _fonts As New Dictionary(Of String, XFont)()

        Friend Function Width(s As String, size As Single, bold As Boolean, italic As Boolean) As Single
            If String.IsNullOrEmpty(s) Then Return 0
            IpaFontResolver.Install()
            If _gfx Is Nothing Then _gfx = XGraphics.CreateMeasureContext(New XSize(1000, 1000), XGraphicsUnit.Point, XPageDirection.Downwards)
            Dim key = size & "/" & bold & "/" & italic
            Dim font As XFont = Nothing
            If Not _fonts.TryGetValue(key, font) Then
                font = New XFont(ArDoc.PageRenderer.FontFamilyName, size,
                                 If(bold, XFontStyleEx.Bold, XFontStyleEx.Regular) Or If(italic, XFontStyleEx.Italic, XFontStyleEx.Regular))
                _fonts(key) = font
            End If
            Return CSng(_gfx.MeasureString(s, font).Width)
        End Function
    End Module

    ''' <summary>Gives PDFsharp the IPA Gothic font file for any family it asks for.</summary>
    Friend Class IpaFontResolver
        Implements IFontResolver

        Private Const FaceName As String = "IPAGothic"
        Private Shared _installed As Boolean
        Private Shared _data As Byte()

        Friend Shared Sub Install()
            If _installed Then Return
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New IpaFontResolver()
            _installed = True
        End Sub

        Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            ' One face for everything; bold and italic are simulated.
            Return New FontResolverInfo(FaceName, isBold, isItalic)
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            If _data Is Nothing Then
                For Each candidate In {"/usr/share/fonts/opentype/ipafont-gothic/ipag.ttf",
                                       "/usr/share/fonts/truetype/fonts-japanese-gothic.ttf"}
                    If File.Exists(candidate) Then
                        _data = File.ReadAllBytes(candidate)
                        Exit For
                    End If
                Next
                If _data Is Nothing Then Throw New FileNotFoundException("IPA Gothic font (fonts-ipafont-gothic) not found.")
            End If
            Return _data
        End Function
    End Class

End Namespace
