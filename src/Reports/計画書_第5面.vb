' Fills one page of a section report from an XML data source while its detail section is
' formatted. The single handler reads the bound data and writes the application version. It then
' uses two coded selection fields to put a "■" mark in the matching option box and copy that
' option's related values into its boxes. Option Strict Off lets the handler assign the
' Object-typed DataSource to an XMLDataSource variable without an explicit cast.
Option Strict Off
Option Explicit On

Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports

Namespace Reports
''' <summary>
''' 計画書_第5面
''' </summary>
Partial Public Class 計画書_第5面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These are the page's layout controls, and WithEvents lets this class handle their events.
    ''' The handler below writes only into TextBox controls, by name; the Label and Line controls
    ''' are not touched in code.
    ''' </summary>
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_非住宅部分の床面積_増築_全体_床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_非住宅部分の床面積_増築_増築部分_床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_非住宅部分の床面積_改築_全体_床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_非住宅部分の床面積_改築_増築部分_床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_非住宅部分の用途_概要_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Shows BEI only for selection code "2". Code "1" writes BEI into its own box, although both
    ''' boxes read the same BEI field.
    ''' </summary>
    Private WithEvents TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_バージョン As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Receives the "■" mark when the 適用の有無 code is "2", and the box declared after it receives the
    ''' converted completion date.
    ''' </summary>
    Private WithEvents TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Runs when the detail section is formatted, so every value is set before that section
    ''' renders. Neither Select Case has a Case Else, so an unlisted code leaves every option box as
    ''' designed.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' DataSource must hold an XMLDataSource; any other object makes this implicit conversion
        ' fail at run time, and Nothing makes the later Field calls fail.
        Dim ds As Data.XMLDataSource
        ds = DataSource

        ' Written on every format pass, so the version appears even when both selection codes
        ' match nothing.
        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport

        ' Codes "1", "2" and "0" each mark exactly one box. Codes "1" and "2" both read the same
        ' 竣工年月日 field and pass it through ConvertJapanCalendar into the date box of their own
        ' option. For example, code "2" marks the 令和４年 option and fills its date box, and leaves
        ' the 基準省令附則第３条 date box untouched.
        Select Case NothingToEmpty(ds.Field("基準省令附則第3条の適用の有無/適用の有無"))
            Case "1"
                TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Text = "■"
                TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Text = ConvertJapanCalendar(ds.Field("基準省令附則第3条の適用の有無/竣工年月日"))
            Case "2"
                TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Text = "■"
                TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Text = ConvertJapanCalendar(ds.Field("基準省令附則第3条の適用の有無/竣工年月日"))
            Case "0"
                ' Code "0" sets only the mark, so no date is written for it even if 竣工年月日 holds a
                ' value.
                TextBox_基準省令附則第3条の適用の有無_無.Text = "■"
        End Select

        '***** 【１】非住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項 *****
        Select Case NothingToEmpty(ds.Field("非住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/一次エネルギー消費量に関する事項_選択"))
            Case "1" '該当箇所は「■」+計算値項目あり
                TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Text = "■"
                ' Assigning through Value rather than Text passes the field as a value and leaves
                ' its display to the control. Code "1" fills three such boxes, code "2" fills only
                ' BEI, and code "3" fills a text box instead.
                TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Value = NothingToEmpty(ds.Field("非住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/基準一次エネルギー消費量"))
                TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Value = NothingToEmpty(ds.Field("非住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/設計一次エネルギー消費量"))
                TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Value = NothingToEmpty(ds.Field("非住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/BEI"))
            Case "2" '該当箇所は「■」+計算値項目あり
                TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Text = "■"
                TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Value = NothingToEmpty(ds.Field("非住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/BEI"))
            Case "3" '該当箇所は「■」+テキスト入力項目あり
                TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = "■"
                ' Uses Text rather than Value because this option carries free text describing the
                ' method and its result, not a calculated figure.
                TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Text = NothingToEmpty(ds.Field("非住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/国土交通大臣が認める方法及びその結果"))
        End Select

    End Sub

End Class
End Namespace
