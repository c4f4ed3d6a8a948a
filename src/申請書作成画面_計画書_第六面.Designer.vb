Partial Class 申請書作成画面_計画書_第六面
    Inherits MasterUserControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_住宅部分に関する事項 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New JALMETRO.NormalButton()
        Me.FlowLayoutPanel_住宅部分に関する事項 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_建築物の数 = New System.Windows.Forms.Panel()
        Me.Label_建築物の住戸の数_説明 = New JALMETRO.NormalLabel()
        Me.Button_第七面を作成 = New JALMETRO.NormalButton()
        Me.TextBox_建築物の住戸の数 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の住戸の数 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_住宅部分の床面積 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_非住宅部分の床面積 = New System.Windows.Forms.Panel()
        Me.Label_住宅部分の床面積_改築部分_2 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分の床面積_全体_2 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分の床面積_改築 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分の床面積_増築部分_1 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分の床面積_全体_1 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分の床面積_増築 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分の床面積_新築 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_改築_改築部分_床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_改築_全体_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_改築_全体_床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_増築_増築部分_床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_増築_全体_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_増築_全体_床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分の床面積_新築_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分の床面積_新築_床面積_単位 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分の床面積_床面積 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分の床面積 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_基準省令附則第2条の適用の有無 = New JALMETRO.NormalLabel()
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称 = New System.Windows.Forms.Panel()
        Me.Label_基準省令附則第2条の適用の有無_説明 = New JALMETRO.NormalLabel()
        Me.RadioButton_基準省令附則第2条の適用の有無_無 = New JALMETRO.NormalRadioButton()
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称 = New JALMETRO.NormalLabel()
        Me.RadioButton_基準省令附則第2条の適用の有無_有 = New JALMETRO.NormalRadioButton()
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_基準省令附則第4条の適用の有無 = New JALMETRO.NormalLabel()
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日 = New System.Windows.Forms.Panel()
        Me.Label_基準省令附則第4条の適用の有無_説明 = New JALMETRO.NormalLabel()
        Me.RadioButton_基準省令附則第4条の適用の有無_無 = New JALMETRO.NormalRadioButton()
        Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日 = New JALMETRO.JapaneseCalendarControl()
        Me.RadioButton_基準省令附則第4条の適用の有無_有 = New JALMETRO.NormalRadioButton()
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_住宅部分のエネルギー消費性能 = New System.Windows.Forms.Panel()
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項 = New System.Windows.Forms.Panel()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明 = New JALMETRO.NormalLabel()
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明 = New JALMETRO.NormalLabel()
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分 = New System.Windows.Forms.Panel()
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号 = New JALMETRO.NormalRadioButton()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分 = New JALMETRO.NormalLabel()
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分 = New System.Windows.Forms.Panel()
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号 = New JALMETRO.NormalRadioButton()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分 = New JALMETRO.NormalLabel()
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準 = New JALMETRO.NormalRadioButton()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項 = New JALMETRO.NormalLabel()
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準 = New JALMETRO.NormalRadioButton()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 = New JALMETRO.NormalTextBox()
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI = New JALMETRO.NormalLabel()
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準 = New JALMETRO.NormalRadioButton()
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI = New JALMETRO.NumberTextBox()
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項 = New System.Windows.Forms.Panel()
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明 = New JALMETRO.NormalLabel()
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準 = New JALMETRO.NormalRadioButton()
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果 = New JALMETRO.NormalTextBox()
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準 = New JALMETRO.NormalRadioButton()
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項 = New JALMETRO.NormalLabel()
        Me.Label_住宅部分のエネルギー消費性能 = New JALMETRO.NormalLabel()
        Me.Label_備考 = New JALMETRO.NormalLabel()
        Me.TextBox_備考 = New JALMETRO.NormalTextBox()
        Me.TabControl.SuspendLayout()
        Me.TabPage_住宅部分に関する事項.SuspendLayout()
        Me.FlowLayoutPanel_住宅部分に関する事項.SuspendLayout()
        Me.Panel_建築物の数.SuspendLayout()
        Me.TableLayoutPanel_住宅部分の床面積.SuspendLayout()
        Me.Panel_非住宅部分の床面積.SuspendLayout()
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.SuspendLayout()
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.SuspendLayout()
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.SuspendLayout()
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.SuspendLayout()
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.SuspendLayout()
        Me.Panel_住宅部分のエネルギー消費性能.SuspendLayout()
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.SuspendLayout()
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.SuspendLayout()
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.SuspendLayout()
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_住宅部分に関する事項)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_住宅部分に関する事項
        '
        Me.TabPage_住宅部分に関する事項.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_住宅部分に関する事項.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_住宅部分に関する事項.Controls.Add(Me.FlowLayoutPanel_住宅部分に関する事項)
        Me.TabPage_住宅部分に関する事項.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_住宅部分に関する事項.Name = "TabPage_住宅部分に関する事項"
        Me.TabPage_住宅部分に関する事項.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_住宅部分に関する事項.TabIndex = 0
        Me.TabPage_住宅部分に関する事項.Text = "住宅部分に関する事項"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Location = New System.Drawing.Point(737, 15)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 1
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_住宅部分に関する事項
        '
        Me.FlowLayoutPanel_住宅部分に関する事項.AutoScroll = True
        Me.FlowLayoutPanel_住宅部分に関する事項.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_住宅部分に関する事項.Controls.Add(Me.Panel_建築物の数)
        Me.FlowLayoutPanel_住宅部分に関する事項.Controls.Add(Me.TableLayoutPanel_住宅部分の床面積)
        Me.FlowLayoutPanel_住宅部分に関する事項.Controls.Add(Me.TableLayoutPanel_基準省令附則第2条の適用の有無)
        Me.FlowLayoutPanel_住宅部分に関する事項.Controls.Add(Me.TableLayoutPanel_基準省令附則第4条の適用の有無)
        Me.FlowLayoutPanel_住宅部分に関する事項.Controls.Add(Me.TableLayoutPanel_住宅部分のエネルギー消費性能)
        Me.FlowLayoutPanel_住宅部分に関する事項.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_住宅部分に関する事項.Controls.Add(Me.TextBox_備考)
        Me.FlowLayoutPanel_住宅部分に関する事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_住宅部分に関する事項.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_住宅部分に関する事項.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_住宅部分に関する事項.Name = "FlowLayoutPanel_住宅部分に関する事項"
        Me.FlowLayoutPanel_住宅部分に関する事項.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_住宅部分に関する事項.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_住宅部分に関する事項.TabIndex = 0
        Me.FlowLayoutPanel_住宅部分に関する事項.WrapContents = False
        '
        'Panel_建築物の数
        '
        Me.Panel_建築物の数.Controls.Add(Me.Label_建築物の住戸の数_説明)
        Me.Panel_建築物の数.Controls.Add(Me.Button_第七面を作成)
        Me.Panel_建築物の数.Controls.Add(Me.TextBox_建築物の住戸の数)
        Me.Panel_建築物の数.Controls.Add(Me.Label_建築物の住戸の数)
        Me.Panel_建築物の数.Location = New System.Drawing.Point(16, 10)
        Me.Panel_建築物の数.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_建築物の数.Name = "Panel_建築物の数"
        Me.Panel_建築物の数.Size = New System.Drawing.Size(700, 55)
        Me.Panel_建築物の数.TabIndex = 1
        '
        'Label_建築物の住戸の数_説明
        '
        Me.Label_建築物の住戸の数_説明.AutoSize = True
        Me.Label_建築物の住戸の数_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の住戸の数_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_建築物の住戸の数_説明.Location = New System.Drawing.Point(365, 20)
        Me.Label_建築物の住戸の数_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の住戸の数_説明.Name = "Label_建築物の住戸の数_説明"
        Me.Label_建築物の住戸の数_説明.Size = New System.Drawing.Size(277, 12)
        Me.Label_建築物の住戸の数_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_建築物の住戸の数_説明.TabIndex = 0
        Me.Label_建築物の住戸の数_説明.Text = "※フロア入力法の場合は住戸タイプ数を入力してください。"
        '
        'Button_第七面を作成
        '
        Me.Button_第七面を作成.AutoSize = True
        Me.Button_第七面を作成.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_第七面を作成.Location = New System.Drawing.Point(258, 15)
        Me.Button_第七面を作成.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_第七面を作成.Name = "Button_第七面を作成"
        Me.Button_第七面を作成.Size = New System.Drawing.Size(84, 22)
        Me.Button_第七面を作成.TabIndex = 2
        Me.Button_第七面を作成.Text = "第七面を作成"
        Me.Button_第七面を作成.UseVisualStyleBackColor = True
        '
        'TextBox_建築物の住戸の数
        '
        Me.TextBox_建築物の住戸の数.DecimalDigit = 0
        Me.TextBox_建築物の住戸の数.DecimalValue = Nothing
        Me.TextBox_建築物の住戸の数.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の住戸の数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の住戸の数.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の住戸の数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の住戸の数.IntegerValue = Nothing
        Me.TextBox_建築物の住戸の数.Location = New System.Drawing.Point(144, 17)
        Me.TextBox_建築物の住戸の数.MaxLength = 3
        Me.TextBox_建築物の住戸の数.MinusPermit = False
        Me.TextBox_建築物の住戸の数.MultiTextWidthB = 0
        Me.TextBox_建築物の住戸の数.Name = "TextBox_建築物の住戸の数"
        Me.TextBox_建築物の住戸の数.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_建築物の住戸の数.TabIndex = 1
        Me.TextBox_建築物の住戸の数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の住戸の数.TrimDecimalEndZero = False
        '
        'Label_建築物の住戸の数
        '
        Me.Label_建築物の住戸の数.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_建築物の住戸の数.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の住戸の数.ForeColor = System.Drawing.Color.White
        Me.Label_建築物の住戸の数.Location = New System.Drawing.Point(3, 14)
        Me.Label_建築物の住戸の数.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_建築物の住戸の数.Name = "Label_建築物の住戸の数"
        Me.Label_建築物の住戸の数.Size = New System.Drawing.Size(123, 25)
        Me.Label_建築物の住戸の数.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物の住戸の数.TabIndex = 0
        Me.Label_建築物の住戸の数.Text = "　1．建築物の住戸の数"
        Me.Label_建築物の住戸の数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_住宅部分の床面積
        '
        Me.TableLayoutPanel_住宅部分の床面積.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_住宅部分の床面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_住宅部分の床面積.ColumnCount = 3
        Me.TableLayoutPanel_住宅部分の床面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_住宅部分の床面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_住宅部分の床面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_住宅部分の床面積.Controls.Add(Me.Panel_非住宅部分の床面積, 0, 1)
        Me.TableLayoutPanel_住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積, 0, 0)
        Me.TableLayoutPanel_住宅部分の床面積.Location = New System.Drawing.Point(13, 75)
        Me.TableLayoutPanel_住宅部分の床面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_住宅部分の床面積.Name = "TableLayoutPanel_住宅部分の床面積"
        Me.TableLayoutPanel_住宅部分の床面積.RowCount = 7
        Me.TableLayoutPanel_住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_住宅部分の床面積.Size = New System.Drawing.Size(699, 196)
        Me.TableLayoutPanel_住宅部分の床面積.TabIndex = 2
        '
        'Panel_非住宅部分の床面積
        '
        Me.TableLayoutPanel_住宅部分の床面積.SetColumnSpan(Me.Panel_非住宅部分の床面積, 3)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_改築部分_2)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_全体_2)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_改築)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_増築部分_1)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_全体_1)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_増築)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_新築)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_改築_改築部分_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_改築_改築部分_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_改築_全体_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_改築_全体_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_増築_増築部分_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_増築_増築部分_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_増築_全体_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_増築_全体_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_住宅部分の床面積_新築_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_新築_床面積_単位)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_住宅部分の床面積_床面積)
        Me.Panel_非住宅部分の床面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_非住宅部分の床面積.Location = New System.Drawing.Point(1, 27)
        Me.Panel_非住宅部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の床面積.Name = "Panel_非住宅部分の床面積"
        Me.TableLayoutPanel_住宅部分の床面積.SetRowSpan(Me.Panel_非住宅部分の床面積, 6)
        Me.Panel_非住宅部分の床面積.Size = New System.Drawing.Size(697, 168)
        Me.Panel_非住宅部分の床面積.TabIndex = 39
        '
        'Label_住宅部分の床面積_改築部分_2
        '
        Me.Label_住宅部分の床面積_改築部分_2.AutoSize = True
        Me.Label_住宅部分の床面積_改築部分_2.Location = New System.Drawing.Point(176, 139)
        Me.Label_住宅部分の床面積_改築部分_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_改築部分_2.Name = "Label_住宅部分の床面積_改築部分_2"
        Me.Label_住宅部分の床面積_改築部分_2.Size = New System.Drawing.Size(53, 12)
        Me.Label_住宅部分の床面積_改築部分_2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_改築部分_2.TabIndex = 56
        Me.Label_住宅部分の床面積_改築部分_2.Text = "改築部分"
        Me.Label_住宅部分の床面積_改築部分_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅部分の床面積_全体_2
        '
        Me.Label_住宅部分の床面積_全体_2.AutoSize = True
        Me.Label_住宅部分の床面積_全体_2.Location = New System.Drawing.Point(200, 114)
        Me.Label_住宅部分の床面積_全体_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_全体_2.Name = "Label_住宅部分の床面積_全体_2"
        Me.Label_住宅部分の床面積_全体_2.Size = New System.Drawing.Size(29, 12)
        Me.Label_住宅部分の床面積_全体_2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_全体_2.TabIndex = 55
        Me.Label_住宅部分の床面積_全体_2.Text = "全体"
        Me.Label_住宅部分の床面積_全体_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅部分の床面積_改築
        '
        Me.Label_住宅部分の床面積_改築.AutoSize = True
        Me.Label_住宅部分の床面積_改築.Location = New System.Drawing.Point(62, 114)
        Me.Label_住宅部分の床面積_改築.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_改築.Name = "Label_住宅部分の床面積_改築"
        Me.Label_住宅部分の床面積_改築.Size = New System.Drawing.Size(57, 12)
        Me.Label_住宅部分の床面積_改築.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_改築.TabIndex = 54
        Me.Label_住宅部分の床面積_改築.Text = "【ハ. 改築】"
        Me.Label_住宅部分の床面積_改築.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅部分の床面積_増築部分_1
        '
        Me.Label_住宅部分の床面積_増築部分_1.AutoSize = True
        Me.Label_住宅部分の床面積_増築部分_1.Location = New System.Drawing.Point(176, 89)
        Me.Label_住宅部分の床面積_増築部分_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_増築部分_1.Name = "Label_住宅部分の床面積_増築部分_1"
        Me.Label_住宅部分の床面積_増築部分_1.Size = New System.Drawing.Size(53, 12)
        Me.Label_住宅部分の床面積_増築部分_1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_増築部分_1.TabIndex = 53
        Me.Label_住宅部分の床面積_増築部分_1.Text = "増築部分"
        Me.Label_住宅部分の床面積_増築部分_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅部分の床面積_全体_1
        '
        Me.Label_住宅部分の床面積_全体_1.AutoSize = True
        Me.Label_住宅部分の床面積_全体_1.Location = New System.Drawing.Point(200, 64)
        Me.Label_住宅部分の床面積_全体_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_全体_1.Name = "Label_住宅部分の床面積_全体_1"
        Me.Label_住宅部分の床面積_全体_1.Size = New System.Drawing.Size(29, 12)
        Me.Label_住宅部分の床面積_全体_1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_全体_1.TabIndex = 52
        Me.Label_住宅部分の床面積_全体_1.Text = "全体"
        Me.Label_住宅部分の床面積_全体_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅部分の床面積_増築
        '
        Me.Label_住宅部分の床面積_増築.AutoSize = True
        Me.Label_住宅部分の床面積_増築.Location = New System.Drawing.Point(62, 64)
        Me.Label_住宅部分の床面積_増築.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_増築.Name = "Label_住宅部分の床面積_増築"
        Me.Label_住宅部分の床面積_増築.Size = New System.Drawing.Size(56, 12)
        Me.Label_住宅部分の床面積_増築.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_増築.TabIndex = 51
        Me.Label_住宅部分の床面積_増築.Text = "【ロ. 増築】"
        Me.Label_住宅部分の床面積_増築.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅部分の床面積_新築
        '
        Me.Label_住宅部分の床面積_新築.AutoSize = True
        Me.Label_住宅部分の床面積_新築.Location = New System.Drawing.Point(62, 39)
        Me.Label_住宅部分の床面積_新築.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_新築.Name = "Label_住宅部分の床面積_新築"
        Me.Label_住宅部分の床面積_新築.Size = New System.Drawing.Size(56, 12)
        Me.Label_住宅部分の床面積_新築.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_新築.TabIndex = 50
        Me.Label_住宅部分の床面積_新築.Text = "【イ. 新築】"
        Me.Label_住宅部分の床面積_新築.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 136)
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Name = "TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.TabIndex = 9
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積
        '
        Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 142)
        Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Name = "Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積"
        Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.TabIndex = 48
        Me.Label_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 111)
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Name = "TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.TabIndex = 7
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積
        '
        Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 117)
        Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Name = "Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積"
        Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.TabIndex = 46
        Me.Label_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 86)
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Name = "TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.TabIndex = 5
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積
        '
        Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 92)
        Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Name = "Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積"
        Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.TabIndex = 40
        Me.Label_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 61)
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Name = "TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.TabIndex = 3
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積
        '
        Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 67)
        Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Name = "Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積"
        Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.TabIndex = 41
        Me.Label_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積
        '
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 36)
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Name = "TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積"
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.TabIndex = 1
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積
        '
        Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 42)
        Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Name = "Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積"
        Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積.TabIndex = 42
        Me.Label_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_住宅部分の床面積_改築_改築部分_床面積
        '
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.Location = New System.Drawing.Point(244, 136)
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.Name = "TextBox_住宅部分の床面積_改築_改築部分_床面積"
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.TabIndex = 8
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_改築_改築部分_床面積
        '
        Me.Label_住宅部分の床面積_改築_改築部分_床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_改築_改築部分_床面積.Location = New System.Drawing.Point(346, 142)
        Me.Label_住宅部分の床面積_改築_改築部分_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_改築_改築部分_床面積.Name = "Label_住宅部分の床面積_改築_改築部分_床面積"
        Me.Label_住宅部分の床面積_改築_改築部分_床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_改築_改築部分_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_改築_改築部分_床面積.TabIndex = 38
        Me.Label_住宅部分の床面積_改築_改築部分_床面積.Text = "㎡"
        '
        'TextBox_住宅部分の床面積_改築_全体_床面積
        '
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Location = New System.Drawing.Point(244, 111)
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Name = "TextBox_住宅部分の床面積_改築_全体_床面積"
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.TabIndex = 6
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_改築_全体_床面積
        '
        Me.Label_住宅部分の床面積_改築_全体_床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_改築_全体_床面積.Location = New System.Drawing.Point(346, 117)
        Me.Label_住宅部分の床面積_改築_全体_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_改築_全体_床面積.Name = "Label_住宅部分の床面積_改築_全体_床面積"
        Me.Label_住宅部分の床面積_改築_全体_床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_改築_全体_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_改築_全体_床面積.TabIndex = 36
        Me.Label_住宅部分の床面積_改築_全体_床面積.Text = "㎡"
        '
        'TextBox_住宅部分の床面積_増築_増築部分_床面積
        '
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Location = New System.Drawing.Point(244, 86)
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Name = "TextBox_住宅部分の床面積_増築_増築部分_床面積"
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.TabIndex = 4
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_増築_増築部分_床面積
        '
        Me.Label_住宅部分の床面積_増築_増築部分_床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_増築_増築部分_床面積.Location = New System.Drawing.Point(346, 92)
        Me.Label_住宅部分の床面積_増築_増築部分_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_増築_増築部分_床面積.Name = "Label_住宅部分の床面積_増築_増築部分_床面積"
        Me.Label_住宅部分の床面積_増築_増築部分_床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_増築_増築部分_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_増築_増築部分_床面積.TabIndex = 1
        Me.Label_住宅部分の床面積_増築_増築部分_床面積.Text = "㎡"
        '
        'TextBox_住宅部分の床面積_増築_全体_床面積
        '
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Location = New System.Drawing.Point(244, 61)
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Name = "TextBox_住宅部分の床面積_増築_全体_床面積"
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.TabIndex = 2
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_増築_全体_床面積
        '
        Me.Label_住宅部分の床面積_増築_全体_床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_増築_全体_床面積.Location = New System.Drawing.Point(346, 67)
        Me.Label_住宅部分の床面積_増築_全体_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_増築_全体_床面積.Name = "Label_住宅部分の床面積_増築_全体_床面積"
        Me.Label_住宅部分の床面積_増築_全体_床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_増築_全体_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_増築_全体_床面積.TabIndex = 1
        Me.Label_住宅部分の床面積_増築_全体_床面積.Text = "㎡"
        '
        'TextBox_住宅部分の床面積_新築_床面積
        '
        Me.TextBox_住宅部分の床面積_新築_床面積.DecimalDigit = 2
        Me.TextBox_住宅部分の床面積_新築_床面積.DecimalValue = Nothing
        Me.TextBox_住宅部分の床面積_新築_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分の床面積_新築_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分の床面積_新築_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分の床面積_新築_床面積.IntegerValue = Nothing
        Me.TextBox_住宅部分の床面積_新築_床面積.Location = New System.Drawing.Point(244, 36)
        Me.TextBox_住宅部分の床面積_新築_床面積.MaxLength = 12
        Me.TextBox_住宅部分の床面積_新築_床面積.MinusPermit = True
        Me.TextBox_住宅部分の床面積_新築_床面積.MultiTextWidthB = 0
        Me.TextBox_住宅部分の床面積_新築_床面積.Name = "TextBox_住宅部分の床面積_新築_床面積"
        Me.TextBox_住宅部分の床面積_新築_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分の床面積_新築_床面積.TabIndex = 0
        Me.TextBox_住宅部分の床面積_新築_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分の床面積_新築_床面積.TrimDecimalEndZero = False
        '
        'Label_住宅部分の床面積_新築_床面積_単位
        '
        Me.Label_住宅部分の床面積_新築_床面積_単位.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住宅部分の床面積_新築_床面積_単位.Location = New System.Drawing.Point(346, 42)
        Me.Label_住宅部分の床面積_新築_床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_新築_床面積_単位.Name = "Label_住宅部分の床面積_新築_床面積_単位"
        Me.Label_住宅部分の床面積_新築_床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_住宅部分の床面積_新築_床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_新築_床面積_単位.TabIndex = 1
        Me.Label_住宅部分の床面積_新築_床面積_単位.Text = "㎡"
        '
        'Label_住宅部分の床面積_開放部分を除いた部分の床面積
        '
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積.AutoSize = True
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(417, 15)
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積.Name = "Label_住宅部分の床面積_開放部分を除いた部分の床面積"
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(163, 12)
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積.TabIndex = 35
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積.Text = "開放部分を除いた部分の床面積"
        Me.Label_住宅部分の床面積_開放部分を除いた部分の床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅部分の床面積_床面積
        '
        Me.Label_住宅部分の床面積_床面積.AutoSize = True
        Me.Label_住宅部分の床面積_床面積.Location = New System.Drawing.Point(277, 15)
        Me.Label_住宅部分の床面積_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積_床面積.Name = "Label_住宅部分の床面積_床面積"
        Me.Label_住宅部分の床面積_床面積.Size = New System.Drawing.Size(41, 12)
        Me.Label_住宅部分の床面積_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分の床面積_床面積.TabIndex = 6
        Me.Label_住宅部分の床面積_床面積.Text = "床面積"
        Me.Label_住宅部分の床面積_床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅部分の床面積
        '
        Me.Label_住宅部分の床面積.AutoSize = True
        Me.Label_住宅部分の床面積.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_住宅部分の床面積.SetColumnSpan(Me.Label_住宅部分の床面積, 3)
        Me.Label_住宅部分の床面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_住宅部分の床面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分の床面積.ForeColor = System.Drawing.Color.White
        Me.Label_住宅部分の床面積.Location = New System.Drawing.Point(1, 1)
        Me.Label_住宅部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の床面積.Name = "Label_住宅部分の床面積"
        Me.Label_住宅部分の床面積.Size = New System.Drawing.Size(697, 25)
        Me.Label_住宅部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_住宅部分の床面積.TabIndex = 0
        Me.Label_住宅部分の床面積.Text = "　2．住宅部分の床面積"
        Me.Label_住宅部分の床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_基準省令附則第2条の適用の有無
        '
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.ColumnCount = 3
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.Controls.Add(Me.Label_基準省令附則第2条の適用の有無, 0, 0)
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.Controls.Add(Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称, 0, 1)
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.Location = New System.Drawing.Point(13, 281)
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.Name = "TableLayoutPanel_基準省令附則第2条の適用の有無"
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.RowCount = 2
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.Size = New System.Drawing.Size(699, 100)
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.TabIndex = 3
        '
        'Label_基準省令附則第2条の適用の有無
        '
        Me.Label_基準省令附則第2条の適用の有無.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.SetColumnSpan(Me.Label_基準省令附則第2条の適用の有無, 3)
        Me.Label_基準省令附則第2条の適用の有無.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_基準省令附則第2条の適用の有無.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_基準省令附則第2条の適用の有無.ForeColor = System.Drawing.Color.White
        Me.Label_基準省令附則第2条の適用の有無.Location = New System.Drawing.Point(1, 1)
        Me.Label_基準省令附則第2条の適用の有無.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第2条の適用の有無.Name = "Label_基準省令附則第2条の適用の有無"
        Me.Label_基準省令附則第2条の適用の有無.Size = New System.Drawing.Size(697, 25)
        Me.Label_基準省令附則第2条の適用の有無.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_基準省令附則第2条の適用の有無.TabIndex = 0
        Me.Label_基準省令附則第2条の適用の有無.Text = "　3．基準省令附則第２条の適用の有無"
        Me.Label_基準省令附則第2条の適用の有無.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称
        '
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.SetColumnSpan(Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称, 3)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Controls.Add(Me.Label_基準省令附則第2条の適用の有無_説明)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Controls.Add(Me.RadioButton_基準省令附則第2条の適用の有無_無)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Controls.Add(Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Controls.Add(Me.RadioButton_基準省令附則第2条の適用の有無_有)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Location = New System.Drawing.Point(1, 27)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Name = "Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称"
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Size = New System.Drawing.Size(697, 72)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.TabIndex = 38
        '
        'Label_基準省令附則第2条の適用の有無_説明
        '
        Me.Label_基準省令附則第2条の適用の有無_説明.AutoSize = True
        Me.Label_基準省令附則第2条の適用の有無_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_基準省令附則第2条の適用の有無_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_基準省令附則第2条の適用の有無_説明.Location = New System.Drawing.Point(375, 18)
        Me.Label_基準省令附則第2条の適用の有無_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第2条の適用の有無_説明.Name = "Label_基準省令附則第2条の適用の有無_説明"
        Me.Label_基準省令附則第2条の適用の有無_説明.Size = New System.Drawing.Size(298, 24)
        Me.Label_基準省令附則第2条の適用の有無_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_基準省令附則第2条の適用の有無_説明.TabIndex = 0
        Me.Label_基準省令附則第2条の適用の有無_説明.Text = "※気候風土適応住宅として大臣が定める基準に適合したもの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 有の場合、外皮基準の適用なし"
        '
        'RadioButton_基準省令附則第2条の適用の有無_無
        '
        Me.RadioButton_基準省令附則第2条の適用の有無_無.AutoSize = True
        Me.RadioButton_基準省令附則第2条の適用の有無_無.CancelEnable = False
        Me.RadioButton_基準省令附則第2条の適用の有無_無.Location = New System.Drawing.Point(40, 42)
        Me.RadioButton_基準省令附則第2条の適用の有無_無.Name = "RadioButton_基準省令附則第2条の適用の有無_無"
        Me.RadioButton_基準省令附則第2条の適用の有無_無.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_基準省令附則第2条の適用の有無_無.TabIndex = 2
        Me.RadioButton_基準省令附則第2条の適用の有無_無.TabStop = True
        Me.RadioButton_基準省令附則第2条の適用の有無_無.Text = "無"
        Me.RadioButton_基準省令附則第2条の適用の有無_無.UseVisualStyleBackColor = True
        '
        'Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称
        '
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.AutoSize = True
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Location = New System.Drawing.Point(110, 18)
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Name = "Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称"
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Size = New System.Drawing.Size(225, 12)
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.TabIndex = 0
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.Text = "（国土交通大臣が定める基準に適合するもの）"
        Me.Label_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_基準省令附則第2条の適用の有無_有
        '
        Me.RadioButton_基準省令附則第2条の適用の有無_有.AutoSize = True
        Me.RadioButton_基準省令附則第2条の適用の有無_有.CancelEnable = False
        Me.RadioButton_基準省令附則第2条の適用の有無_有.Location = New System.Drawing.Point(40, 15)
        Me.RadioButton_基準省令附則第2条の適用の有無_有.Name = "RadioButton_基準省令附則第2条の適用の有無_有"
        Me.RadioButton_基準省令附則第2条の適用の有無_有.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_基準省令附則第2条の適用の有無_有.TabIndex = 1
        Me.RadioButton_基準省令附則第2条の適用の有無_有.TabStop = True
        Me.RadioButton_基準省令附則第2条の適用の有無_有.Text = "有"
        Me.RadioButton_基準省令附則第2条の適用の有無_有.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_基準省令附則第4条の適用の有無
        '
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.ColumnCount = 3
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.Controls.Add(Me.Label_基準省令附則第4条の適用の有無, 0, 0)
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.Controls.Add(Me.Panel_基準省令附則第4条の適用の有無_竣工年月日, 0, 1)
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.Location = New System.Drawing.Point(13, 391)
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.Name = "TableLayoutPanel_基準省令附則第4条の適用の有無"
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.RowCount = 2
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.Size = New System.Drawing.Size(699, 100)
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.TabIndex = 4
        '
        'Label_基準省令附則第4条の適用の有無
        '
        Me.Label_基準省令附則第4条の適用の有無.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.SetColumnSpan(Me.Label_基準省令附則第4条の適用の有無, 3)
        Me.Label_基準省令附則第4条の適用の有無.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_基準省令附則第4条の適用の有無.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_基準省令附則第4条の適用の有無.ForeColor = System.Drawing.Color.White
        Me.Label_基準省令附則第4条の適用の有無.Location = New System.Drawing.Point(1, 1)
        Me.Label_基準省令附則第4条の適用の有無.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第4条の適用の有無.Name = "Label_基準省令附則第4条の適用の有無"
        Me.Label_基準省令附則第4条の適用の有無.Size = New System.Drawing.Size(697, 25)
        Me.Label_基準省令附則第4条の適用の有無.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_基準省令附則第4条の適用の有無.TabIndex = 0
        Me.Label_基準省令附則第4条の適用の有無.Text = "　4．基準省令附則第４条の適用の有無"
        Me.Label_基準省令附則第4条の適用の有無.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_基準省令附則第4条の適用の有無_竣工年月日
        '
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.SetColumnSpan(Me.Panel_基準省令附則第4条の適用の有無_竣工年月日, 3)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Controls.Add(Me.Label_基準省令附則第4条の適用の有無_説明)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Controls.Add(Me.RadioButton_基準省令附則第4条の適用の有無_無)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Controls.Add(Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Controls.Add(Me.RadioButton_基準省令附則第4条の適用の有無_有)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Controls.Add(Me.Label_基準省令附則第4条の適用の有無_竣工年月日)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Location = New System.Drawing.Point(1, 27)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Name = "Panel_基準省令附則第4条の適用の有無_竣工年月日"
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.Size = New System.Drawing.Size(697, 72)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.TabIndex = 38
        '
        'Label_基準省令附則第4条の適用の有無_説明
        '
        Me.Label_基準省令附則第4条の適用の有無_説明.AutoSize = True
        Me.Label_基準省令附則第4条の適用の有無_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_基準省令附則第4条の適用の有無_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_基準省令附則第4条の適用の有無_説明.Location = New System.Drawing.Point(430, 16)
        Me.Label_基準省令附則第4条の適用の有無_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第4条の適用の有無_説明.Name = "Label_基準省令附則第4条の適用の有無_説明"
        Me.Label_基準省令附則第4条の適用の有無_説明.Size = New System.Drawing.Size(237, 24)
        Me.Label_基準省令附則第4条の適用の有無_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_基準省令附則第4条の適用の有無_説明.TabIndex = 0
        Me.Label_基準省令附則第4条の適用の有無_説明.Text = "※2016年（平成28年）4月1日現存の建築物で、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 BEI≦1.1を適用する場合"
        '
        'RadioButton_基準省令附則第4条の適用の有無_無
        '
        Me.RadioButton_基準省令附則第4条の適用の有無_無.AutoSize = True
        Me.RadioButton_基準省令附則第4条の適用の有無_無.CancelEnable = False
        Me.RadioButton_基準省令附則第4条の適用の有無_無.Location = New System.Drawing.Point(40, 42)
        Me.RadioButton_基準省令附則第4条の適用の有無_無.Name = "RadioButton_基準省令附則第4条の適用の有無_無"
        Me.RadioButton_基準省令附則第4条の適用の有無_無.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_基準省令附則第4条の適用の有無_無.TabIndex = 3
        Me.RadioButton_基準省令附則第4条の適用の有無_無.TabStop = True
        Me.RadioButton_基準省令附則第4条の適用の有無_無.Text = "無"
        Me.RadioButton_基準省令附則第4条の適用の有無_無.UseVisualStyleBackColor = True
        '
        'JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日
        '
        Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.Location = New System.Drawing.Point(185, 15)
        Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.Name = "JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日"
        Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.Size = New System.Drawing.Size(228, 19)
        Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.TabIndex = 2
        '
        'RadioButton_基準省令附則第4条の適用の有無_有
        '
        Me.RadioButton_基準省令附則第4条の適用の有無_有.AutoSize = True
        Me.RadioButton_基準省令附則第4条の適用の有無_有.CancelEnable = False
        Me.RadioButton_基準省令附則第4条の適用の有無_有.Location = New System.Drawing.Point(40, 15)
        Me.RadioButton_基準省令附則第4条の適用の有無_有.Name = "RadioButton_基準省令附則第4条の適用の有無_有"
        Me.RadioButton_基準省令附則第4条の適用の有無_有.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_基準省令附則第4条の適用の有無_有.TabIndex = 1
        Me.RadioButton_基準省令附則第4条の適用の有無_有.TabStop = True
        Me.RadioButton_基準省令附則第4条の適用の有無_有.Text = "有"
        Me.RadioButton_基準省令附則第4条の適用の有無_有.UseVisualStyleBackColor = True
        '
        'Label_基準省令附則第4条の適用の有無_竣工年月日
        '
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日.AutoSize = True
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日.Location = New System.Drawing.Point(110, 18)
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日.Name = "Label_基準省令附則第4条の適用の有無_竣工年月日"
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日.Size = New System.Drawing.Size(65, 12)
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日.TabIndex = 0
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日.Text = "竣工年月日"
        Me.Label_基準省令附則第4条の適用の有無_竣工年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_住宅部分のエネルギー消費性能
        '
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.ColumnCount = 3
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.Controls.Add(Me.Panel_住宅部分のエネルギー消費性能, 0, 1)
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.Controls.Add(Me.Label_住宅部分のエネルギー消費性能, 0, 0)
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.Location = New System.Drawing.Point(13, 501)
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.Name = "TableLayoutPanel_住宅部分のエネルギー消費性能"
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.RowCount = 2
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.Size = New System.Drawing.Size(699, 555)
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.TabIndex = 5
        '
        'Panel_住宅部分のエネルギー消費性能
        '
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.SetColumnSpan(Me.Panel_住宅部分のエネルギー消費性能, 3)
        Me.Panel_住宅部分のエネルギー消費性能.Controls.Add(Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項)
        Me.Panel_住宅部分のエネルギー消費性能.Controls.Add(Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項)
        Me.Panel_住宅部分のエネルギー消費性能.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_住宅部分のエネルギー消費性能.Location = New System.Drawing.Point(1, 27)
        Me.Panel_住宅部分のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住宅部分のエネルギー消費性能.Name = "Panel_住宅部分のエネルギー消費性能"
        Me.Panel_住宅部分のエネルギー消費性能.Size = New System.Drawing.Size(697, 527)
        Me.Panel_住宅部分のエネルギー消費性能.TabIndex = 0
        '
        'Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項
        '
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Location = New System.Drawing.Point(6, 205)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Name = "Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項"
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Size = New System.Drawing.Size(687, 315)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.TabIndex = 2
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Location = New System.Drawing.Point(402, 182)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Size = New System.Drawing.Size(282, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.TabIndex = 12
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Text = "※第１号：共用部分計算あり　第２号：共用部分計算なし"
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.Location = New System.Drawing.Point(380, 132)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.Size = New System.Drawing.Size(231, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明.Text = "※設計値／基準値（いずれもその他エネは除く）"
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.Location = New System.Drawing.Point(380, 107)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.Size = New System.Drawing.Size(171, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明.Text = "※全住戸の合計（その他エネ含む）"
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.Location = New System.Drawing.Point(380, 81)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.Size = New System.Drawing.Size(171, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明.Text = "※全住戸の合計（その他エネ含む）"
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Location = New System.Drawing.Point(402, 54)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Size = New System.Drawing.Size(282, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明.Text = "※第１号：共用部分計算あり　第２号：共用部分計算なし"
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.Location = New System.Drawing.Point(310, 239)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.Size = New System.Drawing.Size(65, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明.Text = "※仕様基準"
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.Location = New System.Drawing.Point(310, 159)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.Size = New System.Drawing.Size(166, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明.Text = "※モデル住宅法又はフロア入力法"
        '
        'Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明
        '
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.AutoSize = True
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.Location = New System.Drawing.Point(310, 32)
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.Name = "Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明"
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.Size = New System.Drawing.Size(182, 12)
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.TabIndex = 0
        Me.Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明.Text = "※Webプログラム（住宅版）による計算"
        '
        'Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分
        '
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Location = New System.Drawing.Point(269, 174)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Name = "Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分"
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Size = New System.Drawing.Size(142, 26)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.TabIndex = 7
        '
        'RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Location = New System.Drawing.Point(73, 6)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Name = "RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.TabIndex = 2
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Text = "第２号"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Location = New System.Drawing.Point(10, 6)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Name = "RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.TabIndex = 1
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Text = "第１号"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.UseVisualStyleBackColor = True
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Location = New System.Drawing.Point(52, 183)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Size = New System.Drawing.Size(211, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.Text = "基準省令第4条第3項に掲げる数値の区分"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分
        '
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Location = New System.Drawing.Point(269, 46)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Name = "Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分"
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Size = New System.Drawing.Size(142, 26)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.TabIndex = 2
        '
        'RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Location = New System.Drawing.Point(73, 6)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Name = "RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.TabIndex = 2
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Text = "第２号"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Location = New System.Drawing.Point(10, 6)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Name = "RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.TabIndex = 1
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Text = "第１号"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.UseVisualStyleBackColor = True
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Location = New System.Drawing.Point(52, 55)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Size = New System.Drawing.Size(211, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.Text = "基準省令第4条第3項に掲げる数値の区分"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Location = New System.Drawing.Point(25, 237)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Name = "RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Size = New System.Drawing.Size(224, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.TabIndex = 9
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Text = "基準省令第１条第１項第２号ロ(3)の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.UseVisualStyleBackColor = True
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Location = New System.Drawing.Point(69, 210)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Size = New System.Drawing.Size(26, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Text = "ＢＥＩ"
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.DecimalDigit = 2
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.DecimalValue = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.IntegerValue = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Location = New System.Drawing.Point(218, 208)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.MaxLength = 6
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.MinusPermit = True
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.MultiTextWidthB = 0
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.TabIndex = 8
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.TrimDecimalEndZero = False
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Location = New System.Drawing.Point(69, 81)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Size = New System.Drawing.Size(138, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Text = "基準一次エネルギー消費量"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Location = New System.Drawing.Point(1, 5)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Size = New System.Drawing.Size(190, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Text = "（一次エネルギー消費量に関する事項）"
        '
        'RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Location = New System.Drawing.Point(25, 157)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Name = "RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Size = New System.Drawing.Size(224, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.TabIndex = 6
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Text = "基準省令第１条第１項第２号ロ(2)の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.UseVisualStyleBackColor = True
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Location = New System.Drawing.Point(69, 107)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Size = New System.Drawing.Size(138, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Text = "設計一次エネルギー消費量"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.DecimalDigit = 1
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.DecimalValue = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.IntegerValue = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Location = New System.Drawing.Point(218, 104)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.MaxLength = 8
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.MinusPermit = True
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.MultiTextWidthB = 0
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.TabIndex = 4
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.TrimDecimalEndZero = False
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位.Location = New System.Drawing.Point(321, 108)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位.Size = New System.Drawing.Size(47, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_単位.Text = "GJ/年"
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.DecimalDigit = 1
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.DecimalValue = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.IntegerValue = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Location = New System.Drawing.Point(218, 78)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.MaxLength = 8
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.MinusPermit = True
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.MultiTextWidthB = 0
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.TabIndex = 3
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.TrimDecimalEndZero = False
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位.Location = New System.Drawing.Point(321, 82)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位.Size = New System.Drawing.Size(47, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_単位.Text = "GJ/年"
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Location = New System.Drawing.Point(43, 285)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.MaxLength = 100
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.MultiTextWidthB = 0
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Size = New System.Drawing.Size(609, 19)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.TabIndex = 11
        '
        'Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI
        '
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Location = New System.Drawing.Point(69, 132)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Name = "Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI"
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Size = New System.Drawing.Size(26, 12)
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Text = "ＢＥＩ"
        '
        'RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Location = New System.Drawing.Point(25, 262)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Name = "RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Size = New System.Drawing.Size(225, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.TabIndex = 10
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = "国土交通大臣が認める方法及びその結果"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Location = New System.Drawing.Point(25, 30)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Name = "RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Size = New System.Drawing.Size(224, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.TabIndex = 1
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Text = "基準省令第１条第１項第２号ロ(1)の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.UseVisualStyleBackColor = True
        '
        'TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI
        '
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.DecimalDigit = 2
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.DecimalValue = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.IntegerValue = Nothing
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Location = New System.Drawing.Point(218, 129)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.MaxLength = 6
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.MinusPermit = True
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.MultiTextWidthB = 0
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Name = "TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI"
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.TabIndex = 5
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.TrimDecimalEndZero = False
        '
        'Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
        '
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Location = New System.Drawing.Point(6, 12)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Name = "Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項"
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Size = New System.Drawing.Size(687, 185)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.TabIndex = 1
        '
        'Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.Location = New System.Drawing.Point(310, 160)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.Name = "Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明"
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.Size = New System.Drawing.Size(128, 12)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明.Text = "※4．で有を選択した場合"
        '
        'Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.Location = New System.Drawing.Point(310, 87)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.Name = "Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明"
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.Size = New System.Drawing.Size(65, 12)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明.Text = "※仕様基準"
        '
        'Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.Location = New System.Drawing.Point(310, 62)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.Name = "Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明"
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.Size = New System.Drawing.Size(238, 12)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明.Text = "※簡易計算法（モデル住宅法又はフロア入力法）"
        '
        'Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明
        '
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.Location = New System.Drawing.Point(310, 37)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.Name = "Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明"
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.Size = New System.Drawing.Size(111, 12)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明.Text = "※標準的な計算方法"
        '
        'RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Location = New System.Drawing.Point(25, 60)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Name = "RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Size = New System.Drawing.Size(224, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.TabIndex = 2
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Text = "基準省令第１条第１項第２号イ(2)の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Location = New System.Drawing.Point(25, 35)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Name = "RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Size = New System.Drawing.Size(224, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.TabIndex = 1
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Text = "基準省令第１条第１項第２号イ(1)の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.UseVisualStyleBackColor = True
        '
        'TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Location = New System.Drawing.Point(43, 131)
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.MaxLength = 100
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.MultiTextWidthB = 0
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果"
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Size = New System.Drawing.Size(609, 19)
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.TabIndex = 5
        '
        'RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Location = New System.Drawing.Point(25, 158)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Name = "RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Size = New System.Drawing.Size(268, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.TabIndex = 6
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Text = "基準省令附則第４条第１項の規定による適用除外"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Location = New System.Drawing.Point(25, 110)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Name = "RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Size = New System.Drawing.Size(225, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.TabIndex = 4
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = "国土交通大臣が認める方法及びその結果"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準
        '
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.AutoSize = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.CancelEnable = False
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Location = New System.Drawing.Point(25, 85)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Name = "RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Size = New System.Drawing.Size(224, 16)
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.TabIndex = 3
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.TabStop = True
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Text = "基準省令第１条第１項第２号イ(3)の基準"
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.UseVisualStyleBackColor = True
        '
        'Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
        '
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Location = New System.Drawing.Point(1, 5)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Name = "Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項"
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Size = New System.Drawing.Size(266, 12)
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Text = "（外壁、窓等を通しての熱の損失の防止に関する事項）"
        '
        'Label_住宅部分のエネルギー消費性能
        '
        Me.Label_住宅部分のエネルギー消費性能.AutoSize = True
        Me.Label_住宅部分のエネルギー消費性能.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.SetColumnSpan(Me.Label_住宅部分のエネルギー消費性能, 3)
        Me.Label_住宅部分のエネルギー消費性能.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_住宅部分のエネルギー消費性能.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分のエネルギー消費性能.ForeColor = System.Drawing.Color.White
        Me.Label_住宅部分のエネルギー消費性能.Location = New System.Drawing.Point(1, 1)
        Me.Label_住宅部分のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分のエネルギー消費性能.Name = "Label_住宅部分のエネルギー消費性能"
        Me.Label_住宅部分のエネルギー消費性能.Size = New System.Drawing.Size(697, 25)
        Me.Label_住宅部分のエネルギー消費性能.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_住宅部分のエネルギー消費性能.TabIndex = 0
        Me.Label_住宅部分のエネルギー消費性能.Text = "　5．住宅部分のエネルギー消費性能"
        Me.Label_住宅部分のエネルギー消費性能.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(13, 1066)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(699, 25)
        Me.Label_備考.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 0
        Me.Label_備考.Text = "　6．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(16, 1101)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_備考.MaxLength = 300
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 100
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(615, 46)
        Me.TextBox_備考.TabIndex = 6
        '
        '申請書作成画面_計画書_第六面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_計画書_第六面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_住宅部分に関する事項.ResumeLayout(False)
        Me.FlowLayoutPanel_住宅部分に関する事項.ResumeLayout(False)
        Me.FlowLayoutPanel_住宅部分に関する事項.PerformLayout()
        Me.Panel_建築物の数.ResumeLayout(False)
        Me.Panel_建築物の数.PerformLayout()
        Me.TableLayoutPanel_住宅部分の床面積.ResumeLayout(False)
        Me.TableLayoutPanel_住宅部分の床面積.PerformLayout()
        Me.Panel_非住宅部分の床面積.ResumeLayout(False)
        Me.Panel_非住宅部分の床面積.PerformLayout()
        Me.TableLayoutPanel_基準省令附則第2条の適用の有無.ResumeLayout(False)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.ResumeLayout(False)
        Me.Panel_基準省令附則第2条の適用の有無_認定を受けた所管行政庁の名称.PerformLayout()
        Me.TableLayoutPanel_基準省令附則第4条の適用の有無.ResumeLayout(False)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.ResumeLayout(False)
        Me.Panel_基準省令附則第4条の適用の有無_竣工年月日.PerformLayout()
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.ResumeLayout(False)
        Me.TableLayoutPanel_住宅部分のエネルギー消費性能.PerformLayout()
        Me.Panel_住宅部分のエネルギー消費性能.ResumeLayout(False)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.ResumeLayout(False)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.PerformLayout()
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.ResumeLayout(False)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分.PerformLayout()
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.ResumeLayout(False)
        Me.Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分.PerformLayout()
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.ResumeLayout(False)
        Me.Panel_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
