Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf.Section

''' <summary>
''' The reports: each page screen's プレビュー (its GetReport on the file RequestInputControl.PreviewPage
''' saves), 印刷ダイアログ_計画書's pages (プレビュー, PDF出力 and 印刷 all print CreatePages' pages), the
''' preview dialog's PDF出力, then the rules they rest on. Handlers that ask first (SaveFileDialog,
''' PrintDialog) are run with the calls they make after asking; nothing is printed here.
''' </summary>
Public Class ReportTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own folder, which Dispose
    ''' removes.
    ''' </summary>
    Private ReadOnly _dir As String = IO.Path.Combine(TestHome.Path, "reports-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(_dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_dir, True)
    End Sub

    ''' <summary>
    ''' The three counts set how many other 建築主, 設計者 and 委任者 there are, and so whether their 別紙
    ''' pages appear. The first page always has two other applicants, and the two 住戸 on 第五面 always
    ''' use codes 1/1 and 2/3.
    ''' </summary>
    Private Shared Function NewPlan(判定区分 As Integer, 申請書種別 As Integer, 建築主 As Integer, 設計者 As Integer, 委任者 As Integer) As Entity.申請書_計画書
        Dim plan As New Entity.申請書_計画書
        plan.基本情報 = New Entity.申請書_基本情報 With {.物件ID = "report", .申請書ID = "report", .物件名 = "報告ビル",
            .判定区分 = 判定区分, .申請書種別 = 申請書種別, .バージョン = GlobalConst.ApplicationVersion}
        With plan.計画書
            .第一面.申請者.氏名 = "申請者甲"
            .第一面.その他の申請者.Add(New Entity.申請者 With {.番号 = 1, .氏名 = "申請者乙"})
            .第一面.その他の申請者.Add(New Entity.申請者 With {.番号 = 2, .氏名 = "申請者丙"})
            .第二面.建築主.氏名 = "建築主甲"
            For i = 1 To 建築主
                .第二面.その他の建築主.Add(New Entity.建築主 With {.番号 = i, .氏名 = "他の建築主" & i})
            Next
            For i = 1 To 設計者
                .第二面.その他の設計者.Add(New Entity.代理者_設計者 With {.番号 = i, .氏名 = "設計者" & i})
            Next
            .第三面.敷地面積 = 500.25D
            .第四面.建築物の住戸の数 = 2
            .第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_UA = 0.87D
            .第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_HAC = 2.8D
            .第五面.Add(Unit(1, "101", "1", "1"))
            .第五面.Add(Unit(2, "102", "2", "3"))
        End With
        plan.委任状.委任者.氏名 = "委任者甲"
        For i = 1 To 委任者
            plan.委任状.その他の委任者.Add(New Entity.委任状_委任者 With {.番号 = i, .氏名 = "委任者" & i})
        Next
        Return plan
    End Function

    ' A 住戸 with the chosen 計算_仕様 codes; every 住戸 holds the same figures.
    Private Shared Function Unit(番号 As Integer, 住戸の番号 As String, 外皮 As String, 一次 As String) As Entity.計画書_住戸に関する事項
        Dim u As New Entity.計画書_住戸に関する事項 With {.番号 = 番号, .住戸の番号 = 住戸の番号, .住戸の存する階 = 番号, .専用部分の床面積 = 65.5D}
        With u.住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項
            .計算_仕様 = 外皮
            .外皮設計値_UA = 0.75D
            .外皮設計値_HAC = 1.9D
        End With
        With u.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項
            .計算_仕様 = 一次
            .設計一次エネルギー消費量 = 30.5D
            .基準一次エネルギー消費量 = 40.2D
            .BEI = 0.76D
        End With
        Return u
    End Function

    ' The file PreviewPage and Button_印刷_Click write before a report reads it.
    Private Function Save(plan As Entity.申請書_計画書) As String
        ' A Guid name lets one test save several plans without overwriting them.
        Dim path = IO.Path.Combine(_dir, Guid.NewGuid().ToString("N") & ".xml")
        Call New EntityController().SaveEntityToXml(plan, path, "プレビュー", False, plan)
        Return path
    End Function

    ' What a page recorded: each control's text and place (inches from the paper's corner).
    Private Shared Function Items(page As Page) As List(Of (Text As String, X As Single, Y As Single))
        ' Reflection reads the page's Items collection and each item's Text, X and Y fields, so
        ' this depends on those names.
        Dim recorded = Part(Of IEnumerable)(page, "Items")
        Dim result As New List(Of (Text As String, X As Single, Y As Single))
        For Each it In recorded
            Dim t = it.GetType()
            result.Add((CStr(t.GetField("Text").GetValue(it)), CSng(t.GetField("X").GetValue(it)), CSng(t.GetField("Y").GetValue(it))))
        Next
        Return result
    End Function

    ' Each page's texts in one string, "|" between them.
    Private Shared Function Texts(pages As IEnumerable(Of Page)) As List(Of String)
        ' A page with several items becomes texts joined by "|", so Contains checks match within a
        ' single page.
        Return pages.Select(Function(p) String.Join("|", Items(p).Select(Function(i) i.Text))).ToList()
    End Function

    ' The label beside each ticked box of a page.
    Private Shared Function Ticked(page As Page) As List(Of String)
        Dim all = Items(page)
        ' For each "■", taken from top to bottom, this takes the nearest non-empty text to its
        ' right that lies within 0.01 inch of the same height. First throws when a box has no
        ' label.
        Return all.Where(Function(b) b.Text = "■").OrderBy(Function(b) b.Y).Select(Function(b) all.Where(Function(l) l.X > b.X AndAlso Math.Abs(l.Y - b.Y) < 0.01F AndAlso Not String.IsNullOrEmpty(l.Text)).OrderBy(Function(l) l.X).First().Text).ToList()
    End Function

    ' A page screen's プレビュー: its GetReport on the saved file.
    Private Shared Function Preview(screen As Control, path As String) As List(Of String)
        ' The Using disposes the screen once its report has been made.
        Using screen
            Return Texts(CType(Run(screen, "GetReport", path), SectionDocument).Pages)
        End Using
    End Function

    ' 印刷ダイアログ_計画書 as Button_印刷_Click opens it on the saved file, after its Load.
    Private Shared Function OpenPrintDialog(path As String, ParamArray checks() As String) As 印刷ダイアログ_計画書
        Dim dialog As New 印刷ダイアログ_計画書(path)
        ' The dialog is never shown, so its Load handler is run directly. The boxes are ticked
        ' after Load has set the dialog up from the file.
        Run(dialog, "印刷ダイアログ_計画書_Load", Nothing, EventArgs.Empty)
        For Each name In checks
            Find(Of CheckBox)(dialog, name).Checked = True
        Next
        Return dialog
    End Function

    ' The pages プレビュー, 印刷 and PDF出力 hand on: CreatePages' document.
    Private Shared Function CreatePages(dialog As 印刷ダイアログ_計画書) As SectionDocument
        ' CreatePages returns nothing that is used here; the document is read from the dialog's
        ' _reportDoc field.
        Run(dialog, "CreatePages")
        Return Part(Of SectionDocument)(dialog, "_reportDoc")
    End Function

    Private Shared Function PdfPageCount(path As String) As Integer
        ' ISO-8859-1 maps each byte to one character, so binary streams do not upset the read. The
        ' pattern counts "/Type /Page" only when it is not followed by "s", which leaves out the
        ' Pages tree node.
        Return Regex.Matches(File.ReadAllText(path, System.Text.Encoding.GetEncoding("ISO-8859-1")), "/Type\s*/Page(?!s)").Count
    End Function

    <Fact>
    Public Sub EachPageScreenPreviewsItsPageWithItsAttachments()
        ' One other 建築主, four 設計者 and three 委任者 are enough to bring in each 別紙.
        Dim plan = NewPlan(1, 1, 建築主:=1, 設計者:=4, 委任者:=3)
        Dim path = Save(plan)

        Dim 第一面 = Preview(New 申請書作成画面_計画書_第一面(plan), path)
        Assert.Contains("計画書", 第一面(0))
        ' 第一面 prints applicant names after four spaces.
        Assert.Contains("    申請者甲", 第一面(0))

        Dim 第二面 = Preview(New 申請書作成画面_計画書_第二面(plan), path)
        Assert.Contains("建築主甲", 第二面(0))
        ' The 建築主 別紙 is the second-last page and the 設計者 別紙 is the last.
        Assert.Contains("他の建築主1", 第二面(第二面.Count - 2))
        Assert.Contains("設計者4", 第二面.Last())

        Assert.Contains("500.25", Preview(New 申請書作成画面_計画書_第三面(plan), path).Single())
        Assert.Contains("（第四面_集約版）", Preview(New 申請書作成画面_計画書_第四面_集約版(plan), path)(0))

        Dim 第五面 = Preview(New 申請書作成画面_計画書_第五面_集約版(plan), path)
        ' Two 住戸 give two pages.
        Assert.Equal(2, 第五面.Count)
        Assert.Contains("（第五面）", 第五面(0))
        Assert.Contains("101", 第五面(0))
        Assert.Contains("102", 第五面(1))

        Dim 委任状 = Preview(New 申請書作成画面_委任状(plan), path)
        Assert.Equal(2, 委任状.Count)
        Assert.Contains("委任者甲", 委任状(0))
        Assert.Contains("委任者3", 委任状(1))
    End Sub

    <Fact>
    Public Sub PrintDialogMakesTheChosenPagesInOrder()
        Dim dialog = OpenPrintDialog(Save(NewPlan(1, 1, 建築主:=1, 設計者:=4, 委任者:=3)))
        Run(dialog, "AllSelectButton_Click", Nothing, EventArgs.Empty)
        Dim document = CreatePages(dialog)

        Dim pages = Texts(document.Pages)
        Dim marks = {"（第一面）", "（第二面）", "他の建築主1", "設計者4", "（第三面）", "（第四面_集約版）", "101", "102", "委任状　兼　同意書", "委任者3"}
        ' FindIndex returns the first page that holds each mark. A mark that is missing gives -1,
        ' which fails the ordering checks.
        Dim at = marks.Select(Function(m) pages.FindIndex(Function(p) p.Contains(m))).ToList()
        Assert.Equal(0, at.First())
        ' The page indexes must strictly increase, so each part comes after the one before it.
        Assert.True(at.Zip(at.Skip(1), Function(a, b) a < b).All(Function(x) x), String.Join(",", at))
        ' With the first mark on page 0 and the last on the final page, no page comes before or
        ' after the chosen parts.
        Assert.Equal(pages.Count - 1, at.Last())
        Assert.Equal(Drawing.Printing.PaperKind.A4, document.Printer.PaperKind)
    End Sub

    <Fact>
    Public Sub PrintDialogPdfHasOnePdfPageForEachPage()
        ' With 判定区分 2 and no extras, 第一面 plus the two-住戸 第五面 come to three pages.
        Dim dialog = OpenPrintDialog(Save(NewPlan(2, 1, 0, 0, 0)), "CheckBox_計画書_第一面", "CheckBox_計画書_第五面")
        Dim pdfPath = IO.Path.Combine(_dir, "印刷.pdf")

        ' OutputPdfButton_Click once its SaveFileDialog is answered.
        Dim document = CreatePages(dialog)
        Dim pdfExport As New PdfExport()
        pdfExport.Version = CType(6, PdfVersion)
        pdfExport.Export(document, pdfPath)
        pdfExport.Dispose()

        Assert.Equal(3, document.Pages.Count)
        ' Counting the pages in the PDF file shows that each report page became exactly one PDF
        ' page.
        Assert.Equal(3, PdfPageCount(pdfPath))
    End Sub

    <Fact>
    Public Sub PreviewDialogShowsTheReportAndExportsIt()
        Dim plan = NewPlan(1, 1, 0, 0, 0)
        Dim document = CType(Run(New 申請書作成画面_計画書_第三面(plan), "GetReport", Save(plan)), SectionDocument)
        Dim pdfPath = IO.Path.Combine(_dir, "プレビュー.pdf")

        Using dialog As New プレビューダイアログ(document)
            dialog.Show()
            Dim viewer = Find(Of GrapeCity.ActiveReports.Viewer.Win.Viewer)(dialog, "ActiveReportsViewer")
            Assert.Same(document, viewer.Document)
            ' The fourth toolbar item is the viewer's PDF出力 button.
            Assert.Equal("PDF出力", viewer.Toolbar.ToolStrip.Items(3).Text)
            ' ExportPdfButtonClick once its SaveFileDialog is answered.
            Using pdf As New PdfExport()
                pdf.Version = PdfVersion.Pdf17
                pdf.Export(document, pdfPath)
            End Using
            dialog.Close()
        End Using

        Assert.StartsWith("%PDF-1.7", File.ReadAllText(pdfPath, System.Text.Encoding.GetEncoding("ISO-8859-1")))
        Assert.Equal(1, PdfPageCount(pdfPath))
    End Sub

    ' The first page is chosen by 判定区分 and 申請書種別; 表紙_申請者 spaces the applicants by the same two.
    <Theory>
    <InlineData(1, 1, "計画書", 0.6F)>
    <InlineData(1, 2, "変更計画書", 0.6F)>
    <InlineData(1, 3, "軽微変更該当証明申請書", 0.6F)>
    <InlineData(2, 1, "建築物のエネルギー消費性能の向上等に関する法律第12条第２項の規定による計画通知書", 0.46F)>
    <InlineData(2, 2, "建築物のエネルギー消費性能の向上等に関する法律第12条第３項の規定による計画変更通知書", 0.46F)>
    <InlineData(2, 3, "軽微変更該当証明申請書", 0.6F)>
    Public Sub FirstPageIsChosenByTypeAndListsTheApplicants(判定区分 As Integer, 申請書種別 As Integer, title As String, spacing As Single)
        ' Applicants are found by their four-space prefix. Their Y positions are compared to 3
        ' decimal places. For example, 判定区分 2 with 申請書種別 1 expects a gap of 0.46 inch.
        Dim dialog = OpenPrintDialog(Save(NewPlan(判定区分, 申請書種別, 0, 0, 0)), "CheckBox_計画書_第一面")
        Dim recorded = Items(CreatePages(dialog).Pages.Single())

        Assert.Contains(title, recorded.Select(Function(i) i.Text))
        Dim y = {"申請者甲", "申請者乙", "申請者丙"}.Select(Function(n) recorded.Single(Function(i) i.Text = "    " & n).Y).ToList()
        Assert.Equal(spacing, y(1) - y(0), 3)
        Assert.Equal(spacing, y(2) - y(1), 3)
    End Sub

    ' 別紙 come at 1 other 建築主, 4 その他の設計者 and 3 その他の委任者, in the print dialog and on the screens.
    <Fact>
    Public Sub AttachmentsComeFromTheirCounts()
        Dim pageCounts As New List(Of Integer)
        For Each extra In {0, 1}
            ' With extra 0, the counts are one short of each 別紙 threshold (0, 3 and 2). Extra 1
            ' reaches all three thresholds.
            Dim plan = NewPlan(1, 1, 建築主:=extra, 設計者:=3 + extra, 委任者:=2 + extra)
            Dim path = Save(plan)
            Using dialog = OpenPrintDialog(path)
                Assert.Equal(extra = 1, Find(Of CheckBox)(dialog, "CheckBox_計画書_別紙_他の建築主").Enabled)
                Assert.Equal(extra = 1, Find(Of CheckBox)(dialog, "CheckBox_計画書_別紙_その他の設計者").Enabled)
                Assert.Equal(extra = 1, Find(Of CheckBox)(dialog, "CheckBox_委任状_別紙_その他の委任者").Enabled)
            End Using
            pageCounts.Add(Preview(New 申請書作成画面_計画書_第二面(plan), path).Count)
            Assert.Equal(1 + extra, Preview(New 申請書作成画面_委任状(plan), path).Count)
        Next
        Assert.Equal(pageCounts(0) + 2, pageCounts(1))
    End Sub

    ' Each 住戸 ticks the boxes of its 計算_仕様 codes; figures print only for 計算 ("1"), and nothing
    ' of one 住戸 is left on the next 住戸's page.
    <Fact>
    Public Sub UnitPageTicksTheChosenMethodsAndPrintsFiguresOnlyForCalculation()
        Dim plan = NewPlan(1, 1, 0, 0, 0)
        ' The third 住戸 has empty codes, so its page has no ticked box.
        plan.計画書.第五面.Add(Unit(3, "103", "", ""))
        Dim report As New Reports.計画書_第5面_集約版 With {
            .DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(Save(plan), "//計画書/第五面/住戸に関する事項")}
        report.Run()
        Dim pages = report.Document.Pages
        Dim figures = {"0.75", "1.90", "0.87", "2.80", "40.2", "30.5", "0.76"}

        Assert.Equal(3, pages.Count)
        Assert.Equal({"基準省令第１条第１項第２号イ(1)の基準", "基準省令第１条第１項第２号ロ(1)の基準"}, Ticked(pages(0)).ToArray())
        Assert.Equal({"基準省令第１条第１項第２号イ(2)の基準", "基準省令第１条第１項第２号ロ(3)の基準"}, Ticked(pages(1)).ToArray())
        Assert.Empty(Ticked(pages(2)))
        Dim pageTexts = Texts(pages)
        Assert.All(figures, Sub(f) Assert.Contains(f, pageTexts(0)))
        ' The figures must not show on the later pages, so no value from the first 住戸 is carried
        ' over to the next page.
        Assert.All(figures, Sub(f) Assert.DoesNotContain(f, pageTexts(1) & pageTexts(2)))
    End Sub

End Class
