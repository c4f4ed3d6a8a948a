Namespace Reports
Partial Public Class 計画書_第6面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第6面))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_住宅部分の床面積_新築_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_基準省令附則第4条の適用の有無_有 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_基準省令附則第4条の適用の有無_無 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の住戸の数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分の床面積_増築_全体_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分の床面積_改築_全体_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_基準省令附則第2条の適用の有無_有 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_基準省令附則第2条の適用の有無_無 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_バージョン = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分の床面積_新築_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第4条の適用の有無_有, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第4条の適用の有無_無, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の住戸の数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分の床面積_増築_全体_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分の床面積_増築_増築部分_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分の床面積_改築_全体_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分の床面積_改築_増築部分_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第2条の適用の有無_有, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_基準省令附則第2条の適用の有無_無, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Line1, Me.Label3, Me.Label4, Me.Line2, Me.TextBox_住宅部分の床面積_新築_床面積, Me.Label11, Me.TextBox_基準省令附則第4条の適用の有無_有, Me.Label12, Me.TextBox_基準省令附則第4条の適用の有無_無, Me.Label13, Me.Label15, Me.Line11, Me.Label102, Me.Line17, Me.Label108, Me.Line20, Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日, Me.TextBox_備考, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量, Me.Label47, Me.Label7, Me.Label8, Me.Label6, Me.Line6, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, Me.Label5, Me.Label9, Me.Label10, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI, Me.Label16, Me.Label17, Me.Label20, Me.Label21, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト, Me.Label22, Me.Label23, Me.TextBox_建築物の住戸の数, Me.Label25, Me.Label34, Me.Label35, Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積, Me.Label36, Me.Label37, Me.TextBox_住宅部分の床面積_増築_全体_床面積, Me.Label38, Me.Label39, Me.TextBox_住宅部分の床面積_増築_増築部分_床面積, Me.Label40, Me.Label41, Me.TextBox_住宅部分の床面積_改築_全体_床面積, Me.Label42, Me.Label43, Me.TextBox_住宅部分の床面積_改築_増築部分_床面積, Me.Label44, Me.Label45, Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積, Me.Label46, Me.Label48, Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積, Me.Label49, Me.Label50, Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積, Me.Label51, Me.Label52, Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label24, Me.TextBox_基準省令附則第2条の適用の有無_有, Me.Label26, Me.TextBox_基準省令附則第2条の適用の有無_無, Me.Label27, Me.Line3, Me.Label28, Me.Label18, Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準, Me.Label63, Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果, Me.Label64, Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト, Me.Label65, Me.Label66, Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外, Me.Label67, Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準, Me.Label77, Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準, Me.Label78, Me.Label79, Me.Label14, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準, Me.Label30, Me.Label80, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号, Me.Label81, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号, Me.Label86, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号, Me.Label87, Me.Label88, Me.Label89, Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI, Me.Label90, Me.Label91, Me.Label92, Me.Label93, Me.Label94})
        Me.Detail.Height = 9.84252!
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.16!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第六面）"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 8.34!
        '
        'Label2
        '
        Me.Label2.Height = 0.16!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5909449!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "[住宅部分に関する事項]"
        Me.Label2.Top = 0.4893701!
        Me.Label2.Width = 2.844!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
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
        Me.Label3.Text = "【１.建築物の住戸の数】"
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
        Me.Label4.Text = "【２.住宅部分の床面積】"
        Me.Label4.Top = 1.00137!
        Me.Label4.Width = 1.671449!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.5909449!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.9253702!
        Me.Line2.Width = 7.274529!
        Me.Line2.X1 = 0.5909449!
        Me.Line2.X2 = 7.865474!
        Me.Line2.Y1 = 0.9253702!
        Me.Line2.Y2 = 0.9253702!
        '
        'TextBox_住宅部分の床面積_新築_床面積
        '
        Me.TextBox_住宅部分の床面積_新築_床面積.CanGrow = False
        Me.TextBox_住宅部分の床面積_新築_床面積.DataField = "住宅部分の床面積/新築_床面積"
        Me.TextBox_住宅部分の床面積_新築_床面積.Height = 0.159929!
        Me.TextBox_住宅部分の床面積_新築_床面積.Left = 2.741394!
        Me.TextBox_住宅部分の床面積_新築_床面積.Name = "TextBox_住宅部分の床面積_新築_床面積"
        Me.TextBox_住宅部分の床面積_新築_床面積.OutputFormat = resources.GetString("TextBox_住宅部分の床面積_新築_床面積.OutputFormat")
        Me.TextBox_住宅部分の床面積_新築_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分の床面積_新築_床面積.Text = Nothing
        Me.TextBox_住宅部分の床面積_新築_床面積.Top = 1.296299!
        Me.TextBox_住宅部分の床面積_新築_床面積.Width = 1.295!
        '
        'Label11
        '
        Me.Label11.Height = 0.16!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5908898!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label11.Text = "【４.基準省令附則第４条の適用の有無】"
        Me.Label11.Top = 3.290646!
        Me.Label11.Width = 2.286!
        '
        'TextBox_基準省令附則第4条の適用の有無_有
        '
        Me.TextBox_基準省令附則第4条の適用の有無_有.CanGrow = False
        Me.TextBox_基準省令附則第4条の適用の有無_有.Height = 0.16!
        Me.TextBox_基準省令附則第4条の適用の有無_有.Left = 0.9841969!
        Me.TextBox_基準省令附則第4条の適用の有無_有.MultiLine = False
        Me.TextBox_基準省令附則第4条の適用の有無_有.Name = "TextBox_基準省令附則第4条の適用の有無_有"
        Me.TextBox_基準省令附則第4条の適用の有無_有.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第4条の適用の有無_有.Text = "□"
        Me.TextBox_基準省令附則第4条の適用の有無_有.Top = 3.523323!
        Me.TextBox_基準省令附則第4条の適用の有無_有.Width = 0.1968504!
        '
        'Label12
        '
        Me.Label12.Height = 0.16!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.181047!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "有"
        Me.Label12.Top = 3.523323!
        Me.Label12.Width = 0.3937008!
        '
        'TextBox_基準省令附則第4条の適用の有無_無
        '
        Me.TextBox_基準省令附則第4条の適用の有無_無.CanGrow = False
        Me.TextBox_基準省令附則第4条の適用の有無_無.Height = 0.16!
        Me.TextBox_基準省令附則第4条の適用の有無_無.Left = 0.9841969!
        Me.TextBox_基準省令附則第4条の適用の有無_無.MultiLine = False
        Me.TextBox_基準省令附則第4条の適用の有無_無.Name = "TextBox_基準省令附則第4条の適用の有無_無"
        Me.TextBox_基準省令附則第4条の適用の有無_無.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第4条の適用の有無_無.Text = "□"
        Me.TextBox_基準省令附則第4条の適用の有無_無.Top = 3.739864!
        Me.TextBox_基準省令附則第4条の適用の有無_無.Width = 0.1968504!
        '
        'Label13
        '
        Me.Label13.Height = 0.16!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.181048!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "無"
        Me.Label13.Top = 3.739864!
        Me.Label13.Width = 0.3937008!
        '
        'Label15
        '
        Me.Label15.Height = 0.16!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.5908898!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label15.Text = "【５.住宅部分のエネルギー消費性能】"
        Me.Label15.Top = 4.040665!
        Me.Label15.Width = 2.215!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.5858901!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.218646!
        Me.Line11.Width = 7.274!
        Me.Line11.X1 = 0.5858901!
        Me.Line11.X2 = 7.85989!
        Me.Line11.Y1 = 3.218646!
        Me.Line11.Y2 = 3.218646!
        '
        'Label102
        '
        Me.Label102.Height = 0.16!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.732228!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label102.Text = "（竣工年月日"
        Me.Label102.Top = 3.523323!
        Me.Label102.Width = 0.7480315!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 0.5909449!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 8.76693!
        Me.Line17.Width = 7.279001!
        Me.Line17.X1 = 0.5909449!
        Me.Line17.X2 = 7.869946!
        Me.Line17.Y1 = 8.76693!
        Me.Line17.Y2 = 8.76693!
        '
        'Label108
        '
        Me.Label108.Height = 0.2!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.5909449!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label108.Text = "【６.備考】"
        Me.Label108.Top = 8.821919!
        Me.Label108.Width = 1.48!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.5909449!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 9.432889!
        Me.Line20.Width = 7.279001!
        Me.Line20.X1 = 0.5909449!
        Me.Line20.X2 = 7.869946!
        Me.Line20.Y1 = 9.432889!
        Me.Line20.Y2 = 9.432889!
        '
        'TextBox_基準省令附則第4条の適用の有無_竣工年月日
        '
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.CanGrow = False
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.Height = 0.16!
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.Left = 2.51963!
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.MultiLine = False
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.Name = "TextBox_基準省令附則第4条の適用の有無_竣工年月日"
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.Text = Nothing
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.Top = 3.523323!
        Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.Width = 1.102362!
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
        Me.TextBox_備考.Top = 8.821919!
        Me.TextBox_備考.Width = 5.917945!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Height = 0.16!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Left = 3.122102!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.OutputFormat")
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Text = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Top = 6.680593!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Width = 0.7874016!
        '
        'Label47
        '
        Me.Label47.Height = 0.16!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.041945!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label47.Text = ")"
        Me.Label47.Top = 1.29637!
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
        Me.Label7.Top = 1.001276!
        Me.Label7.Width = 0.573!
        '
        'Label8
        '
        Me.Label8.Height = 0.16!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.625929!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "(開放部分を除いた部分の床面積)"
        Me.Label8.Top = 1.001299!
        Me.Label8.Width = 1.853999!
        '
        'Label6
        '
        Me.Label6.Height = 0.16!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.661362!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label6.Text = "竣工）"
        Me.Label6.Top = 3.523323!
        Me.Label6.Width = 0.472441!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.5958898!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.975662!
        Me.Line6.Width = 7.279!
        Me.Line6.X1 = 0.5958898!
        Me.Line6.X2 = 7.87489!
        Me.Line6.Y1 = 3.975662!
        Me.Line6.Y2 = 3.975662!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Left = 0.984252!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Top = 6.208263!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Width = 0.1968504!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Left = 0.984252!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Top = 7.349999!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Width = 0.1968504!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Left = 0.984252!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Top = 8.263386!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Width = 0.1968504!
        '
        'Label5
        '
        Me.Label5.Height = 0.16!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.515748!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "基準一次エネルギー消費量"
        Me.Label5.Top = 6.680708!
        Me.Label5.Width = 1.54!
        '
        'Label9
        '
        Me.Label9.Height = 0.16!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.181103!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "基準省令第１条第１項第２号ロ(2)の基準"
        Me.Label9.Top = 7.349999!
        Me.Label9.Width = 3.149606!
        '
        'Label10
        '
        Me.Label10.Height = 0.1599998!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.181103!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label10.Text = "国土交通大臣が認める方法及びその結果"
        Me.Label10.Top = 8.263386!
        Me.Label10.Width = 3.149606!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Height = 0.16!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Left = 3.122102!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項" &
    "第2号ロ_1_の基準_設計一次エネルギー消費量"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.OutputFormat")
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Text = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Top = 6.897128!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Height = 0.16!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Left = 2.381945!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第" &
    "2号ロ_1_の基準_BEI"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.OutputFormat = resources.GetString("TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.OutputFormat")
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Text = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Top = 7.113664!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Width = 0.5511811!
        '
        'Label16
        '
        Me.Label16.Height = 0.16!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.515748!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label16.Text = "設計一次エネルギー消費量"
        Me.Label16.Top = 6.897243!
        Me.Label16.Width = 1.54!
        '
        'Label17
        '
        Me.Label17.Height = 0.16!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.515748!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label17.Text = "ＢＥＩ"
        Me.Label17.Top = 7.113778!
        Me.Label17.Width = 0.652!
        '
        'Label20
        '
        Me.Label20.Height = 0.16!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.244095!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label20.Text = "("
        Me.Label20.Top = 7.113779!
        Me.Label20.Width = 0.08099985!
        '
        'Label21
        '
        Me.Label21.Height = 0.16!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.992127!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label21.Text = ")"
        Me.Label21.Top = 7.113779!
        Me.Label21.Width = 0.177!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Left = 1.38785!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Text = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Top = 8.479816!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Width = 5.866142!
        '
        'Label22
        '
        Me.Label22.Height = 0.1574803!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.220472!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label22.Text = "("
        Me.Label22.Top = 8.479921!
        Me.Label22.Width = 0.1574803!
        '
        'Label23
        '
        Me.Label23.Height = 0.1574803!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 7.250394!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label23.Text = ")"
        Me.Label23.Top = 8.479921!
        Me.Label23.Width = 0.1574803!
        '
        'TextBox_建築物の住戸の数
        '
        Me.TextBox_建築物の住戸の数.CanGrow = False
        Me.TextBox_建築物の住戸の数.DataField = "建築物の住戸の数"
        Me.TextBox_建築物の住戸の数.Height = 0.1601022!
        Me.TextBox_建築物の住戸の数.Left = 2.121945!
        Me.TextBox_建築物の住戸の数.Name = "TextBox_建築物の住戸の数"
        Me.TextBox_建築物の住戸の数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_建築物の住戸の数.Text = Nothing
        Me.TextBox_建築物の住戸の数.Top = 0.7143701!
        Me.TextBox_建築物の住戸の数.Width = 0.3629999!
        '
        'Label25
        '
        Me.Label25.Height = 0.16!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.489945!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label25.Text = "戸"
        Me.Label25.Top = 0.7143701!
        Me.Label25.Width = 0.147!
        '
        'Label34
        '
        Me.Label34.Height = 0.16!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.8193938!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label34.Text = "【イ. 新築】"
        Me.Label34.Top = 1.296299!
        Me.Label34.Width = 0.827!
        '
        'Label35
        '
        Me.Label35.Height = 0.16!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 2.637394!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "("
        Me.Label35.Top = 1.296299!
        Me.Label35.Width = 0.1039998!
        '
        'Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積
        '
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.CanGrow = False
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.DataField = "住宅部分の床面積/新築_開放部分を除いた部分の床面積"
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Left = 4.905394!
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Name = "Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積"
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.OutputFormat")
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Text = Nothing
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Top = 1.296299!
        Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label36
        '
        Me.Label36.Height = 0.16!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 6.199944!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = ")"
        Me.Label36.Top = 1.296551!
        Me.Label36.Width = 0.1039998!
        '
        'Label37
        '
        Me.Label37.Height = 0.16!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 4.801394!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label37.Text = "("
        Me.Label37.Top = 1.296299!
        Me.Label37.Width = 0.1039998!
        '
        'TextBox_住宅部分の床面積_増築_全体_床面積
        '
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.CanGrow = False
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.DataField = "住宅部分の床面積/増築_全体_床面積"
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Height = 0.159929!
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Left = 2.741394!
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Name = "TextBox_住宅部分の床面積_増築_全体_床面積"
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.OutputFormat = resources.GetString("TextBox_住宅部分の床面積_増築_全体_床面積.OutputFormat")
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Text = Nothing
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Top = 1.536299!
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Width = 1.295!
        '
        'Label38
        '
        Me.Label38.Height = 0.16!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.041945!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = ")"
        Me.Label38.Top = 1.53637!
        Me.Label38.Width = 0.1039998!
        '
        'Label39
        '
        Me.Label39.Height = 0.16!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 2.637394!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label39.Text = "("
        Me.Label39.Top = 1.536299!
        Me.Label39.Width = 0.1039998!
        '
        'TextBox_住宅部分の床面積_増築_増築部分_床面積
        '
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.CanGrow = False
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.DataField = "住宅部分の床面積/増築_増築部分_床面積"
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Height = 0.159929!
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Left = 2.741394!
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Name = "TextBox_住宅部分の床面積_増築_増築部分_床面積"
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.OutputFormat = resources.GetString("TextBox_住宅部分の床面積_増築_増築部分_床面積.OutputFormat")
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Text = Nothing
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Top = 1.765299!
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Width = 1.295!
        '
        'Label40
        '
        Me.Label40.Height = 0.16!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 4.041945!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label40.Text = ")"
        Me.Label40.Top = 1.76537!
        Me.Label40.Width = 0.1039998!
        '
        'Label41
        '
        Me.Label41.Height = 0.16!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 2.637394!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label41.Text = "("
        Me.Label41.Top = 1.765299!
        Me.Label41.Width = 0.1039998!
        '
        'TextBox_住宅部分の床面積_改築_全体_床面積
        '
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.CanGrow = False
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.DataField = "住宅部分の床面積/改築_全体_床面積"
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Height = 0.159929!
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Left = 2.741394!
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Name = "TextBox_住宅部分の床面積_改築_全体_床面積"
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.OutputFormat = resources.GetString("TextBox_住宅部分の床面積_改築_全体_床面積.OutputFormat")
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Text = Nothing
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Top = 1.994299!
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Width = 1.295!
        '
        'Label42
        '
        Me.Label42.Height = 0.16!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.041945!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label42.Text = ")"
        Me.Label42.Top = 1.99437!
        Me.Label42.Width = 0.1039998!
        '
        'Label43
        '
        Me.Label43.Height = 0.16!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 2.637394!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label43.Text = "("
        Me.Label43.Top = 1.994299!
        Me.Label43.Width = 0.1039998!
        '
        'TextBox_住宅部分の床面積_改築_増築部分_床面積
        '
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.CanGrow = False
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.DataField = "住宅部分の床面積/改築_改築部分_床面積"
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.Height = 0.159929!
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.Left = 2.741394!
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.Name = "TextBox_住宅部分の床面積_改築_増築部分_床面積"
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.OutputFormat = resources.GetString("TextBox_住宅部分の床面積_改築_増築部分_床面積.OutputFormat")
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.Text = Nothing
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.Top = 2.213299!
        Me.TextBox_住宅部分の床面積_改築_増築部分_床面積.Width = 1.295!
        '
        'Label44
        '
        Me.Label44.Height = 0.16!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.041945!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label44.Text = ")"
        Me.Label44.Top = 2.21337!
        Me.Label44.Width = 0.1039998!
        '
        'Label45
        '
        Me.Label45.Height = 0.16!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.637394!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label45.Text = "("
        Me.Label45.Top = 2.213299!
        Me.Label45.Width = 0.1039998!
        '
        'TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.CanGrow = False
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DataField = "住宅部分の床面積/増築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Left = 4.905394!
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Name = "TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Top = 1.536299!
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label46
        '
        Me.Label46.Height = 0.16!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 6.199944!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label46.Text = ")"
        Me.Label46.Top = 1.536315!
        Me.Label46.Width = 0.1039998!
        '
        'Label48
        '
        Me.Label48.Height = 0.16!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 4.801394!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label48.Text = "("
        Me.Label48.Top = 1.536299!
        Me.Label48.Width = 0.1039998!
        '
        'TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.CanGrow = False
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DataField = "住宅部分の床面積/増築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Left = 4.905394!
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Name = "TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Top = 1.765299!
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label49
        '
        Me.Label49.Height = 0.16!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 6.199944!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label49.Text = ")"
        Me.Label49.Top = 1.765449!
        Me.Label49.Width = 0.1039998!
        '
        'Label50
        '
        Me.Label50.Height = 0.16!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.801394!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label50.Text = "("
        Me.Label50.Top = 1.765299!
        Me.Label50.Width = 0.1039998!
        '
        'TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.CanGrow = False
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DataField = "住宅部分の床面積/改築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Left = 4.905394!
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Name = "TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Top = 1.994299!
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label51
        '
        Me.Label51.Height = 0.16!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 6.199944!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label51.Text = ")"
        Me.Label51.Top = 1.994189!
        Me.Label51.Width = 0.1039998!
        '
        'Label52
        '
        Me.Label52.Height = 0.16!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.801394!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label52.Text = "("
        Me.Label52.Top = 1.994299!
        Me.Label52.Width = 0.1039998!
        '
        'TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.CanGrow = False
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.DataField = "住宅部分の床面積/改築_改築部分_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Left = 4.905394!
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Name = "TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Top = 2.213299!
        Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label53
        '
        Me.Label53.Height = 0.16!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 6.199944!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label53.Text = ")"
        Me.Label53.Top = 2.21348!
        Me.Label53.Width = 0.1039998!
        '
        'Label54
        '
        Me.Label54.Height = 0.16!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.801394!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label54.Text = "("
        Me.Label54.Top = 2.213299!
        Me.Label54.Width = 0.1039998!
        '
        'Label55
        '
        Me.Label55.Height = 0.16!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.8193936!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label55.Text = "【ロ. 増築】"
        Me.Label55.Top = 1.536299!
        Me.Label55.Width = 0.827!
        '
        'Label56
        '
        Me.Label56.Height = 0.16!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.8193936!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label56.Text = "【ハ. 改築】"
        Me.Label56.Top = 1.994299!
        Me.Label56.Width = 0.827!
        '
        'Label57
        '
        Me.Label57.Height = 0.16!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 2.075394!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label57.Text = "全　　体"
        Me.Label57.Top = 1.536299!
        Me.Label57.Width = 0.4990001!
        '
        'Label58
        '
        Me.Label58.Height = 0.16!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 2.075394!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label58.Text = "全　　体"
        Me.Label58.Top = 1.994299!
        Me.Label58.Width = 0.4990001!
        '
        'Label59
        '
        Me.Label59.Height = 0.16!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 2.080394!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label59.Text = "増築部分"
        Me.Label59.Top = 1.765299!
        Me.Label59.Width = 0.4990001!
        '
        'Label60
        '
        Me.Label60.Height = 0.16!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 2.08026!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label60.Text = "改築部分"
        Me.Label60.Top = 2.213087!
        Me.Label60.Width = 0.5405514!
        '
        'Label24
        '
        Me.Label24.Height = 0.16!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.5909449!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label24.Text = "【３.基準省令附則第２条の適用の有無】"
        Me.Label24.Top = 2.54237!
        Me.Label24.Width = 2.286!
        '
        'TextBox_基準省令附則第2条の適用の有無_有
        '
        Me.TextBox_基準省令附則第2条の適用の有無_有.CanGrow = False
        Me.TextBox_基準省令附則第2条の適用の有無_有.Height = 0.16!
        Me.TextBox_基準省令附則第2条の適用の有無_有.Left = 0.9841969!
        Me.TextBox_基準省令附則第2条の適用の有無_有.MultiLine = False
        Me.TextBox_基準省令附則第2条の適用の有無_有.Name = "TextBox_基準省令附則第2条の適用の有無_有"
        Me.TextBox_基準省令附則第2条の適用の有無_有.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第2条の適用の有無_有.Text = "□"
        Me.TextBox_基準省令附則第2条の適用の有無_有.Top = 2.775291!
        Me.TextBox_基準省令附則第2条の適用の有無_有.Width = 0.1968504!
        '
        'Label26
        '
        Me.Label26.Height = 0.16!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.181047!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label26.Text = "有"
        Me.Label26.Top = 2.775291!
        Me.Label26.Width = 0.3937008!
        '
        'TextBox_基準省令附則第2条の適用の有無_無
        '
        Me.TextBox_基準省令附則第2条の適用の有無_無.CanGrow = False
        Me.TextBox_基準省令附則第2条の適用の有無_無.Height = 0.16!
        Me.TextBox_基準省令附則第2条の適用の有無_無.Left = 0.9841969!
        Me.TextBox_基準省令附則第2条の適用の有無_無.MultiLine = False
        Me.TextBox_基準省令附則第2条の適用の有無_無.Name = "TextBox_基準省令附則第2条の適用の有無_無"
        Me.TextBox_基準省令附則第2条の適用の有無_無.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_基準省令附則第2条の適用の有無_無.Text = "□"
        Me.TextBox_基準省令附則第2条の適用の有無_無.Top = 2.991827!
        Me.TextBox_基準省令附則第2条の適用の有無_無.Width = 0.1968504!
        '
        'Label27
        '
        Me.Label27.Height = 0.16!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 1.181047!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label27.Text = "無"
        Me.Label27.Top = 2.991827!
        Me.Label27.Width = 0.3937008!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.585945!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.47037!
        Me.Line3.Width = 7.274!
        Me.Line3.X1 = 0.585945!
        Me.Line3.X2 = 7.859945!
        Me.Line3.Y1 = 2.47037!
        Me.Line3.Y2 = 2.47037!
        '
        'Label28
        '
        Me.Label28.Height = 0.16!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 1.732228!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label28.Text = "（国土交通大臣が定める基準に適合するもの）"
        Me.Label28.Top = 2.775291!
        Me.Label28.Width = 2.755906!
        '
        'Label18
        '
        Me.Label18.Height = 0.1574803!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.7873465!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label18.Text = "（外壁、窓等を通しての熱の損失の防止に関する事項）"
        Me.Label18.Top = 4.27531!
        Me.Label18.Width = 3.149606!
        '
        'TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準
        '
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Left = 0.984252!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Name = "TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Top = 4.956296!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Width = 0.1968504!
        '
        'Label63
        '
        Me.Label63.Height = 0.1574803!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 1.181103!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label63.Text = "基準省令第１条第１項第２号イ(3)の基準"
        Me.Label63.Top = 4.956296!
        Me.Label63.Width = 3.149606!
        '
        'TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Left = 0.984252!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Top = 5.18858!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Width = 0.1968504!
        '
        'Label64
        '
        Me.Label64.Height = 0.1574803!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 1.181103!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label64.Text = "国土交通大臣が認める方法及びその結果"
        Me.Label64.Top = 5.18858!
        Me.Label64.Width = 3.149606!
        '
        'TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト
        '
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Left = 1.38785!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Name = "TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Text = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Top = 5.405002!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Width = 5.866142!
        '
        'Label65
        '
        Me.Label65.Height = 0.1574803!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 1.220473!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label65.Text = "("
        Me.Label65.Top = 5.405107!
        Me.Label65.Width = 0.1574803!
        '
        'Label66
        '
        Me.Label66.Height = 0.1574803!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 7.250398!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label66.Text = ")"
        Me.Label66.Top = 5.405107!
        Me.Label66.Width = 0.1574803!
        '
        'TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外
        '
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Left = 0.984252!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Name = "TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Top = 5.633461!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Width = 0.1968504!
        '
        'Label67
        '
        Me.Label67.Height = 0.1574803!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 1.181103!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label67.Text = "基準省令附則第４条第１項の規定による適用除外"
        Me.Label67.Top = 5.633461!
        Me.Label67.Width = 3.149606!
        '
        'TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準
        '
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Left = 0.9841969!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Name = "TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項" &
    "第2号イ_1_の基準"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Top = 4.50287!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Width = 0.1968504!
        '
        'Label77
        '
        Me.Label77.Height = 0.1574803!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 1.181047!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label77.Text = "基準省令第１条第１項第２号イ(1)の基準"
        Me.Label77.Top = 4.50287!
        Me.Label77.Width = 3.149606!
        '
        'TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準
        '
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Left = 0.9842524!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Name = "TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項" &
    "第2号イ_2_の基準"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Top = 4.729528!
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Width = 0.1968504!
        '
        'Label78
        '
        Me.Label78.Height = 0.1574803!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 1.181102!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label78.Text = "基準省令第１条第１項第２号イ(2)の基準"
        Me.Label78.Top = 4.729528!
        Me.Label78.Width = 3.149606!
        '
        'Label79
        '
        Me.Label79.Height = 0.1574803!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.7874016!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label79.Text = "（一次エネルギー消費量に関する事項）"
        Me.Label79.Top = 5.972044!
        Me.Label79.Width = 3.149606!
        '
        'Label14
        '
        Me.Label14.Height = 0.16!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.181102!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label14.Text = "基準省令第１条第１項第２号ロ(1)の基準"
        Me.Label14.Top = 6.208263!
        Me.Label14.Width = 3.149606!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Left = 0.984252!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_" &
    "3_の基準"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Top = 8.027165!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Width = 0.1968504!
        '
        'Label30
        '
        Me.Label30.Height = 0.16!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 1.181103!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "基準省令第１条第１項第２号ロ(3)の基準"
        Me.Label30.Top = 8.027165!
        Me.Label30.Width = 3.149606!
        '
        'Label80
        '
        Me.Label80.Height = 0.16!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 1.338583!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label80.Text = "基準省令第４条第３項に掲げる数値の区分"
        Me.Label80.Top = 6.444485!
        Me.Label80.Width = 2.519685!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Left = 4.133858!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Top = 6.444485!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Width = 0.1968504!
        '
        'Label81
        '
        Me.Label81.Height = 0.16!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 4.330709!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label81.Text = "第１号"
        Me.Label81.Top = 6.444485!
        Me.Label81.Width = 0.4724407!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Left = 4.88189!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Top = 6.444485!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Width = 0.1968504!
        '
        'Label82
        '
        Me.Label82.Height = 0.16!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 5.07874!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label82.Text = "第２号"
        Me.Label82.Top = 6.444485!
        Me.Label82.Width = 0.472441!
        '
        'Label83
        '
        Me.Label83.Height = 0.16!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 3.937008!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label83.Text = "("
        Me.Label83.Top = 6.444485!
        Me.Label83.Width = 0.1771654!
        '
        'Label84
        '
        Me.Label84.Height = 0.16!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 5.590551!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label84.Text = ")"
        Me.Label84.Top = 6.444485!
        Me.Label84.Width = 0.177!
        '
        'Label85
        '
        Me.Label85.Height = 0.16!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 1.338583!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label85.Text = "基準省令第４条第３項に掲げる数値の区分"
        Me.Label85.Top = 7.574409!
        Me.Label85.Width = 2.519685!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Left = 4.133858!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の" &
    "基準_基準省令第4条第3項に掲げる数値の区分_第1号"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Top = 7.57441!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Width = 0.1968504!
        '
        'Label86
        '
        Me.Label86.Height = 0.16!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 4.330709!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label86.Text = "第１号"
        Me.Label86.Top = 7.57441!
        Me.Label86.Width = 0.472441!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Height = 0.1574803!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Left = 4.88189!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.MultiLine = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の" &
    "基準_基準省令第4条第3項に掲げる数値の区分_第2号"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Text = "□"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Top = 7.57441!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Width = 0.1968504!
        '
        'Label87
        '
        Me.Label87.Height = 0.16!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.07874!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label87.Text = "第２号"
        Me.Label87.Top = 7.57441!
        Me.Label87.Width = 0.472441!
        '
        'Label88
        '
        Me.Label88.Height = 0.16!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 3.937008!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label88.Text = "("
        Me.Label88.Top = 7.574409!
        Me.Label88.Width = 0.1771653!
        '
        'Label89
        '
        Me.Label89.Height = 0.16!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 5.590551!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label89.Text = ")"
        Me.Label89.Top = 7.574409!
        Me.Label89.Width = 0.177!
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.CanGrow = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Height = 0.16!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Left = 2.381945!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第" &
    "2号ロ_2_の基準_BEI"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.OutputFormat = resources.GetString("TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.OutputFormat")
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; " &
    "ddo-char-set: 128"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Text = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Top = 7.790831!
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Width = 0.5511811!
        '
        'Label90
        '
        Me.Label90.Height = 0.16!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 1.515748!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label90.Text = "ＢＥＩ"
        Me.Label90.Top = 7.790945!
        Me.Label90.Width = 0.652!
        '
        'Label91
        '
        Me.Label91.Height = 0.16!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 2.244095!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label91.Text = "("
        Me.Label91.Top = 7.790946!
        Me.Label91.Width = 0.08099986!
        '
        'Label92
        '
        Me.Label92.Height = 0.16!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 2.992127!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label92.Text = ")"
        Me.Label92.Top = 7.790946!
        Me.Label92.Width = 0.177!
        '
        'Label93
        '
        Me.Label93.Height = 0.1574803!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 3.971654!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; d" &
    "do-char-set: 128"
        Me.Label93.Text = "GJ/年"
        Me.Label93.Top = 6.680708!
        Me.Label93.Width = 0.3543307!
        '
        'Label94
        '
        Me.Label94.Height = 0.1574803!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 3.971654!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; d" &
    "do-char-set: 128"
        Me.Label94.Text = "GJ/年"
        Me.Label94.Top = 6.897243!
        Me.Label94.Width = 0.3543307!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937008!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'TextBox_バージョン
        '
        Me.TextBox_バージョン.CanGrow = False
        Me.TextBox_バージョン.Height = 0.1968504!
        Me.TextBox_バージョン.Left = 5.905512!
        Me.TextBox_バージョン.MultiLine = False
        Me.TextBox_バージョン.Name = "TextBox_バージョン"
        Me.TextBox_バージョン.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: botto" &
    "m; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox_バージョン.Text = Nothing
        Me.TextBox_バージョン.Top = 0.1968504!
        Me.TextBox_バージョン.Width = 1.968504!
        '
        '計画書_第6面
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; f" &
            "ont-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分の床面積_新築_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第4条の適用の有無_有, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第4条の適用の有無_無, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の住戸の数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Textbox_住宅部分の床面積_新築_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分の床面積_増築_全体_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分の床面積_増築_増築部分_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分の床面積_改築_全体_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分の床面積_改築_増築部分_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第2条の適用の有無_有, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_基準省令附則第2条の適用の有無_無, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
