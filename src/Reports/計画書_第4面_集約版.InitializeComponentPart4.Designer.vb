Namespace Reports
Partial Public Class 計画書_第4面_集約版
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports で必要です。
    '変更するには、ActiveReports デザイナを使用してください。編集にはコード エディタを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第4面_集約版))
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label98.Text = "・住宅共用部分の評価の有無（基準省令第４条第３項に掲げる数値の区分等）"
        Me.Label98.Top = 7.716535!
        Me.Label98.Width = 4.133859!
        '
        'TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等
        '
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.CanGrow = False
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Height = 0.1574803!
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Left = 5.27559!
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.MultiLine = False
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Name = "TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Text = Nothing
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Top = 7.716535!
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Width = 1.968504!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.7125984!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 8.559055!
        Me.Line5.Width = 6.92126!
        Me.Line5.X1 = 0.7125984!
        Me.Line5.X2 = 7.633858!
        Me.Line5.Y1 = 8.559055!
        Me.Line5.Y2 = 8.559055!
        '
        'Label92
        '
        Me.Label92.Height = 0.1574803!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 0.7874016!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label92.Text = "非住宅部分のBEI"
        Me.Label92.Top = 8.204725!
        Me.Label92.Width = 1.496063!
        '
        'Label95
        '
        Me.Label95.Height = 0.1574803!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 0.7874016!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label95.Text = "基準値"
        Me.Label95.Top = 8.381889!
        Me.Label95.Width = 0.4433072!
        '
        'TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値
        '
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/非住宅部分_BEI_基準値"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Left = 1.426378!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Name = "TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-char-" & _
            "set: 128"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Top = 8.381889!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Width = 0.5511811!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.7125984!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 8.755905!
        Me.Line7.Width = 6.92126!
        Me.Line7.X1 = 0.7125984!
        Me.Line7.X2 = 7.633858!
        Me.Line7.Y1 = 8.755905!
        Me.Line7.Y2 = 8.755905!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.7125984!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 8.952755!
        Me.Line8.Width = 6.92126!
        Me.Line8.X1 = 0.7125984!
        Me.Line8.X2 = 7.633858!
        Me.Line8.Y1 = 8.952755!
        Me.Line8.Y2 = 8.952755!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.7125984!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 9.149607!
        Me.Line9.Width = 6.92126!
        Me.Line9.X1 = 0.7125984!
        Me.Line9.X2 = 7.633858!
        Me.Line9.Y1 = 9.149607!
        Me.Line9.Y2 = 9.149607!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 0.7125984!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 9.346455!
        Me.Line10.Width = 6.92126!
        Me.Line10.X1 = 0.7125984!
        Me.Line10.X2 = 7.633858!
        Me.Line10.Y1 = 9.346455!
        Me.Line10.Y2 = 9.346455!
        '
        'Line11
        '
        Me.Line11.Height = 1.377953!
        Me.Line11.Left = 2.362205!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 8.165354!
        Me.Line11.Width = 0!
        Me.Line11.X1 = 2.362205!
        Me.Line11.X2 = 2.362205!
        Me.Line11.Y1 = 8.165354!
        Me.Line11.Y2 = 9.543306!
        '
        'Line12
        '
        Me.Line12.Height = 1.377954!
        Me.Line12.Left = 4.645669!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 8.165354!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 4.645669!
        Me.Line12.X2 = 4.645669!
        Me.Line12.Y1 = 8.165354!
        Me.Line12.Y2 = 9.543308!
        '
        'Line13
        '
        Me.Line13.Height = 1.377954!
        Me.Line13.Left = 6.929134!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 8.165354!
        Me.Line13.Width = 0!
        Me.Line13.X1 = 6.929134!
        Me.Line13.X2 = 6.929134!
        Me.Line13.Y1 = 8.165354!
        Me.Line13.Y2 = 9.543308!
        '
        'TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/住戸部分合計_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Left = 3.700788!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Top = 8.787401!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/住宅共用部_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Left = 3.700788!
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Top = 8.984253!
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/非住宅部分_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Left = 3.700788!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Top = 9.181103!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/合計_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Left = 3.700788!
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Top = 9.377953!
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/住戸部分合計_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Left = 5.984252!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Top = 8.787401!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/住宅共用部_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Left = 5.984252!
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Top = 8.984253!
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/非住宅部分_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Left = 5.984252!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Top = 9.181103!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/合計_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Left = 5.984252!
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Top = 9.377953!
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI
        '
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/住戸部分合計_BEI"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Left = 7.007874!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Name = "TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Top = 8.787401!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Width = 0.5511811!
        '
        'TextBox_一次エネルギー消費量集計表_非住宅部分_BEI
        '
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.CanGrow = False
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/非住宅部分_BEI"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Left = 7.007874!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Name = "TextBox_一次エネルギー消費量集計表_非住宅部分_BEI"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Top = 9.181103!
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Width = 0.5511811!
        '
        'Label93
        '
        Me.Label93.Height = 0.1574803!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.7874016!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label93.Text = "① 住戸部分（戸建）"
        Me.Label93.Top = 8.590551!
        Me.Label93.Width = 1.496063!
        '
        'Label94
        '
        Me.Label94.Height = 0.1574803!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 0.7874016!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label94.Text = "② 住戸部分合計"
        Me.Label94.Top = 8.787401!
        Me.Label94.Width = 1.496063!
        '
        'Label99
        '
        Me.Label99.Height = 0.1574803!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 0.7874016!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label99.Text = "③ 住宅共用部"
        Me.Label99.Top = 8.984253!
        Me.Label99.Width = 1.496063!
        '
        'Label100
        '
        Me.Label100.Height = 0.1574803!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 0.7874016!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label100.Text = "④ 非住宅部分"
        Me.Label100.Top = 9.181103!
        Me.Label100.Width = 1.496063!
        '
        'Label101
        '
        Me.Label101.Height = 0.1574803!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 0.7874016!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label101.Text = "合計"
        Me.Label101.Top = 9.377953!
        Me.Label101.Width = 1.496063!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 0.7125984!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 8.165354!
        Me.Line14.Width = 6.92126!
        Me.Line14.X1 = 0.7125984!
        Me.Line14.X2 = 7.633858!
        Me.Line14.Y1 = 8.165354!
        Me.Line14.Y2 = 8.165354!
        '
        'Label102
        '
        Me.Label102.Height = 0.1574803!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.102362!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center; dd" & _
            "o-char-set: 128"
        Me.Label102.Text = "一次エネルギー消費量集計表"
        Me.Label102.Top = 7.992126!
        Me.Label102.Width = 6.141733!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.988189!
        Me.Shape2.Left = 0.7086615!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 9.661417!
        Me.Shape2.Width = 6.929134!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 0.7125984!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 9.858269!
        Me.Line15.Width = 6.92126!
        Me.Line15.X1 = 0.7125984!
        Me.Line15.X2 = 7.633858!
        Me.Line15.Y1 = 9.858269!
        Me.Line15.Y2 = 9.858269!
        '
        'Label103
        '
        Me.Label103.Height = 0.1574803!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 1.102362!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center; ver" & _
            "tical-align: top; ddo-char-set: 128"
        Me.Label103.Text = "外皮性能集計表"
        Me.Label103.Top = 9.685038!
        Me.Label103.Width = 6.141733!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0.7125984!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 10.05512!
        Me.Line16.Width = 6.92126!
        Me.Line16.X1 = 0.7125984!
        Me.Line16.X2 = 7.633858!
        Me.Line16.Y1 = 10.05512!
        Me.Line16.Y2 = 10.05512!
        '
        'Line18
        '
        Me.Line18.Height = 0.7873993!
        Me.Line18.Left = 2.362205!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 9.858269!
        Me.Line18.Width = 0!
        Me.Line18.X1 = 2.362205!
        Me.Line18.X2 = 2.362205!
        Me.Line18.Y1 = 9.858269!
        Me.Line18.Y2 = 10.64567!
        '
        'Line19
        '
        Me.Line19.Height = 0.5905495!
        Me.Line19.Left = 3.307087!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 10.05512!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 3.307087!
        Me.Line19.X2 = 3.307087!
        Me.Line19.Y1 = 10.05512!
        Me.Line19.Y2 = 10.64567!
        '
        'Line20
        '
        Me.Line20.Height = 0.5905495!
        Me.Line20.Left = 4.645669!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 10.05512!
        Me.Line20.Width = 0!
        Me.Line20.X1 = 4.645669!
        Me.Line20.X2 = 4.645669!
        Me.Line20.Y1 = 10.05512!
        Me.Line20.Y2 = 10.64567!
        '
        'Line21
        '
        Me.Line21.Height = 0!
        Me.Line21.Left = 2.366142!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 10.25197!
        Me.Line21.Width = 5.267716!
        Me.Line21.X1 = 2.366142!
        Me.Line21.X2 = 7.633858!
        Me.Line21.Y1 = 10.25197!
        Me.Line21.Y2 = 10.25197!
        '
        'Line22
        '
        Me.Line22.Height = 0!
        Me.Line22.Left = 2.366142!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 10.44882!
        Me.Line22.Width = 5.267716!
        Me.Line22.X1 = 2.366142!
        Me.Line22.X2 = 7.633858!
        Me.Line22.Y1 = 10.44882!
        Me.Line22.Y2 = 10.44882!
        '
        'Label104
        '
        Me.Label104.Height = 0.1574803!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.7874016!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label104.Text = "外皮基準値"
        Me.Label104.Top = 9.889765!
        Me.Label104.Width = 1.496063!
        '
        'Label105
        '
        Me.Label105.Height = 0.1574803!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.7874016!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label105.Text = "外皮設計値"
        Me.Label105.Top = 10.08661!
        Me.Label105.Width = 1.496063!
        '
        'Label106
        '
        Me.Label106.Height = 0.1574803!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 2.440945!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center; dd" & _
            "o-char-set: 128"
        Me.Label106.Text = "ＵＡ値"
        Me.Label106.Top = 9.889765!
        Me.Label106.Width = 0.7874016!
        '
        'Label107
        '
        Me.Label107.Height = 0.1574803!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 4.88189!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center; dd" & _
            "o-char-set: 128"
        Me.Label107.Text = "ηＡＣ値"
        Me.Label107.Top = 9.889765!
        Me.Label107.Width = 0.7874016!
        '
        'Label109
        '
        Me.Label109.Height = 0.1574803!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 2.440945!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center; dd" & _
            "o-char-set: 128"
        Me.Label109.Text = "ＵＡ値"
        Me.Label109.Top = 10.28346!
        Me.Label109.Width = 0.7874016!
        '
        'Label110
        '
        Me.Label110.Height = 0.1574803!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 2.440945!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center; dd" & _
            "o-char-set: 128"
        Me.Label110.Text = "ηＡＣ値"
        Me.Label110.Top = 10.48032!
        Me.Label110.Width = 0.7874016!
        '
        'Label111
        '
        Me.Label111.Height = 0.1574803!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 3.385827!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center; dd" & _
            "o-char-set: 128"
        Me.Label111.Text = "一戸建ての住宅"
        Me.Label111.Top = 10.08662!
        Me.Label111.Width = 1.181102!
        '
        'Label112
        '
        Me.Label112.Height = 0.1574803!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 4.72441!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center; dd" & _
            "o-char-set: 128"
        Me.Label112.Text = "共同住宅等・複合建築物"
        Me.Label112.Top = 10.08662!
        Me.Label112.Width = 2.834646!
        '
        'Label113
        '
        Me.Label113.Height = 0.1574803!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 3.543307!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label113.Text = "("
        Me.Label113.Top = 9.889765!
        Me.Label113.Width = 0.1574803!
        '
        'Label114
        '
        Me.Label114.Height = 0.1574803!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 3.543307!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label114.Text = "("
        Me.Label114.Top = 10.28346!
        Me.Label114.Width = 0.1574803!
        '
        'Label115
        '
        Me.Label115.Height = 0.1574803!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 3.543307!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label115.Text = "("
        Me.Label115.Top = 10.48032!
        Me.Label115.Width = 0.1574803!
        '
        'Label116
        '
        Me.Label116.Height = 0.1574803!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 5.984253!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label116.Text = "("
        Me.Label116.Top = 9.889765!
        Me.Label116.Width = 0.1574803!
        '
        'Label117
        '
        Me.Label117.Height = 0.1574803!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 4.88189!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label117.Text = "("
        Me.Label117.Top = 10.28346!
        Me.Label117.Width = 0.1574803!
        '
        'Label118
        '
        Me.Label118.Height = 0.1574803!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 4.88189!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label118.Text = "("
        Me.Label118.Top = 10.48032!
        Me.Label118.Width = 0.1574803!
        '
        'Label119
        '
        Me.Label119.Height = 0.1574803!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 6.535434!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label119.Text = "("
        Me.Label119.Top = 10.28346!
        Me.Label119.Width = 0.1574803!
        '
        'Label120
        '
        Me.Label120.Height = 0.1574803!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 6.535433!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label120.Text = "("
        Me.Label120.Top = 10.48032!
        Me.Label120.Width = 0.1574803!
        '
        'Label121
        '
        Me.Label121.Height = 0.1574803!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 4.251969!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label121.Text = ")"
        Me.Label121.Top = 9.889765!
        Me.Label121.Width = 0.177!
        '
        'Label122
        '
        Me.Label122.Height = 0.1574803!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 6.692914!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label122.Text = ")"
        Me.Label122.Top = 9.889765!
        Me.Label122.Width = 0.177!
        '
        'Label123
        '
        Me.Label123.Height = 0.1574803!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.251969!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label123.Text = ")"
        Me.Label123.Top = 10.28346!
        Me.Label123.Width = 0.177!
        '
        'Label124
        '
        Me.Label124.Height = 0.1574803!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 4.251969!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label124.Text = ")"
        Me.Label124.Top = 10.48032!
        Me.Label124.Width = 0.177!
        '
        'Label125
        '
        Me.Label125.Height = 0.1574803!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 5.590551!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label125.Text = ")"
        Me.Label125.Top = 10.28346!
        Me.Label125.Width = 0.177!
        '
        'Label126
        '
        Me.Label126.Height = 0.1574803!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 5.584252!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label126.Text = ")"
        Me.Label126.Top = 10.48032!
        Me.Label126.Width = 0.177!
        '
        'Label127
        '
        Me.Label127.Height = 0.1574803!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 7.244095!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label127.Text = ")"
        Me.Label127.Top = 10.28346!
        Me.Label127.Width = 0.177!
        '
        'Label128
        '
        Me.Label128.Height = 0.1574803!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 7.244095!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label128.Text = ")"
        Me.Label128.Top = 10.48032!
        Me.Label128.Width = 0.177!
        '
        'Label129
        '
        Me.Label129.Height = 0.1574803!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 6.062993!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label129.Text = "～"
        Me.Label129.Top = 10.28346!
        Me.Label129.Width = 0.177!
        '
        'Label130
        '
        Me.Label130.Height = 0.1574803!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 6.062993!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label130.Text = "～"
        Me.Label130.Top = 10.48032!
        Me.Label130.Width = 0.177!
        '
        'TextBox_外皮性能集計表_外皮基準値_UA
        '
        Me.TextBox_外皮性能集計表_外皮基準値_UA.CanGrow = False
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Height = 0.1574803!
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Left = 3.700788!
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Name = "TextBox_外皮性能集計表_外皮基準値_UA"
        Me.TextBox_外皮性能集計表_外皮基準値_UA.OutputFormat = resources.GetString("TextBox_外皮性能集計表_外皮基準値_UA.OutputFormat")
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Text = Nothing
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Top = 9.889765!
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Width = 0.551181!
        '
        'TextBox_外皮性能集計表_外皮基準値_HAC
        '
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.CanGrow = False
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Height = 0.1574803!
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Left = 6.141733!
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Name = "TextBox_外皮性能集計表_外皮基準値_HAC"
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.OutputFormat = resources.GetString("TextBox_外皮性能集計表_外皮基準値_HAC.OutputFormat")
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Text = Nothing
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Top = 9.889765!
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Width = 0.5511808!
        '
        'TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA
        '
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.CanGrow = False
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.DataField = "建築物のエネルギー消費性能/外皮性能/外皮設計値_一戸建ての住宅_UA"
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Height = 0.1574803!
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Left = 3.700788!
    End Sub

End Class
End Namespace
