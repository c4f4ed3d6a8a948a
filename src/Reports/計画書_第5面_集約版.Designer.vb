Namespace Reports
Partial Public Class 計画書_第5面_集約版
    Inherits GrapeCity.ActiveReports.SectionReport


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第5面_集約版))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.TextBox_バージョン = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸の番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸の存する階 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_専用部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸の番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸の存する階, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_専用部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TextBox_バージョン.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: bottom; white-" & _
            "space: nowrap; ddo-char-set: 1"
        Me.TextBox_バージョン.Text = Nothing
        Me.TextBox_バージョン.Top = 0.1968504!
        Me.TextBox_バージョン.Width = 1.968504!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Line1, Me.Label3, Me.Line2, Me.Label15, Me.Line17, Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量, Me.Line6, Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準, Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準, Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, Me.Label5, Me.Label9, Me.Label10, Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量, Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI, Me.Label16, Me.Label17, Me.Label20, Me.Label21, Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト, Me.Label22, Me.Label23, Me.TextBox_住戸の番号, Me.Label4, Me.Line4, Me.Label6, Me.TextBox_住戸の存する階, Me.TextBox_専用部分の床面積, Me.Label7, Me.Label8, Me.Label11, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準, Me.Label12, Me.Label13, Me.Label14, Me.Label18, Me.Label19, Me.Label24, Me.Label25, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準, Me.Label26, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果, Me.Label27, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト, Me.Label28, Me.Label29, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外, Me.Label30, Me.Label31, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値, Me.Label32, Me.Label33, Me.Label34, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値, Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値, Me.Label42, Me.Label43, Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI, Me.Label44, Me.Label45, Me.Label46, Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準, Me.Label47})
        Me.Detail.Height = 7.086614!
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
        Me.Label2.Text = "[住戸に関する事項]"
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
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5904961!
        Me.Line1.X2 = 7.87396!
        Me.Line1.Y1 = 0.6493701!
        Me.Line1.Y2 = 0.6493701!
        '
        'Label3
        '
        Me.Label3.Height = 0.1574803!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5904961!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label3.Text = "【１.住戸の番号】"
        Me.Label3.Top = 0.7280472!
        Me.Label3.Width = 1.417323!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5904961!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.9642682!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5904961!
        Me.Line2.X2 = 7.87396!
        Me.Line2.Y1 = 0.9642682!
        Me.Line2.Y2 = 0.9642682!
        '
        'Label15
        '
        Me.Label15.Height = 0.1574803!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.5904961!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label15.Text = "【４.住戸のエネルギー消費性能】"
        Me.Label15.Top = 1.672929!
        Me.Label15.Width = 2.165354!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 0.5904961!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 6.783184!
        Me.Line17.Width = 7.283464!
        Me.Line17.X1 = 0.5904961!
        Me.Line17.X2 = 7.87396!
        Me.Line17.Y1 = 6.783184!
        Me.Line17.Y2 = 6.783184!
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Left = 2.755851!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2" & _
            "号ロ_1_の基準_基準一次エネルギー消費量"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1" & _
            "条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Top = 4.983972!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Width = 0.7874016!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.5904961!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.594189!
        Me.Line6.Width = 7.283464!
        Me.Line6.X1 = 0.5904961!
        Me.Line6.X2 = 7.87396!
        Me.Line6.Y1 = 1.594189!
        Me.Line6.Y2 = 1.594189!
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Left = 0.9841969!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Text = "□"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Top = 4.767435!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Width = 0.1968504!
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Left = 0.9841969!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Text = "□"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Top = 5.633578!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Width = 0.1968504!
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Left = 0.9841969!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方" & _
            "法及びその結果"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = "□"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Top = 6.291059!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Width = 0.1968504!
        '
        'Label5
        '
        Me.Label5.Height = 0.1574803!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.181047!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "基準一次エネルギー消費量"
        Me.Label5.Top = 4.983972!
        Me.Label5.Width = 1.496063!
        '
        'Label9
        '
        Me.Label9.Height = 0.1574803!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.181047!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "基準省令第１条第１項第２号ロ(2)の基準"
        Me.Label9.Top = 5.633578!
        Me.Label9.Width = 2.362205!
        '
        'Label10
        '
        Me.Label10.Height = 0.1574803!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.181047!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label10.Text = "国土交通大臣が認める方法及びその結果"
        Me.Label10.Top = 6.291059!
        Me.Label10.Width = 2.362205!
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Left = 2.755851!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号" & _
            "ロ_1_の基準_設計一次エネルギー消費量"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条" & _
            "第1項第2号ロ_1_の基準_設計一次エネルギー消費量.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Top = 5.200507!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Left = 1.968449!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2" & _
            "号ロ_1_の基準_BEI"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1" & _
            "条第1項第2号ロ_1_の基準_BEI.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Top = 5.417043!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Width = 0.6299213!
        '
        'Label16
        '
        Me.Label16.Height = 0.1574803!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.181047!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label16.Text = "設計一次エネルギー消費量"
        Me.Label16.Top = 5.200507!
        Me.Label16.Width = 1.496063!
        '
        'Label17
        '
        Me.Label17.Height = 0.1574803!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.181047!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label17.Text = "ＢＥＩ"
        Me.Label17.Top = 5.417043!
        Me.Label17.Width = 0.472441!
        '
        'Label20
        '
        Me.Label20.Height = 0.1574803!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.771599!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label20.Text = "("
        Me.Label20.Top = 5.417044!
        Me.Label20.Width = 0.1574804!
        '
        'Label21
        '
        Me.Label21.Height = 0.1574803!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.633465!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label21.Text = ")"
        Me.Label21.Top = 5.41693!
        Me.Label21.Width = 0.1574802!
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Left = 1.38937!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Top = 6.507492!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Width = 5.866142!
        '
        'Label22
        '
        Me.Label22.Height = 0.1574803!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.220417!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label22.Text = "("
        Me.Label22.Top = 6.507594!
        Me.Label22.Width = 0.1574804!
        '
        'Label23
        '
        Me.Label23.Height = 0.1574803!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 7.244039!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label23.Text = ")"
        Me.Label23.Top = 6.507594!
        Me.Label23.Width = 0.1574802!
        '
        'TextBox_住戸の番号
        '
        Me.TextBox_住戸の番号.CanGrow = False
        Me.TextBox_住戸の番号.DataField = "住戸の番号"
        Me.TextBox_住戸の番号.Height = 0.1574803!
        Me.TextBox_住戸の番号.Left = 2.125929!
        Me.TextBox_住戸の番号.Name = "TextBox_住戸の番号"
        Me.TextBox_住戸の番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_住戸の番号.Text = Nothing
        Me.TextBox_住戸の番号.Top = 0.7280472!
        Me.TextBox_住戸の番号.Width = 0.8661417!
        '
        'Label4
        '
        Me.Label4.Height = 0.1574803!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5904961!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label4.Text = "【２.住戸の存する階】"
        Me.Label4.Top = 1.043008!
        Me.Label4.Width = 1.417323!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.5904961!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.279228!
        Me.Line4.Width = 7.283464!
        Me.Line4.X1 = 0.5904961!
        Me.Line4.X2 = 7.87396!
        Me.Line4.Y1 = 1.279228!
        Me.Line4.Y2 = 1.279228!
        '
        'Label6
        '
        Me.Label6.Height = 0.1574803!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.5904961!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label6.Text = "【３.専用部分の床面積】"
        Me.Label6.Top = 1.377653!
        Me.Label6.Width = 1.417323!
        '
        'TextBox_住戸の存する階
        '
        Me.TextBox_住戸の存する階.CanGrow = False
        Me.TextBox_住戸の存する階.DataField = "住戸の存する階"
        Me.TextBox_住戸の存する階.Height = 0.1574803!
        Me.TextBox_住戸の存する階.Left = 2.125929!
        Me.TextBox_住戸の存する階.Name = "TextBox_住戸の存する階"
        Me.TextBox_住戸の存する階.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_住戸の存する階.Text = Nothing
        Me.TextBox_住戸の存する階.Top = 1.043008!
        Me.TextBox_住戸の存する階.Width = 0.8661417!
        '
        'TextBox_専用部分の床面積
        '
        Me.TextBox_専用部分の床面積.CanGrow = False
        Me.TextBox_専用部分の床面積.DataField = "専用部分の床面積"
        Me.TextBox_専用部分の床面積.Height = 0.1574803!
        Me.TextBox_専用部分の床面積.Left = 2.125929!
        Me.TextBox_専用部分の床面積.Name = "TextBox_専用部分の床面積"
        Me.TextBox_専用部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_専用部分の床面積.Text = Nothing
        Me.TextBox_専用部分の床面積.Top = 1.377653!
        Me.TextBox_専用部分の床面積.Width = 1.023622!
        '
        'Label7
        '
        Me.Label7.Height = 0.1574803!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.070811!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label7.Text = "階"
        Me.Label7.Top = 1.043008!
        Me.Label7.Width = 0.3149606!
        '
        'Label8
        '
        Me.Label8.Height = 0.1574803!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.228291!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label8.Text = "㎡"
        Me.Label8.Top = 1.377653!
        Me.Label8.Width = 0.3149606!
        '
        'Label11
        '
        Me.Label11.Height = 0.1574803!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.7873465!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label11.Text = "（外壁、窓等を通しての熱の損失の防止に関する事項）"
        Me.Label11.Top = 1.968205!
        Me.Label11.Width = 3.149606!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.Left = 0.9841969!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第" & _
            "2号イ_1_i_の基準"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.Text = "□"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.Top = 2.18474!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.Width = 0.1968504!
        '
        'Label12
        '
        Me.Label12.Height = 0.1574803!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.181047!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "外皮平均熱貫流率"
        Me.Label12.Top = 2.40915!
        Me.Label12.Width = 1.496063!
        '
        'Label13
        '
        Me.Label13.Height = 0.1574803!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.181047!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "冷房期の平均日射熱取得率"
        Me.Label13.Top = 2.625686!
        Me.Label13.Width = 1.496063!
        '
        'Label14
        '
        Me.Label14.Height = 0.1574803!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.015694!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; ddo-" & _
            "char-set: 128"
        Me.Label14.Text = "W/(㎡・K)"
        Me.Label14.Top = 2.40915!
        Me.Label14.Width = 0.5905512!
        '
        'Label18
        '
        Me.Label18.Height = 0.1574803!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.117717!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label18.Text = "(基準値"
        Me.Label18.Top = 2.409055!
        Me.Label18.Width = 0.5511811!
        '
        'Label19
        '
        Me.Label19.Height = 0.1574803!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.692859!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; ddo" & _
            "-char-set: 128"
        Me.Label19.Text = "W/(㎡・K) )"
        Me.Label19.Top = 2.40915!
        Me.Label19.Width = 0.7086614!
        '
        'Label24
        '
        Me.Label24.Height = 0.1574803!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.117717!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label24.Text = "(基準値"
        Me.Label24.Top = 2.625591!
        Me.Label24.Width = 0.5511811!
        '
        'Label25
        '
        Me.Label25.Height = 0.1574803!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 7.244039!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; ddo" & _
            "-char-set: 128"
        Me.Label25.Text = ")"
        Me.Label25.Top = 2.625686!
        Me.Label25.Width = 0.1574803!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Left = 0.9841969!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第" & _
            "2号イ_3_の基準"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Text = "□"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Top = 3.515449!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Width = 0.1968504!
        '
        'Label26
        '
        Me.Label26.Height = 0.1574803!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.181047!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label26.Text = "基準省令第１条第１項第２号イ(3)の基準"
        Me.Label26.Top = 3.515449!
        Me.Label26.Width = 3.149606!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Left = 0.9841969!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項" & _
            "_国土交通大臣が認める方法及びその結果"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = "□"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Top = 3.747738!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Width = 0.1968504!
        '
        'Label27
        '
        Me.Label27.Height = 0.1574803!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 1.181047!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label27.Text = "国土交通大臣が認める方法及びその結果"
        Me.Label27.Top = 3.747738!
        Me.Label27.Width = 3.149606!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Left = 1.38937!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項" & _
            "_国土交通大臣が認める方法及びその結果_テキスト"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Top = 3.964174!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Width = 5.866142!
        '
        'Label28
        '
        Me.Label28.Height = 0.1574803!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 1.220417!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label28.Text = "("
        Me.Label28.Top = 3.964276!
        Me.Label28.Width = 0.1574803!
        '
        'Label29
        '
        Me.Label29.Height = 0.1574803!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 7.244039!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label29.Text = ")"
        Me.Label29.Top = 3.964276!
        Me.Label29.Width = 0.1574803!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Left = 0.9841969!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則" & _
            "第4条第1項の規定による適用除外"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Text = "□"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Top = 4.192634!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Width = 0.1968504!
        '
        'Label30
        '
        Me.Label30.Height = 0.1574803!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 1.181047!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "基準省令附則第４条第１項の規定による適用除外"
        Me.Label30.Top = 4.192634!
        Me.Label30.Width = 3.149606!
        '
        'Label31
        '
        Me.Label31.Height = 0.1574803!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.7873465!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label31.Text = "（一次エネルギー消費量に関する事項）"
        Me.Label31.Top = 4.5509!
        Me.Label31.Width = 3.149606!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.Left = 2.755852!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事" & _
            "項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.Top = 2.40915!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.Width = 1.181102!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.Left = 2.755852!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事" & _
            "項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.Top = 2.625686!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.Width = 1.181102!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.Left = 5.73189!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項" & _
            "_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.Top = 2.625591!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.Width = 0.9055118!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.Left = 5.73189!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項" & _
            "_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.Top = 2.409055!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.Width = 0.9055118!
        '
        'Label32
        '
        Me.Label32.Height = 0.1574803!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 3.598032!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; ddo" & _
            "-char-set: 128"
        Me.Label32.Text = "GJ/年"
        Me.Label32.Top = 4.983859!
        Me.Label32.Width = 0.3543307!
        '
        'Label33
        '
        Me.Label33.Height = 0.1574803!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.598032!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; ddo" & _
            "-char-set: 128"
        Me.Label33.Text = "GJ/年"
        Me.Label33.Top = 5.200394!
        Me.Label33.Width = 0.3543307!
        '
        'Label34
        '
        Me.Label34.Height = 0.1574803!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 1.181047!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label34.Text = "基準省令第１条第１項第２号イ(1)の基準"
        Me.Label34.Top = 2.18474!
        Me.Label34.Width = 3.149606!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.Left = 0.9841969!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号" & _
            "イ_2_i_の基準"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.Text = "□"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.Top = 2.856787!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.Width = 0.1968504!
        '
        'Label35
        '
        Me.Label35.Height = 0.1574803!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 1.181047!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "外皮平均熱貫流率"
        Me.Label35.Top = 3.07726!
        Me.Label35.Width = 1.496063!
        '
        'Label36
        '
        Me.Label36.Height = 0.1574803!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 1.181047!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = "冷房期の平均日射熱取得率"
        Me.Label36.Top = 3.293797!
        Me.Label36.Width = 1.496063!
        '
        'Label37
        '
        Me.Label37.Height = 0.1574803!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 4.015693!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; ddo" & _
            "-char-set: 128"
        Me.Label37.Text = "W/(㎡・K)"
        Me.Label37.Top = 3.07726!
        Me.Label37.Width = 0.5905512!
        '
        'Label38
        '
        Me.Label38.Height = 0.1574803!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 5.117717!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label38.Text = "(基準値"
        Me.Label38.Top = 3.077165!
        Me.Label38.Width = 0.5511811!
        '
        'Label39
        '
        Me.Label39.Height = 0.1574803!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 6.692859!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; ddo" & _
            "-char-set: 128"
        Me.Label39.Text = "W/(㎡・K) )"
        Me.Label39.Top = 3.07726!
        Me.Label39.Width = 0.7086611!
        '
        'Label40
        '
        Me.Label40.Height = 0.1574803!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 5.117717!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label40.Text = "(基準値"
        Me.Label40.Top = 3.293702!
        Me.Label40.Width = 0.5511811!
        '
        'Label41
        '
        Me.Label41.Height = 0.1574803!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 7.244039!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: right; ddo" & _
            "-char-set: 128"
        Me.Label41.Text = ")"
        Me.Label41.Top = 3.293797!
        Me.Label41.Width = 0.1574803!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.Left = 2.755851!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条" & _
            "第1項第2号イ_2_i_の基準_外皮平均熱貫流率"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事" & _
            "項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.Top = 3.07726!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率.Width = 1.181102!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.Left = 2.755851!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第" & _
            "2号イ_2_i_の基準_冷房期の平均日射熱取得率"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事" & _
            "項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.Top = 3.293797!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率.Width = 1.181102!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.Left = 5.73189!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号" & _
            "イ_2_i_の基準_冷房期の平均日射熱取得率_基準値"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事" & _
            "項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.Top = 3.293702!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値.Width = 0.9055118!
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.Left = 5.73189!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2" & _
            "_i_の基準_外皮平均熱貫流率_基準値"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事" & _
            "項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.Top = 3.077165!
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値.Width = 0.9055118!
        '
        'Label42
        '
        Me.Label42.Height = 0.1574803!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 1.181048!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label42.Text = "基準省令第１条第１項第２号イ(2)の基準"
        Me.Label42.Top = 2.856787!
        Me.Label42.Width = 3.149606!
        '
        'Label43
        '
        Me.Label43.Height = 0.1574803!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 1.181047!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label43.Text = "基準省令第１条第１項第２号ロ(1)の基準"
        Me.Label43.Top = 4.767435!
        Me.Label43.Width = 2.362205!
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Left = 1.968449!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2" & _
            "号ロ_2_の基準_BEI"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.OutputFormat = resources.GetString("TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1" & _
            "条第1項第2号ロ_2_の基準_BEI.OutputFormat")
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Text = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Top = 5.838303!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Width = 0.6299213!
        '
        'Label44
        '
        Me.Label44.Height = 0.1574803!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 1.181047!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label44.Text = "ＢＥＩ"
        Me.Label44.Top = 5.838303!
        Me.Label44.Width = 0.472441!
        '
        'Label45
        '
        Me.Label45.Height = 0.1574803!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 1.771599!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label45.Text = "("
        Me.Label45.Top = 5.838304!
        Me.Label45.Width = 0.1574803!
        '
        'Label46
        '
        Me.Label46.Height = 0.1574803!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 2.633465!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label46.Text = ")"
        Me.Label46.Top = 5.83819!
        Me.Label46.Width = 0.1574802!
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.CanGrow = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Height = 0.1574803!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Left = 0.9841969!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.MultiLine = False
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2" & _
            "号ロ_3_の基準"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Text = "□"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Top = 6.070585!
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Width = 0.1968504!
        '
        'Label47
        '
        Me.Label47.Height = 0.1574803!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 1.181047!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label47.Text = "基準省令第１条第１項第２号ロ(3)の基準"
        Me.Label47.Top = 6.070585!
        Me.Label47.Width = 2.362205!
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
        '計画書_第7面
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; col" & _
                    "or: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸の番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸の存する階, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_専用部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
