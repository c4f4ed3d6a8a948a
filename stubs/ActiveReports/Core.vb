' Stand-in for GrapeCity ActiveReports (the commercial report renderer, not available here).
' This file: the report class SectionReport (construction, and Run() filling the sections
' record by record and recording page snapshots), its page settings and the small value
' types the report designers use (BorderLineStyle, PaddingEx, LayoutAction, ReportException,
' Controls.CornersRadius, DDCssLib.StyleSheetRule).
Imports System.Collections.Generic
Imports System.ComponentModel
Imports GrapeCity.ActiveReports.SectionReportModel
Imports ArDoc = GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports

    Public Enum BorderLineStyle
        None = 0
        Solid = 1
    End Enum

    Public Enum LayoutAction
        PrintSection = 1
    End Enum

    ''' <summary>Padding in points: left, top, right, bottom.</summary>
    Public Structure PaddingEx
        Friend ReadOnly L As Integer, T As Integer, R As Integer, B As Integer
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            L = left : T = top : R = right : B = bottom
        End Sub
    End Structure

    Public Class ReportException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>Page margins in inches.</summary>
    Public Class Margins
        Public Property Top As Single
        Public Property Bottom As Single
        Public Property Left As Single
        Public Property Right As Single
    End Class

    ''' <summary>Paper of a report; sizes in inches.</summary>
    Public Class PageSettings
        Public Property DefaultPaperSize As Boolean
        Public ReadOnly Property Margins As New Margins()
        Public Property Orientation As ArDoc.Section.PageOrientation = ArDoc.Section.PageOrientation.Portrait
        Public Property PaperWidth As Single = 8.5F
        Public Property PaperHeight As Single = 11.0F
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
    End Class

    ''' <summary>
    ''' A banded report: sections (page header, group header, detail, group footer, page footer)
    ''' holding controls placed in inches. Run() walks the records of the data source, raises
    ''' the sections' Format events and records page snapshots in Document.
    ''' </summary>
    Public Class SectionReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Sections As New List(Of ReportSection)()
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)()
        Public ReadOnly Property PageSettings As New PageSettings()
        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single
        Public Property DataSource As Object
        Public Property Document As New ArDoc.SectionDocument()
        Public Property Name As String
        Public Property LayoutAction As LayoutAction

        Public Event ReportEnd As EventHandler

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private _page As ArDoc.Page
        Private _y As Single
        Private _pages As List(Of ArDoc.Page)

        Private Function SectionOf(Of T As ReportSection)() As T
            For Each s In Sections
                If TypeOf s Is T Then Return DirectCast(s, T)
            Next
            Return Nothing
        End Function

        ''' <summary>Fills the report from its data source and records the pages in Document.</summary>
        Public Sub Run()
            Dim doc As New ArDoc.SectionDocument()
            doc.Name = Me.Name
            doc.Printer.PaperKind = PageSettings.PaperKind
            doc.Printer.Landscape = (PageSettings.Orientation = ArDoc.Section.PageOrientation.Landscape)
            _pages = doc.Pages
            _page = Nothing

            ' Without a data source there is one pass; with one, one pass per record.
            Dim ds = TryCast(DataSource, Data.XMLDataSource)
            Dim count As Integer = 1
            If ds IsNot Nothing Then count = ds.Open()

            Dim groupHeader = SectionOf(Of GroupHeader)()
            Dim groupFooter = SectionOf(Of GroupFooter)()
            Dim detail = SectionOf(Of Detail)()
            Dim lastKey As String = Nothing

            For i As Integer = 0 To count - 1
                If ds IsNot Nothing Then ds.MoveTo(i)
                If groupHeader IsNot Nothing Then
                    Dim key As String = Nothing
                    If Not String.IsNullOrEmpty(groupHeader.DataField) AndAlso ds IsNot Nothing Then key = TryCast(ds.Field(groupHeader.DataField), String)
                    If i = 0 OrElse key <> lastKey Then
                        If i > 0 AndAlso groupFooter IsNot Nothing Then Emit(groupFooter, ds)
                        Emit(groupHeader, ds)
                    End If
                    lastKey = key
                End If
                If detail IsNot Nothing Then Emit(detail, ds)
            Next
            If count > 0 Then
                If groupFooter IsNot Nothing Then Emit(groupFooter, ds)
                If _page Is Nothing Then StartPage(ds)
                EndPage(ds)
            End If

            Me.Document = doc
            RaiseEvent ReportEnd(Me, EventArgs.Empty)
        End Sub

        Private Function HeightOf(section As ReportSection) As Single
            Return If(section Is Nothing, 0.0F, section.Height)
        End Function

        ''' <summary>Lowest Y (inches) the body may reach: above the page footer.</summary>
        Private ReadOnly Property BodyBottom As Single
            Get
                Return PageSettings.PaperHeight - PageSettings.Margins.Bottom - HeightOf(SectionOf(Of PageFooter)())
            End Get
        End Property

        Private Sub StartPage(ds As Data.XMLDataSource)
            _page = New ArDoc.Page(PageSettings.PaperWidth, PageSettings.PaperHeight)
            _pages.Add(_page)
            _y = PageSettings.Margins.Top
            Dim header = SectionOf(Of PageHeader)()
            If header IsNot Nothing Then
                Prepare(header, ds)
                _y += header.Height
            End If
        End Sub

        Private Sub EndPage(ds As Data.XMLDataSource)
            ' The header is recorded when the page is done, so what the page's Detail.Format set
            ' in header controls (the version text) shows on the first page too.
            Dim header = SectionOf(Of PageHeader)()
            If header IsNot Nothing AndAlso _page IsNot Nothing Then
                Snapshot(header, 0, header.Height, PageSettings.Margins.Left, PageSettings.Margins.Top)
            End If
            Dim footer = SectionOf(Of PageFooter)()
            If footer IsNot Nothing AndAlso _page IsNot Nothing Then
                Prepare(footer, ds)
                Snapshot(footer, 0, footer.Height, PageSettings.Margins.Left, BodyBottom)
            End If
            _page = Nothing
        End Sub

        ''' <summary>
        ''' Copies bound fields into the section's text boxes, raises its Format event, then
        ''' formats its subreports (whose Format may move, hide or fill the parent's controls).
        ''' </summary>
        Private Sub Prepare(section As ReportSection, ds As Data.XMLDataSource)
            If ds IsNot Nothing Then
                For Each c In section.Controls
                    Dim tb = TryCast(c, TextBox)
                    If tb IsNot Nothing AndAlso Not String.IsNullOrEmpty(tb.DataField) Then tb.Value = ds.Field(tb.DataField)
                Next
            End If
            section.RaiseFormat()
            For Each c In section.Controls
                Dim sr = TryCast(c, SubReport)
                If sr IsNot Nothing AndAlso sr.Visible AndAlso sr.Report IsNot Nothing Then sr.Report.FormatAsSubreport()
            Next
        End Sub

        ''' <summary>Formats one section and places it, starting a new page at each PageBreak.</summary>
        Private Sub Emit(section As ReportSection, ds As Data.XMLDataSource)
            If _page Is Nothing Then StartPage(ds)
            Prepare(section, ds)
            Dim breaks As New List(Of Single)()
            For Each c In section.Controls
                If TypeOf c Is PageBreak Then breaks.Add(c.Top)
            Next
            breaks.Sort()
            breaks.Add(Math.Max(section.Height, If(breaks.Count > 0, breaks(breaks.Count - 1), 0.0F)))
            Dim segStart As Single = 0
            For k As Integer = 0 To breaks.Count - 1
                Dim segEnd = breaks(k)
                If k > 0 Then
                    EndPage(ds)
                    StartPage(ds)
                ElseIf _y + (segEnd - segStart) > BodyBottom + 0.001F AndAlso
                       _y > PageSettings.Margins.Top + HeightOf(SectionOf(Of PageHeader)()) + 0.001F Then
                    ' Does not fit below what is already on this page: continue on a new one.
                    EndPage(ds)
                    StartPage(ds)
                End If
                Snapshot(section, segStart, segEnd, PageSettings.Margins.Left, _y, k = 0, k = breaks.Count - 1)
                _y += segEnd - segStart
                segStart = segEnd
            Next
        End Sub

        ''' <summary>
        ''' Records (copies) the visible controls of a section lying in [segStart, segEnd), with
        ''' the section's segStart placed at page position (x, y).
        ''' </summary>
        Private Sub Snapshot(section As ReportSection, segStart As Single, segEnd As Single, x As Single, y As Single,
                             Optional first As Boolean = True, Optional last As Boolean = True)
            For Each c In section.Controls
                If Not c.Visible OrElse TypeOf c Is PageBreak Then Continue For
                Dim top = c.LayoutTop
                If (top < segStart AndAlso Not first) OrElse (top >= segEnd AndAlso Not last) Then Continue For
                Dim sr = TryCast(c, SubReport)
                If sr IsNot Nothing Then
                    If sr.Report IsNot Nothing Then sr.Report.SnapshotInto(_page, x + sr.Left, y + sr.Top - segStart)
                    Continue For
                End If
                c.AddTo(_page, x, y - segStart, NormalCss)
            Next
        End Sub

        ''' <summary>The CSS text of the style sheet's "Normal" rule (default text look).</summary>
        Private ReadOnly Property NormalCss As String
            Get
                For Each r In StyleSheet
                    If r.RuleName = "Normal" Then Return r.CssText
                Next
                Return ""
            End Get
        End Property

        ''' <summary>As a subreport: formats the detail band on the data source's current record.</summary>
        Friend Sub FormatAsSubreport()
            Dim detail = SectionOf(Of Detail)()
            If detail IsNot Nothing Then Prepare(detail, TryCast(DataSource, Data.XMLDataSource))
        End Sub

        ''' <summary>As a subreport: records the formatted detail band at (x, y) on the parent's page.</summary>
        Friend Sub SnapshotInto(page As ArDoc.Page, x As Single, y As Single)
            Dim detail = SectionOf(Of Detail)()
            If detail Is Nothing Then Return
            Dim saved = _page
            _page = page
            Snapshot(detail, 0, detail.Height, x, y)
            _page = saved
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Controls
    ''' <summary>Corner rounding of a Shape, in percent of the shorter side.</summary>
    Public Structure CornersRadius
        Friend ReadOnly Radius As Single
        Public Sub New(defaultRadius As Single, topLeft As Single?, topRight As Single?, bottomLeft As Single?, bottomRight As Single?)
            Radius = defaultRadius
        End Sub
    End Structure
End Namespace

Namespace DDCssLib
    ''' <summary>A named style (CSS text); the rule named "Normal" gives the default text look.</summary>
    Public Class StyleSheetRule
        Friend ReadOnly CssText As String
        Friend ReadOnly RuleName As String
        Public Sub New(cssText As String, name As String)
            Me.CssText = cssText
            RuleName = name
        End Sub
        Public Sub New(cssText As String, name As String, basedOn As String)
            Me.New(cssText, name)
        End Sub
    End Class
End Namespace
