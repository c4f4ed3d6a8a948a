' Stand-in for GrapeCity ActiveReports (the commercial report renderer, not available here).
' This file: the run result SectionDocument (pages of recorded items, printer settings,
' printing through System.Drawing.Printing), the page records themselves, and the ONE routine
' drawing a recorded page onto a System.Drawing.Graphics, used by the viewer and the printer.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Globalization

Namespace GrapeCity.ActiveReports.Document.Section
    Public Enum PageOrientation
        Portrait = 1
        Landscape = 2
    End Enum
End Namespace

Namespace GrapeCity.ActiveReports.Document

    ''' <summary>Paper and printer chosen for printing the document.</summary>
    Public Class Printer
        Public Property PaperKind As PaperKind = PaperKind.A4
        Public Property Landscape As Boolean
        Public Property PrinterSettings As PrinterSettings
    End Class

    ''' <summary>The pages a report run produced (or several runs, joined with Pages.AddRange).</summary>
    Public Class SectionDocument
        Implements IDisposable

        Public Property Name As String
        Public ReadOnly Property Pages As New List(Of Page)()
        Public ReadOnly Property Printer As New Printer()

        ''' <summary>Prints every page on the printer named by Printer.PrinterSettings (else the default one).</summary>
        Public Sub Print(showPrintDialog As Boolean, showPrintProgressDialog As Boolean, usePrintingThread As Boolean)
            If Pages.Count = 0 Then Return
            Using pd As New PrintDocument()
                If Printer.PrinterSettings IsNot Nothing Then pd.PrinterSettings = Printer.PrinterSettings
                If Not String.IsNullOrEmpty(Name) Then pd.DocumentName = Name
                If showPrintDialog Then
                    Using dlg As New System.Windows.Forms.PrintDialog()
                        dlg.Document = pd
                        dlg.UseEXDialog = True
                        If dlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return
                    End Using
                End If
                pd.DefaultPageSettings.Landscape = Printer.Landscape
                Try
                    For Each size As PaperSize In pd.PrinterSettings.PaperSizes
                        If size.Kind = Printer.PaperKind Then
                            pd.DefaultPageSettings.PaperSize = size
                            Exit For
                        End If
                    Next
                Catch ex As Exception
                    ' No paper list (no printer): keep the printer's default paper.
                End Try
                Dim index As Integer = 0
                AddHandler pd.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' The graphics origin is the printable area; the paper edge lies the hard margin
                        ' (in 1/100 inch) up and left of it. The page is drawn in points: in pixel units
                        ' Mono's printer graphics place and size text dpi/72 times too large.
                        PageRenderer.Draw(e.Graphics, Pages(index), 72.0F,
                                          -e.PageSettings.HardMarginX * 72.0F / 100.0F, -e.PageSettings.HardMarginY * 72.0F / 100.0F, GraphicsUnit.Point)
                        index += 1
                        e.HasMorePages = index < Pages.Count
                    End Sub
                pd.Print()
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Pages.Clear()
        End Sub
    End Class

    ''' <summary>One recorded page: paper size in inches and the items drawn on it.</summary>
    Public Class Page
        Friend ReadOnly Width As Single
        Friend ReadOnly Height As Single
        Friend ReadOnly Items As New List(Of PageItem)()

        Friend Sub New(width As Single, height As Single)
            Me.Width = width
            Me.Height = height
        End Sub
    End Class

    Friend Enum PageItemKind
        Text
        Line
        Box
        Image
    End Enum

    ''' <summary>
    ''' A copy of one control's look at snapshot time. Positions in inches from the paper's
    ''' top-left corner; font size, pen widths and padding in points.
    ''' </summary>
    Friend Class PageItem
        Public Kind As PageItemKind
        Public X As Single, Y As Single, W As Single, H As Single
        ' text
        Public Text As String
        Public FontSize As Single = 10
        Public Bold As Boolean
        Public Italic As Boolean
        Public HAlign As StringAlignment = StringAlignment.Near
        Public VAlign As StringAlignment = StringAlignment.Near
        Public Wrap As Boolean = True
        Public ForeColor As Color = Color.Black
        Public BackColor As Color = Color.Empty
        Public PadL As Single, PadT As Single, PadR As Single, PadB As Single
        Public BorderTop As Boolean, BorderBottom As Boolean, BorderLeft As Boolean, BorderRight As Boolean
        Public BorderBottomColor As Color = Color.Black
        ' line / box
        Public X2 As Single, Y2 As Single
        Public LineWeight As Single = 1
        Public Dash As Boolean
        Public Radius As Single
        ' picture
        Public Image As Bitmap
        Public DpiX As Single = 96, DpiY As Single = 96
        Public Zoom As Boolean

        ''' <summary>Text record from a Label or TextBox; css is the "Normal" rule followed by the control's Style.</summary>
        Friend Shared Function ForText(c As SectionReportModel.ARControl, x As Single, y As Single, text As String, css As String,
                                       font As Font, fore As Color, back As Color, padding As PaddingEx,
                                       border As SectionReportModel.Border, multiLine As Boolean) As PageItem
            Dim it As New PageItem With {.Kind = PageItemKind.Text, .X = x + c.Left, .Y = y + c.Top, .W = c.Width, .H = c.Height, .Text = text}
            For Each part In If(css, "").Split(";"c)
                Dim i = part.IndexOf(":"c)
                If i < 0 Then Continue For
                Dim key = part.Substring(0, i).Trim().ToLowerInvariant()
                Dim value = part.Substring(i + 1).Trim().ToLowerInvariant()
                Select Case key
                    Case "font-size"
                        Dim size As Single
                        If Single.TryParse(value.Replace("pt", ""), NumberStyles.Float, CultureInfo.InvariantCulture, size) Then it.FontSize = size
                    Case "font-weight" : it.Bold = (value = "bold")
                    Case "font-style" : it.Italic = (value = "italic")
                    Case "text-align"
                        it.HAlign = If(value = "center", StringAlignment.Center, If(value = "right", StringAlignment.Far, StringAlignment.Near))
                    Case "vertical-align"
                        it.VAlign = If(value = "middle", StringAlignment.Center, If(value = "bottom", StringAlignment.Far, StringAlignment.Near))
                    Case "white-space" : it.Wrap = (value <> "nowrap")
                    Case "color"
                        Try
                            it.ForeColor = ColorTranslator.FromHtml(value)
                        Catch ex As Exception
                        End Try
                    Case "background-color"
                        Try
                            it.BackColor = ColorTranslator.FromHtml(value)
                        Catch ex As Exception
                        End Try
                End Select
            Next
            ' MultiLine = False keeps the text on one line, which the drawing clips to the box.
            If Not multiLine Then it.Wrap = False : it.Text = it.Text?.Replace(vbCr, "").Replace(vbLf, "")
            If font IsNot Nothing Then
                it.FontSize = font.SizeInPoints
                it.Bold = font.Bold
                it.Italic = font.Italic
            End If
            If Not fore.IsEmpty Then it.ForeColor = fore
            If Not back.IsEmpty Then it.BackColor = back
            it.PadL = padding.L : it.PadT = padding.T : it.PadR = padding.R : it.PadB = padding.B
            If border IsNot Nothing Then
                it.BorderTop = border.TopStyle <> BorderLineStyle.None
                it.BorderBottom = border.BottomStyle <> BorderLineStyle.None
                it.BorderLeft = border.LeftStyle <> BorderLineStyle.None
                it.BorderRight = border.RightStyle <> BorderLineStyle.None
                it.BorderBottomColor = border.BottomColor
            End If
            Return it
        End Function

        ''' <summary>A System.Drawing font (size in points) for a control Style's font-family, font-size and font-weight.</summary>
        Friend Shared Function FontFromCss(css As String) As Font
            Dim look = ForText(New SectionReportModel.Label(), 0, 0, Nothing, css, Nothing, Color.Empty, Color.Empty, Nothing, Nothing, True)
            Dim family = FontFamilyName
            For Each part In If(css, "").Split(";"c)
                Dim i = part.IndexOf(":"c)
                If i > 0 AndAlso part.Substring(0, i).Trim().ToLowerInvariant() = "font-family" Then family = part.Substring(i + 1).Trim()
            Next
            Dim style = If(look.Bold, FontStyle.Bold, FontStyle.Regular) Or If(look.Italic, FontStyle.Italic, FontStyle.Regular)
            Try
                Return New Font(family, look.FontSize, style, GraphicsUnit.Point)
            Catch ex As Exception
                Return New Font(FontFamilyName, look.FontSize, style, GraphicsUnit.Point)
            End Try
        End Function

        ''' <summary>Line height of a text item in points.</summary>
        Friend ReadOnly Property LineHeight As Single
            Get
                Return FontSize * 1.2F
            End Get
        End Property

        ''' <summary>Width in points of a string in this item's font, measured by PDFsharp for every output alike.</summary>
        Friend Function Measure(s As String) As Single
            Return Export.Pdf.Section.TextMeasure.Width(s, FontSize, Bold, Italic)
        End Function

        ''' <summary>
        ''' Breaks the text into the lines drawn inside the item's width (points), breaking at
        ''' line feeds and, when wrapping, before the character that would overflow. Shared by
        ''' the GDI+ and the PDF drawing so both lay out alike.
        ''' </summary>
        Friend Function Lines() As List(Of String)
            Dim result As New List(Of String)()
            Dim maxWidth = W * 72.0F - PadL - PadR
            For Each para In If(Text, "").Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ChrW(10))
                If Not Wrap OrElse para.Length = 0 Then
                    result.Add(para)
                    Continue For
                End If
                Dim start As Integer = 0
                While start < para.Length
                    Dim len As Integer = 1
                    While start + len < para.Length AndAlso Measure(para.Substring(start, len + 1)) <= maxWidth
                        len += 1
                    End While
                    result.Add(para.Substring(start, len))
                    start += len
                End While
            Next
            Return result
        End Function

        ''' <summary>Top (points, from the item's top) of the first text line.</summary>
        Friend Function FirstLineTop(lineCount As Integer) As Single
            Dim inner = H * 72.0F - PadT - PadB
            Dim total = lineCount * LineHeight
            Select Case VAlign
                Case StringAlignment.Center : Return PadT + (inner - total) / 2
                Case StringAlignment.Far : Return PadT + inner - total
                Case Else : Return PadT
            End Select
        End Function

        ''' <summary>Left (points, from the item's left) of a text line.</summary>
        Friend Function LineLeft(line As String) As Single
            If HAlign = StringAlignment.Near Then Return PadL
            Dim lineWidth = Measure(line)
            Dim inner = W * 72.0F - PadL - PadR
            Select Case HAlign
                Case StringAlignment.Center : Return PadL + (inner - lineWidth) / 2
                Case StringAlignment.Far : Return PadL + inner - lineWidth
                Case Else : Return PadL
            End Select
        End Function

        ''' <summary>Destination rectangle (inches) of a picture inside its frame.</summary>
        Friend Function ImageRect() As RectangleF
            Dim iw = Image.Width / DpiX, ih = Image.Height / DpiY
            If Zoom AndAlso iw > 0 AndAlso ih > 0 Then
                Dim f = Math.Min(W / iw, H / ih)
                Return New RectangleF(X, Y, iw * f, ih * f)
            End If
            Return New RectangleF(X, Y, iw, ih)
        End Function
    End Class

    ''' <summary>Draws a recorded page onto a GDI+ surface (viewer and printer).</summary>
    Friend Module PageRenderer
        ''' <summary>Family used for every text: the IPA Gothic font (Japanese glyphs), whatever the style names.</summary>
        Friend Const FontFamilyName As String = "IPAGothic"

        ''' <summary>
        ''' Draws the page in device pixels (or in the given page unit): the paper's top-left corner
        ''' at (left, top), pxPerInch units to the inch.
        ''' </summary>
        Friend Sub Draw(g As Graphics, page As Page, pxPerInch As Single, left As Single, top As Single,
                        Optional unit As GraphicsUnit = GraphicsUnit.Pixel)
            Dim state = g.Save()
            g.PageUnit = unit
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Text.TextRenderingHint.AntiAlias
            Dim k = pxPerInch / 72.0F   ' pixels per point
            For Each it In page.Items
                Dim x = left + it.X * pxPerInch, y = top + it.Y * pxPerInch, w = it.W * pxPerInch, h = it.H * pxPerInch
                Select Case it.Kind
                    Case PageItemKind.Line
                        Using pen As New Pen(Color.Black, it.LineWeight * k)
                            If it.Dash Then pen.DashStyle = DashStyle.Dash
                            g.DrawLine(pen, x, y, left + it.X2 * pxPerInch, top + it.Y2 * pxPerInch)
                        End Using
                    Case PageItemKind.Box
                        Using pen As New Pen(Color.Black, it.LineWeight * k), path = BoxPath(x, y, w, h, it.Radius * pxPerInch)
                            g.DrawPath(pen, path)
                        End Using
                    Case PageItemKind.Image
                        Dim r = it.ImageRect()
                        Dim clip = g.Clip
                        g.SetClip(New RectangleF(x, y, w, h), CombineMode.Intersect)
                        g.DrawImage(it.Image, left + r.X * pxPerInch, top + r.Y * pxPerInch, r.Width * pxPerInch, r.Height * pxPerInch)
                        g.Clip = clip
                    Case PageItemKind.Text
                        DrawText(g, it, x, y, w, h, k)
                End Select
            Next
            g.Restore(state)
        End Sub

        Friend Function BoxPath(x As Single, y As Single, w As Single, h As Single, r As Single) As GraphicsPath
            Dim path As New GraphicsPath()
            If r <= 0 Then
                path.AddRectangle(New RectangleF(x, y, w, h))
            Else
                Dim d = Math.Min(2 * r, Math.Min(w, h))
                path.AddArc(x, y, d, d, 180, 90)
                path.AddArc(x + w - d, y, d, d, 270, 90)
                path.AddArc(x + w - d, y + h - d, d, d, 0, 90)
                path.AddArc(x, y + h - d, d, d, 90, 90)
                path.CloseFigure()
            End If
            Return path
        End Function

        ''' <summary>Background, frame edges and lines of a text item; k is pixels per point.</summary>
        Private Sub DrawText(g As Graphics, it As PageItem, x As Single, y As Single, w As Single, h As Single, k As Single)
            If Not it.BackColor.IsEmpty AndAlso it.BackColor.A > 0 Then
                Using b As New SolidBrush(it.BackColor)
                    g.FillRectangle(b, x, y, w, h)
                End Using
            End If
            Using pen As New Pen(Color.Black, k)
                If it.BorderTop Then g.DrawLine(pen, x, y, x + w, y)
                If it.BorderLeft Then g.DrawLine(pen, x, y, x, y + h)
                If it.BorderRight Then g.DrawLine(pen, x + w, y, x + w, y + h)
            End Using
            If it.BorderBottom Then
                Using pen As New Pen(it.BorderBottomColor, k)
                    g.DrawLine(pen, x, y + h, x + w, y + h)
                End Using
            End If
            If String.IsNullOrEmpty(it.Text) OrElse it.FontSize <= 0 Then Return
            Dim style = If(it.Bold, FontStyle.Bold, FontStyle.Regular) Or If(it.Italic, FontStyle.Italic, FontStyle.Regular)
            Using font As New Font(FontFamilyName, it.FontSize * k, style, GraphicsUnit.Pixel),
                  fmt As StringFormat = CType(StringFormat.GenericTypographic.Clone(), StringFormat),
                  brush As New SolidBrush(it.ForeColor)
                fmt.FormatFlags = fmt.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces Or StringFormatFlags.NoWrap
                Dim lines = it.Lines()
                Dim clip = g.Clip
                g.SetClip(New RectangleF(x, y, w, h), CombineMode.Intersect)
                Dim ly = it.FirstLineTop(lines.Count)
                ' Lines come from the shared layout; GDI+ aligns each one in the padded width with
                ' its own glyph widths, which may differ slightly from the PDF font metrics.
                fmt.Alignment = it.HAlign
                Dim innerW = w - (it.PadL + it.PadR) * k
                For Each line In lines
                    Dim top = y + (ly + (it.LineHeight - it.FontSize) / 2) * k
                    g.DrawString(line, font, brush, New RectangleF(x + it.PadL * k, top, innerW, it.LineHeight * k * 2), fmt)
                    ly += it.LineHeight
                Next
                g.Clip = clip
            End Using
        End Sub
    End Module

End Namespace
