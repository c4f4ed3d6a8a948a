Namespace Reports
Partial Public Class 計画書_第5面
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the content of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第5面))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_バージョン = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_非住宅部分の床面積_新築_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_基準省令附則第3条の適用の有無_無 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_区分_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_概要_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_区分_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_概要_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_区分_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_概要_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_区分_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_概要_5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_区分_5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途_概要_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の床面積_新築_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_無, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_区分_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_概要_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_区分_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_概要_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_区分_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_概要_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_区分_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_概要_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_区分_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の床面積_増築_全体_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の床面積_改築_全体_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途_概要_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.TextBox_バージョン})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'TextBox_バージョン
        '
        Me.TextBox_バージョン.CanGrow = False
        Me.TextBox_バージョン.Height = 0.1968504!
        Me.TextBox_バージョン.Left = 5.905512!
        Me.TextBox_バージョン.MultiLine = False
        Me.TextBox_バージョン.Name = "TextBox_バージョン"
        Me.TextBox_バージョン.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: bottom; white-sp" & _
    "ace: nowrap; ddo-char-set: 1"
        Me.TextBox_バージョン.Text = Nothing
        Me.TextBox_バージョン.Top = 0.1968504!
        Me.TextBox_バージョン.Width = 1.968504!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Line1, Me.Label3, Me.Label4, Me.Line2, Me.TextBox_非住宅部分の床面積_新築_床面積, Me.Label11, Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有, Me.Label12, Me.TextBox_基準省令附則第3条の適用の有無_無, Me.Label13, Me.Label15, Me.Line11, Me.Label102, Me.Line17, Me.Label108, Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日, Me.TextBox_備考, Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量, Me.Label47, Me.Label7, Me.Label8, Me.Label6, Me.Line6, Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準, Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準, Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, Me.Label5, Me.Label9, Me.Label10, Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量, Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI, Me.Label14, Me.Label16, Me.Label17, Me.Label20, Me.Label21, Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト, Me.Label22, Me.Label23, Me.Label24, Me.TextBox_非住宅部分の用途_区分_1, Me.Label25, Me.TextBox_非住宅部分の用途_概要_2, Me.Label26, Me.TextBox_非住宅部分の用途_区分_2, Me.Label27, Me.TextBox_非住宅部分の用途_概要_3, Me.Label28, Me.TextBox_非住宅部分の用途_区分_3, Me.Label29, Me.TextBox_非住宅部分の用途_概要_4, Me.Label30, Me.TextBox_非住宅部分の用途_区分_4, Me.Label31, Me.TextBox_非住宅部分の用途_概要_5, Me.Label32, Me.TextBox_非住宅部分の用途_区分_5, Me.Label33, Me.Label34, Me.Label35, Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積, Me.Label36, Me.Label37, Me.TextBox_非住宅部分の床面積_増築_全体_床面積, Me.Label38, Me.Label39, Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積, Me.Label40, Me.Label41, Me.TextBox_非住宅部分の床面積_改築_全体_床面積, Me.Label42, Me.Label43, Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積, Me.Label44, Me.Label45, Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積, Me.Label46, Me.Label48, Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積, Me.Label49, Me.Label50, Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積, Me.Label51, Me.Label52, Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.TextBox_非住宅部分の用途_概要_1, Me.Line3, Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI, Me.Label18, Me.Label19, Me.Label61, Me.Label62, Me.Label93, Me.Label94, Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有, Me.Label63, Me.Label64, Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日, Me.Label65})
        Me.Detail.Height = 7.874016!
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.16!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第五面）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 8.34!
        '
        'Label2
        '
        Me.Label2.Height = 0.16!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5909449!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "[非住宅部分に関する事項]"
        Me.Label2.Top = 0.4893701!
        Me.Label2.Width = 2.844!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5904961!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.6493701!
        Me.Line1.Width = 7.279529!
        Me.Line1.X1 = 0.5904961!
        Me.Line1.X2 = 7.870025!
        Me.Line1.Y1 = 0.6493701!
        Me.Line1.Y2 = 0.6493701!
        '
        'Label3
        '
        Me.Label3.Height = 0.16!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5904961!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label3.Text = "【１.非住宅部分の用途】"
        Me.Label3.Top = 0.7143701!
        Me.Label3.Width = 1.395449!
        '
        'Label4
        '
        Me.Label4.Height = 0.16!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5909449!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label4.Text = "【２.非住宅部分の床面積】"
        Me.Label4.Top = 1.64737!
        Me.Label4.Width = 1.671449!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5909449!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.59237!
        Me.Line2.Width = 7.274529!
        Me.Line2.X1 = 0.5909449!
        Me.Line2.X2 = 7.865474!
        Me.Line2.Y1 = 1.59237!
        Me.Line2.Y2 = 1.59237!
        '
        'TextBox_非住宅部分の床面積_新築_床面積
        '
        Me.TextBox_非住宅部分の床面積_新築_床面積.CanGrow = False
        Me.TextBox_非住宅部分の床面積_新築_床面積.DataField = "非住宅部分の床面積/新築_床面積"
        Me.TextBox_非住宅部分の床面積_新築_床面積.Height = 0.159929!
        Me.TextBox_非住宅部分の床面積_新築_床面積.Left = 2.740945!
        Me.TextBox_非住宅部分の床面積_新築_床面積.Name = "TextBox_非住宅部分の床面積_新築_床面積"
        Me.TextBox_非住宅部分の床面積_新築_床面積.OutputFormat = resources.GetString("TextBox_非住宅部分の床面積_新築_床面積.OutputFormat")
        Me.TextBox_非住宅部分の床面積_新築_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分の床面積_新築_床面積.Text = Nothing
        Me.TextBox_非住宅部分の床面積_新築_床面積.Top = 1.94237!
        Me.TextBox_非住宅部分の床面積_新築_床面積.Width = 1.295!
        '
        'Label11
        '
        Me.Label11.Height = 0.16!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.590945!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label11.Text = "【３.基準省令附則第３条又は令和４年改正基準省令附則第２項の適用の有無】"
        Me.Label11.Top = 3.14537!
        Me.Label11.Width = 4.650787!
        '
        'TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有
        '
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.CanGrow = False
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Height = 0.16!
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Left = 0.8597874!
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.MultiLine = False
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Name = "TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有"
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Text = "□"
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Top = 3.416236!
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Width = 0.1980002!
        '
        'Label12
        '
        Me.Label12.Height = 0.16!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.064512!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "基準省令附則第３条の適用有"
        Me.Label12.Top = 3.416236!
        Me.Label12.Width = 2.952756!
        '
        'TextBox_基準省令附則第3条の適用の有無_無
        '
        Me.TextBox_基準省令附則第3条の適用の有無_無.CanGrow = False
        Me.TextBox_基準省令附則第3条の適用の有無_無.Height = 0.16!
        Me.TextBox_基準省令附則第3条の適用の有無_無.Left = 0.8598426!
        Me.TextBox_基準省令附則第3条の適用の有無_無.MultiLine = False
        Me.TextBox_基準省令附則第3条の適用の有無_無.Name = "TextBox_基準省令附則第3条の適用の有無_無"
        Me.TextBox_基準省令附則第3条の適用の有無_無.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第3条の適用の有無_無.Text = "□"
        Me.TextBox_基準省令附則第3条の適用の有無_無.Top = 4.191732!
        Me.TextBox_基準省令附則第3条の適用の有無_無.Width = 0.1980002!
        '
        'Label13
        '
        Me.Label13.Height = 0.16!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.064567!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "無"
        Me.Label13.Top = 4.191732!
        Me.Label13.Width = 0.3149606!
        '
        'Label15
        '
        Me.Label15.Height = 0.16!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.5909449!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label15.Text = "【４.非住宅部分のエネルギー消費性能】"
        Me.Label15.Top = 4.50315!
        Me.Label15.Width = 2.215!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0.5909449!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.07337!
        Me.Line11.Width = 7.273999!
        Me.Line11.X1 = 0.5909449!
        Me.Line11.X2 = 7.864944!
        Me.Line11.Y1 = 3.07337!
        Me.Line11.Y2 = 3.07337!
        '
        'Label102
        '
        Me.Label102.Height = 0.16!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.548425!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label102.Text = "（竣工年月日"
        Me.Label102.Top = 3.605512!
        Me.Label102.Width = 0.7389058!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 0.5909449!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 7.105906!
        Me.Line17.Width = 7.279001!
        Me.Line17.X1 = 0.5909449!
        Me.Line17.X2 = 7.869946!
        Me.Line17.Y1 = 7.105906!
        Me.Line17.Y2 = 7.105906!
        '
        'Label108
        '
        Me.Label108.Height = 0.2!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.5909449!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label108.Text = "【５.備考】"
        Me.Label108.Top = 7.170905!
        Me.Label108.Width = 1.48!
        '
        'TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日
        '
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.CanGrow = False
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Height = 0.16!
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Left = 2.367889!
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.MultiLine = False
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Name = "TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日"
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Text = Nothing
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Top = 3.605512!
        Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Width = 1.102362!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.DataField = "備考"
        Me.TextBox_備考.Height = 0.59!
        Me.TextBox_備考.Left = 1.956528!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 7.170905!
        Me.TextBox_備考.Width = 5.917945!
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.CanGrow = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Height = 0.16!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Left = 2.617772!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号" & _
    "イの基準_基準一次エネルギー消費量"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.OutputFormat")
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Text = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Top = 5.190832!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Width = 0.7874016!
        '
        'Label47
        '
        Me.Label47.Height = 0.16!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.035945!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label47.Text = ")"
        Me.Label47.Top = 1.94237!
        Me.Label47.Width = 0.1039998!
        '
        'Label7
        '
        Me.Label7.Height = 0.16!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.139315!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "(床面積)"
        Me.Label7.Top = 1.647339!
        Me.Label7.Width = 0.511811!
        '
        'Label8
        '
        Me.Label8.Height = 0.16!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.645614!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "(開放部分を除いた部分の床面積)"
        Me.Label8.Top = 1.647339!
        Me.Label8.Width = 1.853999!
        '
        'Label6
        '
        Me.Label6.Height = 0.16!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.551575!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label6.Text = "竣工）"
        Me.Label6.Top = 3.605512!
        Me.Label6.Width = 0.4892994!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.5959449!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 4.440151!
        Me.Line6.Width = 7.279!
        Me.Line6.X1 = 0.5959449!
        Me.Line6.X2 = 7.874945!
        Me.Line6.Y1 = 4.440151!
        Me.Line6.Y2 = 4.440151!
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.CanGrow = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Height = 0.16!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Left = 0.8599448!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.MultiLine = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号" & _
    "イの基準"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Text = "□"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Top = 4.963812!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Width = 0.1980002!
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.CanGrow = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Height = 0.16!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Left = 0.8598427!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.MultiLine = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号" & _
    "ロの基準"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Text = "□"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Top = 5.986615!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Width = 0.1980002!
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.CanGrow = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Height = 0.16!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Left = 0.8599448!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.MultiLine = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法" & _
    "及びその結果"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = "□"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Top = 6.544039!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Width = 0.1980002!
        '
        'Label5
        '
        Me.Label5.Height = 0.16!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.057945!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "基準省令第１条第１項第１号イの基準"
        Me.Label5.Top = 4.963812!
        Me.Label5.Width = 2.083!
        '
        'Label9
        '
        Me.Label9.Height = 0.16!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.057874!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "基準省令第１条第１項第１号ロの基準"
        Me.Label9.Top = 5.986615!
        Me.Label9.Width = 2.047244!
        '
        'Label10
        '
        Me.Label10.Height = 0.1599998!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.057945!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label10.Text = "国土交通大臣が認める方法及びその結果"
        Me.Label10.Top = 6.544039!
        Me.Label10.Width = 2.492!
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.CanGrow = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Height = 0.16!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Left = 2.617772!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号" & _
    "イの基準_設計一次エネルギー消費量"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.OutputFormat")
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Text = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Top = 5.432834!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.CanGrow = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Height = 0.16!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Left = 1.896906!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号" & _
    "イの基準_BEI"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.OutputFormat = resources.GetString("TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.OutputFormat")
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Text = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Top = 5.675084!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Width = 0.5511811!
        '
        'Label14
        '
        Me.Label14.Height = 0.16!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.057945!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label14.Text = "基準一次エネルギー消費量"
        Me.Label14.Top = 5.190811!
        Me.Label14.Width = 1.516!
        '
        'Label16
        '
        Me.Label16.Height = 0.16!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.057945!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label16.Text = "設計一次エネルギー消費量"
        Me.Label16.Top = 5.432812!
        Me.Label16.Width = 1.516!
        '
        'Label17
        '
        Me.Label17.Height = 0.16!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.057945!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label17.Text = "ＢＥＩ"
        Me.Label17.Top = 5.675308!
        Me.Label17.Width = 0.5511811!
        '
        'Label20
        '
        Me.Label20.Height = 0.16!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.668669!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label20.Text = "("
        Me.Label20.Top = 5.675197!
        Me.Label20.Width = 0.177!
        '
        'Label21
        '
        Me.Label21.Height = 0.16!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.505669!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label21.Text = ")"
        Me.Label21.Top = 5.675197!
        Me.Label21.Width = 0.177!
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.CanGrow = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Height = 0.16!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Left = 1.150787!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.MultiLine = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法" & _
    "及びその結果_テキスト"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Text = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Top = 6.796851!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Width = 5.896!
        '
        'Label22
        '
        Me.Label22.Height = 0.16!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.057788!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label22.Text = "("
        Me.Label22.Top = 6.79685!
        Me.Label22.Width = 0.09300001!
        '
        'Label23
        '
        Me.Label23.Height = 0.16!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 7.046792!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label23.Text = ")"
        Me.Label23.Top = 6.796851!
        Me.Label23.Width = 0.177!
        '
        'Label24
        '
        Me.Label24.Height = 0.16!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 2.032945!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label24.Text = "("
        Me.Label24.Top = 0.7143701!
        Me.Label24.Width = 0.08900018!
        '
        'TextBox_非住宅部分の用途_区分_1
        '
        Me.TextBox_非住宅部分の用途_区分_1.CanGrow = False
        Me.TextBox_非住宅部分の用途_区分_1.DataField = "非住宅部分の用途/区分1"
        Me.TextBox_非住宅部分の用途_区分_1.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_区分_1.Left = 2.121945!
        Me.TextBox_非住宅部分の用途_区分_1.Name = "TextBox_非住宅部分の用途_区分_1"
        Me.TextBox_非住宅部分の用途_区分_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_区分_1.Text = Nothing
        Me.TextBox_非住宅部分の用途_区分_1.Top = 0.7143701!
        Me.TextBox_非住宅部分の用途_区分_1.Width = 0.3629999!
        '
        'Label25
        '
        Me.Label25.Height = 0.16!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.489945!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label25.Text = ")"
        Me.Label25.Top = 0.7143701!
        Me.Label25.Width = 0.0890002!
        '
        'TextBox_非住宅部分の用途_概要_2
        '
        Me.TextBox_非住宅部分の用途_概要_2.CanGrow = False
        Me.TextBox_非住宅部分の用途_概要_2.DataField = "非住宅部分の用途/概要2"
        Me.TextBox_非住宅部分の用途_概要_2.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_概要_2.Left = 2.578945!
        Me.TextBox_非住宅部分の用途_概要_2.MultiLine = False
        Me.TextBox_非住宅部分の用途_概要_2.Name = "TextBox_非住宅部分の用途_概要_2"
        Me.TextBox_非住宅部分の用途_概要_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_概要_2.Text = Nothing
        Me.TextBox_非住宅部分の用途_概要_2.Top = 0.8743703!
        Me.TextBox_非住宅部分の用途_概要_2.Width = 5.296!
        '
        'Label26
        '
        Me.Label26.Height = 0.16!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 2.027945!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label26.Text = "("
        Me.Label26.Top = 0.8743703!
        Me.Label26.Width = 0.0890002!
        '
        'TextBox_非住宅部分の用途_区分_2
        '
        Me.TextBox_非住宅部分の用途_区分_2.CanGrow = False
        Me.TextBox_非住宅部分の用途_区分_2.DataField = "非住宅部分の用途/区分2"
        Me.TextBox_非住宅部分の用途_区分_2.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_区分_2.Left = 2.126945!
        Me.TextBox_非住宅部分の用途_区分_2.Name = "TextBox_非住宅部分の用途_区分_2"
        Me.TextBox_非住宅部分の用途_区分_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_区分_2.Text = Nothing
        Me.TextBox_非住宅部分の用途_区分_2.Top = 0.8743703!
        Me.TextBox_非住宅部分の用途_区分_2.Width = 0.3629999!
        '
        'Label27
        '
        Me.Label27.Height = 0.16!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.484945!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label27.Text = ")"
        Me.Label27.Top = 0.8743703!
        Me.Label27.Width = 0.0890002!
        '
        'TextBox_非住宅部分の用途_概要_3
        '
        Me.TextBox_非住宅部分の用途_概要_3.CanGrow = False
        Me.TextBox_非住宅部分の用途_概要_3.DataField = "非住宅部分の用途/概要3"
        Me.TextBox_非住宅部分の用途_概要_3.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_概要_3.Left = 2.578945!
        Me.TextBox_非住宅部分の用途_概要_3.MultiLine = False
        Me.TextBox_非住宅部分の用途_概要_3.Name = "TextBox_非住宅部分の用途_概要_3"
        Me.TextBox_非住宅部分の用途_概要_3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_概要_3.Text = Nothing
        Me.TextBox_非住宅部分の用途_概要_3.Top = 1.03437!
        Me.TextBox_非住宅部分の用途_概要_3.Width = 5.296!
        '
        'Label28
        '
        Me.Label28.Height = 0.16!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 2.027945!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label28.Text = "("
        Me.Label28.Top = 1.03437!
        Me.Label28.Width = 0.0890002!
        '
        'TextBox_非住宅部分の用途_区分_3
        '
        Me.TextBox_非住宅部分の用途_区分_3.CanGrow = False
        Me.TextBox_非住宅部分の用途_区分_3.DataField = "非住宅部分の用途/区分3"
        Me.TextBox_非住宅部分の用途_区分_3.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_区分_3.Left = 2.126945!
        Me.TextBox_非住宅部分の用途_区分_3.Name = "TextBox_非住宅部分の用途_区分_3"
        Me.TextBox_非住宅部分の用途_区分_3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_区分_3.Text = Nothing
        Me.TextBox_非住宅部分の用途_区分_3.Top = 1.03437!
        Me.TextBox_非住宅部分の用途_区分_3.Width = 0.3629999!
        '
        'Label29
        '
        Me.Label29.Height = 0.16!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.484945!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label29.Text = ")"
        Me.Label29.Top = 1.03437!
        Me.Label29.Width = 0.0890002!
        '
        'TextBox_非住宅部分の用途_概要_4
        '
        Me.TextBox_非住宅部分の用途_概要_4.CanGrow = False
        Me.TextBox_非住宅部分の用途_概要_4.DataField = "非住宅部分の用途/概要4"
        Me.TextBox_非住宅部分の用途_概要_4.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_概要_4.Left = 2.578945!
        Me.TextBox_非住宅部分の用途_概要_4.MultiLine = False
        Me.TextBox_非住宅部分の用途_概要_4.Name = "TextBox_非住宅部分の用途_概要_4"
        Me.TextBox_非住宅部分の用途_概要_4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_概要_4.Text = Nothing
        Me.TextBox_非住宅部分の用途_概要_4.Top = 1.19437!
        Me.TextBox_非住宅部分の用途_概要_4.Width = 5.296!
        '
        'Label30
        '
        Me.Label30.Height = 0.16!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 2.032945!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "("
        Me.Label30.Top = 1.19437!
        Me.Label30.Width = 0.0890002!
        '
        'TextBox_非住宅部分の用途_区分_4
        '
        Me.TextBox_非住宅部分の用途_区分_4.CanGrow = False
        Me.TextBox_非住宅部分の用途_区分_4.DataField = "非住宅部分の用途/区分4"
        Me.TextBox_非住宅部分の用途_区分_4.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_区分_4.Left = 2.126945!
        Me.TextBox_非住宅部分の用途_区分_4.Name = "TextBox_非住宅部分の用途_区分_4"
        Me.TextBox_非住宅部分の用途_区分_4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_区分_4.Text = Nothing
        Me.TextBox_非住宅部分の用途_区分_4.Top = 1.19437!
        Me.TextBox_非住宅部分の用途_区分_4.Width = 0.3629999!
        '
        'Label31
        '
        Me.Label31.Height = 0.16!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 2.489945!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label31.Text = ")"
        Me.Label31.Top = 1.19437!
        Me.Label31.Width = 0.0890002!
        '
        'TextBox_非住宅部分の用途_概要_5
        '
        Me.TextBox_非住宅部分の用途_概要_5.CanGrow = False
        Me.TextBox_非住宅部分の用途_概要_5.DataField = "非住宅部分の用途/概要5"
        Me.TextBox_非住宅部分の用途_概要_5.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_概要_5.Left = 2.578945!
        Me.TextBox_非住宅部分の用途_概要_5.MultiLine = False
        Me.TextBox_非住宅部分の用途_概要_5.Name = "TextBox_非住宅部分の用途_概要_5"
        Me.TextBox_非住宅部分の用途_概要_5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_概要_5.Text = Nothing
        Me.TextBox_非住宅部分の用途_概要_5.Top = 1.35437!
        Me.TextBox_非住宅部分の用途_概要_5.Width = 5.296!
        '
        'Label32
        '
        Me.Label32.Height = 0.16!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.032945!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label32.Text = "("
        Me.Label32.Top = 1.35437!
        Me.Label32.Width = 0.0890002!
        '
        'TextBox_非住宅部分の用途_区分_5
        '
        Me.TextBox_非住宅部分の用途_区分_5.CanGrow = False
        Me.TextBox_非住宅部分の用途_区分_5.DataField = "非住宅部分の用途/区分5"
        Me.TextBox_非住宅部分の用途_区分_5.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_区分_5.Left = 2.121945!
        Me.TextBox_非住宅部分の用途_区分_5.Name = "TextBox_非住宅部分の用途_区分_5"
        Me.TextBox_非住宅部分の用途_区分_5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_区分_5.Text = Nothing
        Me.TextBox_非住宅部分の用途_区分_5.Top = 1.35437!
        Me.TextBox_非住宅部分の用途_区分_5.Width = 0.3629999!
        '
        'Label33
        '
        Me.Label33.Height = 0.16!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 2.489945!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label33.Text = ")"
        Me.Label33.Top = 1.35437!
        Me.Label33.Width = 0.0890002!
        '
        'Label34
        '
        Me.Label34.Height = 0.16!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.8189451!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label34.Text = "【イ. 新築】"
        Me.Label34.Top = 1.94237!
        Me.Label34.Width = 0.827!
        '
        'Label35
        '
        Me.Label35.Height = 0.16!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 2.636945!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "("
        Me.Label35.Top = 1.94237!
        Me.Label35.Width = 0.1039998!
        '
        'Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積
        '
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.CanGrow = False
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.DataField = "非住宅部分の床面積/新築_開放部分を除いた部分の床面積"
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Left = 4.904945!
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Name = "Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積"
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.OutputFormat")
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Text = Nothing
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Top = 1.94237!
        Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label36
        '
        Me.Label36.Height = 0.16!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 6.215945!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = ")"
        Me.Label36.Top = 1.94237!
        Me.Label36.Width = 0.1039998!
        '
        'Label37
        '
        Me.Label37.Height = 0.16!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 4.800945!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label37.Text = "("
        Me.Label37.Top = 1.94237!
        Me.Label37.Width = 0.1039998!
        '
        'TextBox_非住宅部分の床面積_増築_全体_床面積
        '
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.CanGrow = False
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.DataField = "非住宅部分の床面積/増築_全体_床面積"
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Height = 0.159929!
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Left = 2.740945!
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Name = "TextBox_非住宅部分の床面積_増築_全体_床面積"
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.OutputFormat = resources.GetString("TextBox_非住宅部分の床面積_増築_全体_床面積.OutputFormat")
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Text = Nothing
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Top = 2.18237!
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Width = 1.295!
        '
        'Label38
        '
        Me.Label38.Height = 0.16!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.035945!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = ")"
        Me.Label38.Top = 2.18237!
        Me.Label38.Width = 0.1039998!
        '
        'Label39
        '
        Me.Label39.Height = 0.16!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 2.636945!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label39.Text = "("
        Me.Label39.Top = 2.18237!
        Me.Label39.Width = 0.1039998!
        '
        'TextBox_非住宅部分の床面積_増築_増築部分_床面積
        '
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.CanGrow = False
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.DataField = "非住宅部分の床面積/増築_増築部分_床面積"
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Height = 0.159929!
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Left = 2.740945!
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Name = "TextBox_非住宅部分の床面積_増築_増築部分_床面積"
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.OutputFormat = resources.GetString("TextBox_非住宅部分の床面積_増築_増築部分_床面積.OutputFormat")
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Text = Nothing
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Top = 2.41137!
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Width = 1.295!
        '
        'Label40
        '
        Me.Label40.Height = 0.16!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 4.035945!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label40.Text = ")"
        Me.Label40.Top = 2.41137!
        Me.Label40.Width = 0.1039998!
        '
        'Label41
        '
        Me.Label41.Height = 0.16!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 2.636945!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label41.Text = "("
        Me.Label41.Top = 2.41137!
        Me.Label41.Width = 0.1039998!
        '
        'TextBox_非住宅部分の床面積_改築_全体_床面積
        '
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.CanGrow = False
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.DataField = "非住宅部分の床面積/改築_全体_床面積"
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Height = 0.159929!
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Left = 2.740945!
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Name = "TextBox_非住宅部分の床面積_改築_全体_床面積"
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.OutputFormat = resources.GetString("TextBox_非住宅部分の床面積_改築_全体_床面積.OutputFormat")
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Text = Nothing
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Top = 2.64037!
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Width = 1.295!
        '
        'Label42
        '
        Me.Label42.Height = 0.16!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.035945!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label42.Text = ")"
        Me.Label42.Top = 2.64037!
        Me.Label42.Width = 0.1039998!
        '
        'Label43
        '
        Me.Label43.Height = 0.16!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 2.636945!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label43.Text = "("
        Me.Label43.Top = 2.64037!
        Me.Label43.Width = 0.1039998!
        '
        'TextBox_非住宅部分の床面積_改築_増築部分_床面積
        '
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.CanGrow = False
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.DataField = "非住宅部分の床面積/改築_改築部分_床面積"
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.Height = 0.159929!
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.Left = 2.740945!
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.Name = "TextBox_非住宅部分の床面積_改築_増築部分_床面積"
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.OutputFormat = resources.GetString("TextBox_非住宅部分の床面積_改築_増築部分_床面積.OutputFormat")
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.Text = Nothing
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.Top = 2.85937!
        Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積.Width = 1.295!
        '
        'Label44
        '
        Me.Label44.Height = 0.16!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.035945!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label44.Text = ")"
        Me.Label44.Top = 2.85937!
        Me.Label44.Width = 0.1039998!
        '
        'Label45
        '
        Me.Label45.Height = 0.16!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.636945!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label45.Text = "("
        Me.Label45.Top = 2.85937!
        Me.Label45.Width = 0.1039998!
        '
        'TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.CanGrow = False
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DataField = "非住宅部分の床面積/増築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Left = 4.904945!
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Name = "TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Top = 2.18237!
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label46
        '
        Me.Label46.Height = 0.16!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 6.215945!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label46.Text = ")"
        Me.Label46.Top = 2.18237!
        Me.Label46.Width = 0.1039998!
        '
        'Label48
        '
        Me.Label48.Height = 0.16!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 4.800945!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label48.Text = "("
        Me.Label48.Top = 2.18237!
        Me.Label48.Width = 0.1039998!
        '
        'TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.CanGrow = False
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DataField = "非住宅部分の床面積/増築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Left = 4.904945!
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Name = "TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Top = 2.41137!
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label49
        '
        Me.Label49.Height = 0.16!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 6.215945!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label49.Text = ")"
        Me.Label49.Top = 2.41137!
        Me.Label49.Width = 0.1039998!
        '
        'Label50
        '
        Me.Label50.Height = 0.16!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.800945!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label50.Text = "("
        Me.Label50.Top = 2.41137!
        Me.Label50.Width = 0.1039998!
        '
        'TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.CanGrow = False
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DataField = "非住宅部分の床面積/改築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Left = 4.904945!
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Name = "TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Top = 2.64037!
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label51
        '
        Me.Label51.Height = 0.16!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 6.215945!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label51.Text = ")"
        Me.Label51.Top = 2.64037!
        Me.Label51.Width = 0.1039998!
        '
        'Label52
        '
        Me.Label52.Height = 0.16!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.800945!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label52.Text = "("
        Me.Label52.Top = 2.64037!
        Me.Label52.Width = 0.1039998!
        '
        'TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.CanGrow = False
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.DataField = "非住宅部分の床面積/改築_改築部分_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Left = 4.904945!
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Name = "TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Top = 2.85937!
        Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label53
        '
        Me.Label53.Height = 0.16!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 6.215945!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label53.Text = ")"
        Me.Label53.Top = 2.85937!
        Me.Label53.Width = 0.1039998!
        '
        'Label54
        '
        Me.Label54.Height = 0.16!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.800945!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label54.Text = "("
        Me.Label54.Top = 2.85937!
        Me.Label54.Width = 0.1039998!
        '
        'Label55
        '
        Me.Label55.Height = 0.16!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.8189449!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label55.Text = "【ロ. 増築】"
        Me.Label55.Top = 2.18237!
        Me.Label55.Width = 0.827!
        '
        'Label56
        '
        Me.Label56.Height = 0.16!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.8189449!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label56.Text = "【ハ. 改築】"
        Me.Label56.Top = 2.64037!
        Me.Label56.Width = 0.827!
        '
        'Label57
        '
        Me.Label57.Height = 0.16!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 2.074945!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label57.Text = "全　　体"
        Me.Label57.Top = 2.18237!
        Me.Label57.Width = 0.4990001!
        '
        'Label58
        '
        Me.Label58.Height = 0.16!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 2.074945!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label58.Text = "全　　体"
        Me.Label58.Top = 2.64037!
        Me.Label58.Width = 0.4990001!
        '
        'Label59
        '
        Me.Label59.Height = 0.16!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 2.079945!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label59.Text = "増築部分"
        Me.Label59.Top = 2.41137!
        Me.Label59.Width = 0.4990001!
        '
        'Label60
        '
        Me.Label60.Height = 0.16!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 2.074945!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label60.Text = "改築部分"
        Me.Label60.Top = 2.85937!
        Me.Label60.Width = 0.4990001!
        '
        'TextBox_非住宅部分の用途_概要_1
        '
        Me.TextBox_非住宅部分の用途_概要_1.CanGrow = False
        Me.TextBox_非住宅部分の用途_概要_1.DataField = "非住宅部分の用途/概要1"
        Me.TextBox_非住宅部分の用途_概要_1.Height = 0.1601022!
        Me.TextBox_非住宅部分の用途_概要_1.Left = 2.597945!
        Me.TextBox_非住宅部分の用途_概要_1.MultiLine = False
        Me.TextBox_非住宅部分の用途_概要_1.Name = "TextBox_非住宅部分の用途_概要_1"
        Me.TextBox_非住宅部分の用途_概要_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途_概要_1.Text = Nothing
        Me.TextBox_非住宅部分の用途_概要_1.Top = 0.7143701!
        Me.TextBox_非住宅部分の用途_概要_1.Width = 5.296!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.596063!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 7.78071!
        Me.Line3.Width = 7.279!
        Me.Line3.X1 = 0.596063!
        Me.Line3.X2 = 7.875063!
        Me.Line3.Y1 = 7.78071!
        Me.Line3.Y2 = 7.78071!
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.CanGrow = False
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Height = 0.16!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Left = 1.896906!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号" & _
    "ロの基準_BEI"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.OutputFormat = resources.GetString("TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.OutputFormat")
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
    "o-char-set: 128"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Text = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Top = 6.229416!
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Width = 0.5511811!
        '
        'Label18
        '
        Me.Label18.Height = 0.16!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.057945!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label18.Text = "ＢＥＩ"
        Me.Label18.Top = 6.229639!
        Me.Label18.Width = 0.551181!
        '
        'Label19
        '
        Me.Label19.Height = 0.16!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.66867!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label19.Text = "("
        Me.Label19.Top = 6.229528!
        Me.Label19.Width = 0.177!
        '
        'Label61
        '
        Me.Label61.Height = 0.16!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 2.50567!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label61.Text = ")"
        Me.Label61.Top = 6.229528!
        Me.Label61.Width = 0.177!
        '
        'Label62
        '
        Me.Label62.Height = 0.16!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.7114174!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label62.Text = "（一次エネルギー消費量に関する事項）"
        Me.Label62.Top = 4.737402!
        Me.Label62.Width = 2.405906!
        '
        'Label93
        '
        Me.Label93.Height = 0.1574803!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 3.462205!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; dd" & _
    "o-char-set: 128"
        Me.Label93.Text = "GJ/年"
        Me.Label93.Top = 5.190945!
        Me.Label93.Width = 0.3543307!
        '
        'Label94
        '
        Me.Label94.Height = 0.1574803!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 3.462205!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; dd" & _
    "o-char-set: 128"
        Me.Label94.Text = "GJ/年"
        Me.Label94.Top = 5.432678!
        Me.Label94.Width = 0.3543307!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有
        '
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.CanGrow = False
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Height = 0.16!
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Left = 0.8598425!
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.MultiLine = False
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Name = "TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有"
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Text = "□"
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Top = 3.803937!
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Width = 0.1980002!
        '
        'Label63
        '
        Me.Label63.Height = 0.16!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 1.064567!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label63.Text = "令和４年改正基準省令附則第２項の適用有"
        Me.Label63.Top = 3.803937!
        Me.Label63.Width = 2.952756!
        '
        'Label64
        '
        Me.Label64.Height = 0.16!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 1.548425!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label64.Text = "（竣工年月日"
        Me.Label64.Top = 3.993214!
        Me.Label64.Width = 0.7389056!
        '
        'TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日
        '
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.CanGrow = False
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Height = 0.16!
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Left = 2.367717!
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.MultiLine = False
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Name = "TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年" & _
    "月日"
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Text = Nothing
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Top = 3.993214!
        Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Width = 1.102362!
        '
        'Label65
        '
        Me.Label65.Height = 0.16!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 3.551575!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label65.Text = "竣工）"
        Me.Label65.Top = 3.993214!
        Me.Label65.Width = 0.4892994!
        '
        '計画書_第5面
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.261672!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; colo" & _
            "r: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の床面積_新築_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_無, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_区分_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_概要_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_区分_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_概要_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_区分_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_概要_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_区分_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_概要_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_区分_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Textbox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の床面積_増築_全体_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の床面積_改築_全体_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の床面積_改築_増築部分_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途_概要_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
