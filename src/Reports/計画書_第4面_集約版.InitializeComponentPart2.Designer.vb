Namespace Reports
Partial Public Class 計画書_第4面_集約版
    Inherits GrapeCity.ActiveReports.SectionReport

    '注意: 以下のプロシージャは ActiveReports デザイナーで必要です。
    'ActiveReports デザイナーを使って変更できます。
    ' コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第4面_集約版))
        '
        'Label108
        '
        Me.Label108.Width = 0.9448819!
        '
        'TextBox_備考_備考
        '
        Me.TextBox_備考_備考.CanGrow = false
        Me.TextBox_備考_備考.DataField = "備考/備考"
        Me.TextBox_備考_備考.Height = 0.59!
        Me.TextBox_備考_備考.Left = 1.956693!
        Me.TextBox_備考_備考.Name = "TextBox_備考_備考"
        Me.TextBox_備考_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考_備考.Text = Nothing
        Me.TextBox_備考_備考.Top = 11.60079!
        Me.TextBox_備考_備考.Width = 5.917945!
        '
        'TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.CanGrow = false
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/住戸部分_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Left = 5.984252!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Top = 8.590551!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Width = 0.7874016!
        '
        'Label47
        '
        Me.Label47.Height = 0.16!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.035945!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label47.Text = ")"
        Me.Label47.Top = 1.241064!
        Me.Label47.Width = 0.1039998!
        '
        'Label7
        '
        Me.Label7.Height = 0.16!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.137795!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "(床面積)"
        Me.Label7.Top = 0.9448819!
        Me.Label7.Width = 0.511811!
        '
        'Label8
        '
        Me.Label8.Height = 0.2559055!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.614173!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "(開放部分を除いた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 部分の床面積)"
        Me.Label8.Top = 0.9370079!
        Me.Label8.Width = 1.155906!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.5905512!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 2.361015!
        Me.Line6.Width = 7.283464!
        Me.Line6.X1 = 0.5905512!
        Me.Line6.X2 = 7.874016!
        Me.Line6.Y1 = 2.361015!
        Me.Line6.Y2 = 2.361015!
        '
        'TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量
        '
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.CanGrow = false
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/住戸部分_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Left = 3.700788!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Top = 8.590551!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Width = 0.7874016!
        '
        'TextBox_一次エネルギー消費量集計表_住戸部分_BEI
        '
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.CanGrow = false
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.DataField = "建築物のエネルギー消費性能/一次エネルギー消費量/住戸部分_BEI"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Height = 0.1574803!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Left = 7.007874!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Name = "TextBox_一次エネルギー消費量集計表_住戸部分_BEI"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.OutputFormat = resources.GetString("TextBox_一次エネルギー消費量集計表_住戸部分_BEI.OutputFormat")
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Text = Nothing
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Top = 8.590551!
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Width = 0.5511811!
        '
        'Label14
        '
        Me.Label14.Height = 0.3700787!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.440945!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center;" & _ 
            " ddo-char-set: 128"
        Me.Label14.Text = "設計一次エネ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（その他エネ含む）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［GJ／年］"
        Me.Label14.Top = 8.177164!
        Me.Label14.Width = 2.125984!
        '
        'Label16
        '
        Me.Label16.Height = 0.3700787!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.72441!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center;" & _ 
            " ddo-char-set: 128"
        Me.Label16.Text = "基準一次エネ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（その他エネ含む）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［GJ／年］"
        Me.Label16.Top = 8.177164!
        Me.Label16.Width = 2.125984!
        '
        'Label17
        '
        Me.Label17.Height = 0.1574803!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 7.007874!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: center;" & _ 
            " ddo-char-set: 128"
        Me.Label17.Text = "BEI"
        Me.Label17.Top = 8.281889!
        Me.Label17.Width = 0.5511811!
        '
        'Label20
        '
        Me.Label20.Height = 0.1574803!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.247638!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label20.Text = "("
        Me.Label20.Top = 8.381889!
        Me.Label20.Width = 0.177!
        '
        'Label21
        '
        Me.Label21.Height = 0.1574803!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 1.986221!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label21.Text = ")"
        Me.Label21.Top = 8.381889!
        Me.Label21.Width = 0.177!
        '
        'Label34
        '
        Me.Label34.Height = 0.16!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.8189453!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label34.Text = "【イ. 新築】"
        Me.Label34.Top = 1.241064!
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
        Me.Label35.Top = 1.241064!
        Me.Label35.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.CanGrow = false
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.DataField = "建築物の床面積/新築_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Left = 4.459724!
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Top = 1.240969!
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label36
        '
        Me.Label36.Height = 0.16!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 5.770724!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = ")"
        Me.Label36.Top = 1.240969!
        Me.Label36.Width = 0.1039998!
        '
        'Label37
        '
        Me.Label37.Height = 0.16!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 4.355724!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label37.Text = "("
        Me.Label37.Top = 1.240969!
        Me.Label37.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_増築_全体_床面積
        '
        Me.TextBox_建築物の床面積_増築_全体_床面積.CanGrow = false
        Me.TextBox_建築物の床面積_増築_全体_床面積.DataField = "建築物の床面積/増築_全体_床面積"
        Me.TextBox_建築物の床面積_増築_全体_床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_増築_全体_床面積.Left = 2.740945!
        Me.TextBox_建築物の床面積_増築_全体_床面積.Name = "TextBox_建築物の床面積_増築_全体_床面積"
        Me.TextBox_建築物の床面積_増築_全体_床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_増築_全体_床面積.OutputFormat")
        Me.TextBox_建築物の床面積_増築_全体_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_増築_全体_床面積.Text = Nothing
        Me.TextBox_建築物の床面積_増築_全体_床面積.Top = 1.481063!
        Me.TextBox_建築物の床面積_増築_全体_床面積.Width = 1.295!
        '
        'Label38
        '
        Me.Label38.Height = 0.16!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.035945!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = ")"
        Me.Label38.Top = 1.481063!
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
        Me.Label39.Top = 1.481063!
        Me.Label39.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_増築_増築部分_床面積
        '
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.CanGrow = false
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.DataField = "建築物の床面積/増築_増築部分_床面積"
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Left = 2.740945!
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Name = "TextBox_建築物の床面積_増築_増築部分_床面積"
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_増築_増築部分_床面積.OutputFormat")
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Text = Nothing
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Top = 1.710064!
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Width = 1.295!
        '
        'Label40
        '
        Me.Label40.Height = 0.16!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 4.035945!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label40.Text = ")"
        Me.Label40.Top = 1.710064!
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
        Me.Label41.Top = 1.710064!
        Me.Label41.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_改築_全体_床面積
        '
        Me.TextBox_建築物の床面積_改築_全体_床面積.CanGrow = false
        Me.TextBox_建築物の床面積_改築_全体_床面積.DataField = "建築物の床面積/改築_全体_床面積"
        Me.TextBox_建築物の床面積_改築_全体_床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_改築_全体_床面積.Left = 2.740945!
        Me.TextBox_建築物の床面積_改築_全体_床面積.Name = "TextBox_建築物の床面積_改築_全体_床面積"
        Me.TextBox_建築物の床面積_改築_全体_床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_改築_全体_床面積.OutputFormat")
        Me.TextBox_建築物の床面積_改築_全体_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_改築_全体_床面積.Text = Nothing
        Me.TextBox_建築物の床面積_改築_全体_床面積.Top = 1.939064!
        Me.TextBox_建築物の床面積_改築_全体_床面積.Width = 1.295!
        '
        'Label42
        '
        Me.Label42.Height = 0.16!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.035945!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label42.Text = ")"
        Me.Label42.Top = 1.939064!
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
        Me.Label43.Top = 1.939064!
        Me.Label43.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_改築_改築部分_床面積
        '
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.CanGrow = false
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.DataField = "建築物の床面積/改築_改築部分_床面積"
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Left = 2.740945!
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Name = "TextBox_建築物の床面積_改築_改築部分_床面積"
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_改築_改築部分_床面積.OutputFormat")
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Text = Nothing
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Top = 2.158063!
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Width = 1.295!
        '
        'Label44
        '
        Me.Label44.Height = 0.16!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.035945!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label44.Text = ")"
        Me.Label44.Top = 2.158063!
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
        Me.Label45.Top = 2.158063!
        Me.Label45.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.CanGrow = false
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.DataField = "建築物の床面積/増築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Left = 4.459724!
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Top = 1.480969!
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label46
        '
        Me.Label46.Height = 0.16!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 5.770724!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label46.Text = ")"
        Me.Label46.Top = 1.480969!
        Me.Label46.Width = 0.1039998!
        '
        'Label48
        '
        Me.Label48.Height = 0.16!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 4.355724!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label48.Text = "("
        Me.Label48.Top = 1.480969!
        Me.Label48.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.CanGrow = false
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.DataField = "建築物の床面積/増築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Left = 4.459724!
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Top = 1.709969!
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label49
        '
        Me.Label49.Height = 0.16!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 5.770724!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label49.Text = ")"
        Me.Label49.Top = 1.709969!
        Me.Label49.Width = 0.1039998!
        '
        'Label50
        '
        Me.Label50.Height = 0.16!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.355724!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label50.Text = "("
        Me.Label50.Top = 1.709969!
        Me.Label50.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.CanGrow = false
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.DataField = "建築物の床面積/改築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Left = 4.459724!
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Top = 1.938969!
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label51
        '
        Me.Label51.Height = 0.16!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 5.770724!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label51.Text = ")"
        Me.Label51.Top = 1.938969!
        Me.Label51.Width = 0.1039998!
        '
        'Label52
        '
        Me.Label52.Height = 0.16!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.355724!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label52.Text = "("
        Me.Label52.Top = 1.938969!
        Me.Label52.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.CanGrow = false
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.DataField = "建築物の床面積/改築_改築部分_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Left = 4.459724!
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Top = 2.157969!
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Width = 1.295!
        '
        'Label53
        '
        Me.Label53.Height = 0.16!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 5.770724!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label53.Text = ")"
        Me.Label53.Top = 2.157969!
        Me.Label53.Width = 0.1039998!
        '
        'Label54
        '
        Me.Label54.Height = 0.16!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.355724!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label54.Text = "("
        Me.Label54.Top = 2.157969!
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
        Me.Label55.Top = 1.481063!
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
        Me.Label56.Top = 1.939064!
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
        Me.Label57.Top = 1.481063!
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
        Me.Label58.Top = 1.939064!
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
        Me.Label59.Top = 1.710064!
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
        Me.Label60.Top = 2.158063!
        Me.Label60.Width = 0.4990001!
        '
        'TextBox_非住宅部分の用途
        '
        Me.TextBox_非住宅部分の用途.CanGrow = false
        Me.TextBox_非住宅部分の用途.Height = 0.2362205!
        Me.TextBox_非住宅部分の用途.Left = 2.047299!
        Me.TextBox_非住宅部分の用途.Name = "TextBox_非住宅部分の用途"
        Me.TextBox_非住宅部分の用途.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_非住宅部分の用途.Text = Nothing
        Me.TextBox_非住宅部分の用途.Top = 0.3518112!
        Me.TextBox_非住宅部分の用途.Width = 5.551181!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.5905511!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 12.21056!
        Me.Line3.Width = 7.283465!
        Me.Line3.X1 = 0.5905511!
        Me.Line3.X2 = 7.874016!
        Me.Line3.Y1 = 12.21056!
        Me.Line3.Y2 = 12.21056!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.5905513!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.6224413!
        Me.Line4.Width = 7.283464!
        Me.Line4.X1 = 0.5905513!
        Me.Line4.X2 = 7.874016!
        Me.Line4.Y1 = 0.6224413!
        Me.Line4.Y2 = 0.6224413!
        '
        'Label2
        '
        Me.Label2.Height = 0.16!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label2.Text = "【２.建築物の住戸の数】"
        Me.Label2.Top = 0.6874016!
        Me.Label2.Width = 1.395449!
        '
        'TextBox_建築物の住戸の数
        '
        Me.TextBox_建築物の住戸の数.CanGrow = false
        Me.TextBox_建築物の住戸の数.DataField = "建築物の住戸の数"
        Me.TextBox_建築物の住戸の数.Height = 0.1598425!
        Me.TextBox_建築物の住戸の数.Left = 2.87874!
        Me.TextBox_建築物の住戸の数.Name = "TextBox_建築物の住戸の数"
        Me.TextBox_建築物の住戸の数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_建築物の住戸の数.Text = Nothing
        Me.TextBox_建築物の住戸の数.Top = 0.6874023!
        Me.TextBox_建築物の住戸の数.Width = 0.3629921!
        '
        'Label30
        '
        Me.Label30.Height = 0.16!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 3.24674!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "戸"
        Me.Label30.Top = 0.6874023!
        Me.Label30.Width = 0.147!
        '
        'Label31
        '
        Me.Label31.Height = 0.2559055!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 6.19685!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label31.Text = "(開放部分及び共用部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " を除いた部分の床面積)"
        Me.Label31.Top = 0.9370079!
        Me.Label31.Width = 1.322441!
        '
        'TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.CanGrow = false
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.DataField = "建築物の床面積/新築_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Left = 6.19752!
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Top = 1.241756!
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Width = 1.295!
        '
        'Label32
        '
        Me.Label32.Height = 0.16!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 7.50852!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label32.Text = ")"
        Me.Label32.Top = 1.241756!
        Me.Label32.Width = 0.1039998!
        '
        'Label33
        '
        Me.Label33.Height = 0.16!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 6.093521!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label33.Text = "("
        Me.Label33.Top = 1.241756!
        Me.Label33.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.CanGrow = false
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.DataField = "建築物の床面積/増築_全体_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Left = 6.19752!
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Top = 1.481756!
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Width = 1.295!
        '
        'Label66
        '
        Me.Label66.Height = 0.16!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 7.50852!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label66.Text = ")"
        Me.Label66.Top = 1.481756!
        Me.Label66.Width = 0.1039998!
        '
        'Label67
        '
        Me.Label67.Height = 0.16!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 6.093521!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label67.Text = "("
        Me.Label67.Top = 1.481756!
        Me.Label67.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.CanGrow = false
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.DataField = "建築物の床面積/増築_増築部分_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Left = 6.19752!
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Top = 1.710756!
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Width = 1.295!
        '
        'Label68
        '
        Me.Label68.Height = 0.16!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 7.50852!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label68.Text = ")"
        Me.Label68.Top = 1.710756!
        Me.Label68.Width = 0.1039998!
        '
        'Label69
        '
        Me.Label69.Height = 0.16!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 6.093521!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label69.Text = "("
        Me.Label69.Top = 1.710756!
        Me.Label69.Width = 0.1039998!
        '
        'TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.CanGrow = false
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.DataField = "建築物の床面積/改築_全体_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Height = 0.159929!
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Left = 6.19752!
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.OutputFormat = resources.GetString("TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.OutputFormat")
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: inherit;" & _ 
            " ddo-char-set: 128"
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Text = Nothing
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Top = 1.939756!
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Width = 1.295!
        '
        'Label70
        '
        Me.Label70.Height = 0.16!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 7.50852!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label70.Text = ")"
        Me.Label70.Top = 1.939756!
        Me.Label70.Width = 0.1039998!
        '
        'Label71
        '
        Me.Label71.Height = 0.16!
        Me.Label71.HyperLink = Nothing

    End Sub

End Class
End Namespace
