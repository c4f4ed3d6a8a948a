Namespace Reports
Partial Class 計画書_第5面_集約版
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_許可_認定等_法令 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸の番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸の存する階 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_専用部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
