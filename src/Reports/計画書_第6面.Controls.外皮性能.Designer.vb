Namespace Reports
Partial Public Class 計画書_第6面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分の床面積_改築_増築部分_開放部分を除いた部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_基準省令附則第2条の適用の有無_有 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_基準省令附則第2条の適用の有無_無 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
