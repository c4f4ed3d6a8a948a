Namespace Reports
Partial Public Class 計画書_第4面_集約版
    Inherits GrapeCity.ActiveReports.SectionReport

    '注意: 以下のプロシージャは ActiveReports デザイナで必要です。
    'コード修正には ActiveReports デザイナを使用してください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第4面_集約版))
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Name = "TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA"
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.OutputFormat = resources.GetString("TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.OutputFormat")
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Text = Nothing
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Top = 10.28346!
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Width = 0.551181!
        '
        'TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC
        '
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.CanGrow = False
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.DataField = "建築物のエネルギー消費性能/外皮性能/外皮設計値_一戸建ての住宅_HAC"
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Height = 0.1574803!
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Left = 3.700788!
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Name = "TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC"
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.OutputFormat = resources.GetString("TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.OutputFormat")
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Text = Nothing
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Top = 10.48032!
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Width = 0.551181!
        '
        'TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1
        '
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.CanGrow = False
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.DataField = "建築物のエネルギー消費性能/外皮性能/外皮設計値_共同住宅等_UA_1"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Height = 0.1574803!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Left = 5.039371!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Name = "TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.OutputFormat = resources.GetString("TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.OutputFormat")
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Text = Nothing
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Top = 10.28346!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Width = 0.551181!
        '
        'TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1
        '
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.CanGrow = False
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.DataField = "建築物のエネルギー消費性能/外皮性能/外皮設計値_共同住宅等_HAC_1"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Height = 0.1574803!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Left = 5.039371!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Name = "TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.OutputFormat = resources.GetString("TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.OutputFormat")
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Text = Nothing
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Top = 10.48032!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Width = 0.551181!
        '
        'TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2
        '
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.CanGrow = False
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.DataField = "建築物のエネルギー消費性能/外皮性能/外皮設計値_共同住宅等_UA_2"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Height = 0.1574803!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Left = 6.692914!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Name = "TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.OutputFormat = resources.GetString("TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.OutputFormat")
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Text = Nothing
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Top = 10.28346!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Width = 0.551181!
        '
        'TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2
        '
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.CanGrow = False
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.DataField = "建築物のエネルギー消費性能/外皮性能/外皮設計値_共同住宅等_HAC_2"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Height = 0.1574803!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Left = 6.692914!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Name = "TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.OutputFormat = resources.GetString("TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.OutputFormat")
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Text = Nothing
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Top = 10.48032!
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Width = 0.551181!
        '
        'TextBox_備考_複合建築物における非住宅部分の床面積
        '
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.CanGrow = False
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.DataField = "備考/複合建築物における非住宅部分の床面積"
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Height = 0.1574803!
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Left = 4.798819!
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Name = "TextBox_備考_複合建築物における非住宅部分の床面積"
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.OutputFormat = resources.GetString("TextBox_備考_複合建築物における非住宅部分の床面積.OutputFormat")
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-cha" & _
            "r-set: 128"
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Text = Nothing
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Top = 11.03465!
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Width = 0.7874014!
        '
        'TextBox_備考_上記床面積から開放部分を除いた床面積
        '
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.CanGrow = False
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.DataField = "備考/上記床面積から開放部分を除いた床面積"
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Height = 0.1574803!
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Left = 4.798819!
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Name = "TextBox_備考_上記床面積から開放部分を除いた床面積"
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.OutputFormat = resources.GetString("TextBox_備考_上記床面積から開放部分を除いた床面積.OutputFormat")
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-cha" & _
            "r-set: 128"
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Text = Nothing
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Top = 11.23189!
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Width = 0.7874014!
        '
        'Label131
        '
        Me.Label131.Height = 0.1574803!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 4.613386!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label131.Text = "("
        Me.Label131.Top = 11.03465!
        Me.Label131.Width = 0.1771654!
        '
        'Label132
        '
        Me.Label132.Height = 0.16!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 4.613386!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label132.Text = "("
        Me.Label132.Top = 11.23189!
        Me.Label132.Width = 0.1771654!
        '
        'Label133
        '
        Me.Label133.Height = 0.1574803!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 5.596457!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label133.Text = ")"
        Me.Label133.Top = 11.03465!
        Me.Label133.Width = 0.177!
        '
        'Label134
        '
        Me.Label134.Height = 0.1574803!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 5.596457!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label134.Text = ")"
        Me.Label134.Top = 11.23189!
        Me.Label134.Width = 0.177!
        '
        'Label135
        '
        Me.Label135.Height = 0.1574803!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 5.775985!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label135.Text = "㎡"
        Me.Label135.Top = 11.03465!
        Me.Label135.Width = 0.177!
        '
        'Label136
        '
        Me.Label136.Height = 0.1574803!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 5.775985!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label136.Text = "㎡"
        Me.Label136.Top = 11.23189!
        Me.Label136.Width = 0.177!
        '
        'Label137
        '
        Me.Label137.Height = 0.1574803!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 1.850394!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label137.Text = "複合建築物における非住宅部分の床面積"
        Me.Label137.Top = 11.03465!
        Me.Label137.Width = 2.755906!
        '
        'Label138
        '
        Me.Label138.Height = 0.1574803!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 1.850394!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label138.Text = "上記床面積から開放部分を除いた床面積"
        Me.Label138.Top = 11.23189!
        Me.Label138.Width = 2.755906!
        '
        'Label139
        '
        Me.Label139.Height = 0.1574803!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 1.850394!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label139.Text = "（増築又は改築の場合は、当該部分に占める非住宅部分の床面積について記入してください。）"
        Me.Label139.Top = 11.42953!
        Me.Label139.Width = 5.130709!
        '
        'Label140
        '
        Me.Label140.Height = 0.16!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 2.068504!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label140.Text = "建築物全体"
        Me.Label140.Top = 0.6866149!
        Me.Label140.Width = 0.7287401!
        '
        'PageBreak1
        '
        Me.PageBreak1.Height = 0.01!
        Me.PageBreak1.Left = 0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(8.261672!, 0.01!)
        Me.PageBreak1.Top = 10.82677!
        Me.PageBreak1.Width = 8.261672!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 0.5905512!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 10.76378!
        Me.Line23.Width = 7.283464!
        Me.Line23.X1 = 0.5905512!
        Me.Line23.X2 = 7.874016!
        Me.Line23.Y1 = 10.76378!
        Me.Line23.Y2 = 10.76378!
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
        'TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7
        '
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.CanGrow = False
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Height = 0.1574803!
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Left = 0.984252!
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.MultiLine = False
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Name = "TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Text = "□"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Top = 6.173229!
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Width = 0.1968504!
        '
        'Label24
        '
        Me.Label24.Height = 0.1574803!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.181103!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label24.Text = "非住宅部分のみに係る内容のため適用外"
        Me.Label24.Top = 6.173229!
        Me.Label24.Width = 4.881889!
        '
        'TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5
        '
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.CanGrow = False
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Height = 0.1574803!
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Left = 0.9842516!
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.MultiLine = False
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Name = "TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Text = "□"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Top = 7.519684!
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Width = 0.1968504!
        '
        'Label25
        '
        Me.Label25.Height = 0.1574803!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.181103!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label25.Text = "非住宅部分のみに係る内容のため適用外"
        Me.Label25.Top = 7.519684!
        Me.Label25.Width = 4.881889!
        '
        '計画書_第4面_集約版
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bl" & _
                    "ack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_新築_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_増築_全体_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_増築_増築部分_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_改築_全体_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_改築_改築部分_床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_非住宅部分の用途, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の住戸の数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の用途_非住宅建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の用途_一戸建ての住宅, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の用途_共同住宅等, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の用途_複合建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_外皮性能集計表_外皮基準値_UA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_外皮性能集計表_外皮基準値_HAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考_複合建築物における非住宅部分の床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考_上記床面積から開放部分を除いた床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
