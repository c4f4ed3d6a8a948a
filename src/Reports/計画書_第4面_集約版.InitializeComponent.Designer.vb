Namespace Reports
Partial Public Class 計画書_第4面_集約版
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Active Reports Designer で必要です。
    'Active Reports Designer を使って変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第4面_集約版))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_バージョン = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_建築物の床面積_新築_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_備考_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_増築_全体_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_増築_増築部分_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_改築_全体_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_改築_改築部分_床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_非住宅部分の用途 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の住戸の数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の用途_非住宅建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の用途_一戸建ての住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の用途_共同住宅等 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の用途_複合建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_外皮性能集計表_外皮基準値_UA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_外皮性能集計表_外皮基準値_HAC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_備考_複合建築物における非住宅部分の床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label140 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageBreak1 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_新築_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_増築_全体_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_増築_増築部分_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_改築_全体_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_改築_改築部分_床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_非住宅部分の用途, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の住戸の数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の用途_非住宅建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の用途_一戸建ての住宅, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の用途_共同住宅等, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の用途_複合建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_外皮性能集計表_外皮基準値_UA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_外皮性能集計表_外皮基準値_HAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考_複合建築物における非住宅部分の床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考_上記床面積から開放部分を除いた床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TextBox_バージョン.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: bottom; whi" & _
            "te-space: nowrap; ddo-char-set: 1"
        Me.TextBox_バージョン.Text = Nothing
        Me.TextBox_バージョン.Top = 0.1968504!
        Me.TextBox_バージョン.Width = 1.968504!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label1, Me.Line1, Me.Label3, Me.Label4, Me.Line2, Me.TextBox_建築物の床面積_新築_床面積, Me.Label15, Me.Line17, Me.Label108, Me.TextBox_備考_備考, Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量, Me.Label47, Me.Label7, Me.Label8, Me.Line6, Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量, Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI, Me.Label14, Me.Label16, Me.Label17, Me.Label20, Me.Label21, Me.Label34, Me.Label35, Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積, Me.Label36, Me.Label37, Me.TextBox_建築物の床面積_増築_全体_床面積, Me.Label38, Me.Label39, Me.TextBox_建築物の床面積_増築_増築部分_床面積, Me.Label40, Me.Label41, Me.TextBox_建築物の床面積_改築_全体_床面積, Me.Label42, Me.Label43, Me.TextBox_建築物の床面積_改築_改築部分_床面積, Me.Label44, Me.Label45, Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積, Me.Label46, Me.Label48, Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積, Me.Label49, Me.Label50, Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積, Me.Label51, Me.Label52, Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.TextBox_非住宅部分の用途, Me.Line3, Me.Line4, Me.Label2, Me.TextBox_建築物の住戸の数, Me.Label30, Me.Label31, Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積, Me.Label32, Me.Label33, Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積, Me.Label66, Me.Label67, Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積, Me.Label68, Me.Label69, Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積, Me.Label70, Me.Label71, Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積, Me.Label72, Me.Label73, Me.TextBox_建築物の用途_非住宅建築物, Me.Label12, Me.TextBox_建築物の用途_一戸建ての住宅, Me.Label6, Me.TextBox_建築物の用途_共同住宅等, Me.Label11, Me.TextBox_建築物の用途_複合建築物, Me.Label13, Me.Label63, Me.Label64, Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3, Me.Label65, Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4, Me.Label74, Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果, Me.Label75, Me.Label76, Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5, Me.Label77, Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1, Me.Label78, Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2, Me.Label79, Me.Label5, Me.Label9, Me.TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1, Me.Label81, Me.TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2, Me.Label82, Me.Label83, Me.Label84, Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_2, Me.Label10, Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_3, Me.Label18, Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果, Me.Label19, Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_4, Me.Label22, Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_1, Me.Label23, Me.Label61, Me.Label62, Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6, Me.Label80, Me.Label85, Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3, Me.Label86, Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4, Me.Label87, Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, Me.Label88, Me.Label89, Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1, Me.Label90, Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2, Me.Label91, Me.Label96, Me.Label97, Me.Label98, Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等, Me.Line5, Me.Label92, Me.Label95, Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量, Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量, Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量, Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量, Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量, Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量, Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量, Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量, Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI, Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI, Me.Label93, Me.Label94, Me.Label99, Me.Label100, Me.Label101, Me.Line14, Me.Label102, Me.Shape2, Me.Line15, Me.Label103, Me.Line16, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Label104, Me.Label105, Me.Label106, Me.Label107, Me.Label109, Me.Label110, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.Label130, Me.TextBox_外皮性能集計表_外皮基準値_UA, Me.TextBox_外皮性能集計表_外皮基準値_HAC, Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA, Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC, Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1, Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1, Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2, Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2, Me.TextBox_備考_複合建築物における非住宅部分の床面積, Me.TextBox_備考_上記床面積から開放部分を除いた床面積, Me.Label131, Me.Label132, Me.Label133, Me.Label134, Me.Label135, Me.Label136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.PageBreak1, Me.Line23, Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7, Me.Label24, Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5, Me.Label25})
        Me.Detail.Height = 12.59842!
        Me.Detail.Name = "Detail"
        '
        'Shape1
        '
        Me.Shape1.Height = 1.57874!
        Me.Shape1.Left = 0.7086615!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 7.968504!
        Me.Shape1.Width = 6.929134!
        '
        'Label1
        '
        Me.Label1.Height = 0.16!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第四面_集約版）"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 8.34!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2870079!
        Me.Line1.Width = 7.28352!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874071!
        Me.Line1.Y1 = 0.2870079!
        Me.Line1.Y2 = 0.2870079!
        '
        'Label3
        '
        Me.Label3.Height = 0.16!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label3.Text = "【１.非住宅部分の用途】"
        Me.Label3.Top = 0.3520079!
        Me.Label3.Width = 1.395449!
        '
        'Label4
        '
        Me.Label4.Height = 0.16!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5905512!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label4.Text = "【３.建築物の床面積】"
        Me.Label4.Top = 0.9448819!
        Me.Label4.Width = 1.671449!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.8910639!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 0.8910639!
        Me.Line2.Y2 = 0.8910639!
        '
        'TextBox_建築物の床面積_新築_床面積
        '
        Me.TextBox_建築物の床面積_新築_床面積.CanGrow = False
        Me.TextBox_建築物の床面積_新築_床面積.DataField = "建築物の床面積/新築_床面積"
        Me.TextBox_建築物の床面積_新築_床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_新築_床面積.Left = 2.740945!
        Me.TextBox_建築物の床面積_新築_床面積.Name = "TextBox_建築物の床面積_新築_床面積"
        Me.TextBox_建築物の床面積_新築_床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_新築_床面積.OutputFormat")
        Me.TextBox_建築物の床面積_新築_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; dd" & _
            "o-char-set: 128"
        Me.TextBox_建築物の床面積_新築_床面積.Text = Nothing
        Me.TextBox_建築物の床面積_新築_床面積.Top = 1.241064!
        Me.TextBox_建築物の床面積_新築_床面積.Width = 1.295!
        '
        'Label15
        '
        Me.Label15.Height = 0.16!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.5905512!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label15.Text = "【４.建築物のエネルギー消費性能】"
        Me.Label15.Top = 2.424016!
        Me.Label15.Width = 2.215!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 0.5905512!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 10.94488!
        Me.Line17.Width = 7.283464!
        Me.Line17.X1 = 0.5905512!
        Me.Line17.X2 = 7.874016!
        Me.Line17.Y1 = 10.94488!
        Me.Line17.Y2 = 10.94488!
        '
        'Label108
        '
        Me.Label108.Height = 0.1968504!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.5905512!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label108.Text = "【５.備考】"
        Me.Label108.Top = 11.00984!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
End Namespace
