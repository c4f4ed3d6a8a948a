Partial Class 申請書作成画面_計画書_第五面
    Inherits JALMETRO.MasterUserControl

    'メモ: (.net Frameworkコンポーネント コンポーネント(F) デザイナ) を使用して、以下のプロシージャを変更できます。
    'コードエディタを使用して、このプロシージャを変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_非住宅部分に関する事項 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New JALMETRO.NormalButton()
        Me.FlowLayoutPanel_非住宅部分に関する事項 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_非住宅部分の用途 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_非住宅部分の用途 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_非住宅部分の用途_区分_5 = New System.Windows.Forms.Panel()
        Me.Label_非住宅部分の用途_区分_5 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の用途_概要_5 = New JALMETRO.NormalTextBox()
        Me.Button_非住宅部分の用途_区分_5 = New JALMETRO.NormalButton()
        Me.Label_非住宅部分の用途_区分_5_ヘッダー = New JALMETRO.NormalLabel()
        Me.Panel_非住宅部分の用途_区分_4 = New System.Windows.Forms.Panel()
        Me.Label_非住宅部分の用途_区分_4 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の用途_概要_4 = New JALMETRO.NormalTextBox()
        Me.Button_非住宅部分の用途_区分_4 = New JALMETRO.NormalButton()
        Me.Label_非住宅部分の用途_区分_4_ヘッダー = New JALMETRO.NormalLabel()
        Me.Panel_非住宅部分の用途_区分_3 = New System.Windows.Forms.Panel()
        Me.Label_非住宅部分の用途_区分_3 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の用途_概要_3 = New JALMETRO.NormalTextBox()
        Me.Button_非住宅部分の用途_区分_3 = New JALMETRO.NormalButton()
        Me.Label_非住宅部分の用途_区分_3_ヘッダー = New JALMETRO.NormalLabel()
        Me.Panel_非住宅部分の用途_概要_1 = New System.Windows.Forms.Panel()
        Me.Label_非住宅部分の用途_区分_1 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の用途_概要_1 = New JALMETRO.NormalTextBox()
        Me.Button_非住宅部分の用途_区分_1 = New JALMETRO.NormalButton()
        Me.Label_非住宅部分の用途_区分_1_ヘッダー = New JALMETRO.NormalLabel()
        Me.Panel_非住宅部分の用途_区分_2 = New System.Windows.Forms.Panel()
        Me.Label_非住宅部分の用途_区分_2 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の用途_概要_2 = New JALMETRO.NormalTextBox()
        Me.Button_非住宅部分の用途_区分_2 = New JALMETRO.NormalButton()
        Me.Label_非住宅部分の用途_区分_2_ヘッダー = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_非住宅部分の床面積 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_非住宅部分の床面積 = New JALMETRO.NormalLabel()
        Me.Panel_非住宅部分の床面積 = New System.Windows.Forms.Panel()
        Me.Label_非住宅部分の床面積_改築部分_2 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分の床面積_全体_2 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分の床面積_改築 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分の床面積_増築部分_1 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分の床面積_全体_1 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分の床面積_増築 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分の床面積_新築 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_改築_改築部分_床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_改築_全体_床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_増築_増築部分_床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_増築_全体_床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の床面積_新築_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分の床面積_新築_床面積_単位 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分の床面積_床面積 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_基準省令附則第3条の適用の有無 = New JALMETRO.NormalLabel()
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日 = New System.Windows.Forms.Panel()
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日 = New JALMETRO.JapaneseCalendarControl()
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日 = New JALMETRO.JapaneseCalendarControl()
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意 = New JALMETRO.NormalLabel()
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意 = New JALMETRO.NormalLabel()
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明 = New JALMETRO.NormalLabel()
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有 = New JALMETRO.NormalRadioButton()
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日 = New JALMETRO.NormalLabel()
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明 = New JALMETRO.NormalLabel()
        Me.RadioButton_基準省令附則第3条の適用の有無_無 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有 = New JALMETRO.NormalRadioButton()
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_非住宅部分のエネルギー消費性能 = New JALMETRO.NormalLabel()
        Me.Panel_非住宅部分のエネルギー消費性能 = New System.Windows.Forms.Panel()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 = New JALMETRO.NormalTextBox()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI = New JALMETRO.NormalLabel()
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準 = New JALMETRO.NormalRadioButton()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量 = New JALMETRO.NormalLabel()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI = New JALMETRO.NumberTextBox()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位 = New JALMETRO.NormalLabel()
        Me.Label_備考 = New JALMETRO.NormalLabel()
        Me.TextBox_備考 = New JALMETRO.NormalTextBox()
        Me.TabControl.SuspendLayout()
        Me.TabPage_非住宅部分に関する事項.SuspendLayout()
        Me.FlowLayoutPanel_非住宅部分に関する事項.SuspendLayout()
        Me.TableLayoutPanel_非住宅部分の用途.SuspendLayout()
        Me.Panel_非住宅部分の用途_区分_5.SuspendLayout()
        Me.Panel_非住宅部分の用途_区分_4.SuspendLayout()
        Me.Panel_非住宅部分の用途_区分_3.SuspendLayout()
        Me.Panel_非住宅部分の用途_概要_1.SuspendLayout()
        Me.Panel_非住宅部分の用途_区分_2.SuspendLayout()
        Me.TableLayoutPanel_非住宅部分の床面積.SuspendLayout()
        Me.Panel_非住宅部分の床面積.SuspendLayout()
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.SuspendLayout()
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.SuspendLayout()
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.SuspendLayout()
        Me.Panel_非住宅部分のエネルギー消費性能.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_非住宅部分に関する事項)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_非住宅部分に関する事項
        '
        Me.TabPage_非住宅部分に関する事項.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_非住宅部分に関する事項.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_非住宅部分に関する事項.Controls.Add(Me.FlowLayoutPanel_非住宅部分に関する事項)
        Me.TabPage_非住宅部分に関する事項.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_非住宅部分に関する事項.Name = "TabPage_非住宅部分に関する事項"
        Me.TabPage_非住宅部分に関する事項.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_非住宅部分に関する事項.TabIndex = 0
        Me.TabPage_非住宅部分に関する事項.Text = "非住宅部分に関する事項"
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
        'FlowLayoutPanel_非住宅部分に関する事項
        '
        Me.FlowLayoutPanel_非住宅部分に関する事項.AutoScroll = True
        Me.FlowLayoutPanel_非住宅部分に関する事項.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_非住宅部分に関する事項.Controls.Add(Me.Label_非住宅部分の用途)
        Me.FlowLayoutPanel_非住宅部分に関する事項.Controls.Add(Me.TableLayoutPanel_非住宅部分の用途)
        Me.FlowLayoutPanel_非住宅部分に関する事項.Controls.Add(Me.TableLayoutPanel_非住宅部分の床面積)
        Me.FlowLayoutPanel_非住宅部分に関する事項.Controls.Add(Me.TableLayoutPanel_基準省令附則第3条の適用の有無)
        Me.FlowLayoutPanel_非住宅部分に関する事項.Controls.Add(Me.TableLayoutPanel_非住宅部分のエネルギー消費性能)
        Me.FlowLayoutPanel_非住宅部分に関する事項.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_非住宅部分に関する事項.Controls.Add(Me.TextBox_備考)
        Me.FlowLayoutPanel_非住宅部分に関する事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_非住宅部分に関する事項.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_非住宅部分に関する事項.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_非住宅部分に関する事項.Name = "FlowLayoutPanel_非住宅部分に関する事項"
        Me.FlowLayoutPanel_非住宅部分に関する事項.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_非住宅部分に関する事項.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_非住宅部分に関する事項.TabIndex = 0
        Me.FlowLayoutPanel_非住宅部分に関する事項.WrapContents = False
        '
        'Label_非住宅部分の用途
        '
        Me.Label_非住宅部分の用途.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_非住宅部分の用途.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_非住宅部分の用途.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_非住宅部分の用途.ForeColor = System.Drawing.Color.White
        Me.Label_非住宅部分の用途.Location = New System.Drawing.Point(13, 13)
        Me.Label_非住宅部分の用途.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_非住宅部分の用途.Name = "Label_非住宅部分の用途"
        Me.Label_非住宅部分の用途.Size = New System.Drawing.Size(699, 25)
        Me.Label_非住宅部分の用途.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_非住宅部分の用途.TabIndex = 0
        Me.Label_非住宅部分の用途.Text = "　1．非住宅部分の用途"
        Me.Label_非住宅部分の用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_非住宅部分の用途
        '
        Me.TableLayoutPanel_非住宅部分の用途.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_非住宅部分の用途.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_非住宅部分の用途.ColumnCount = 1
        Me.TableLayoutPanel_非住宅部分の用途.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 751.0!))
        Me.TableLayoutPanel_非住宅部分の用途.Controls.Add(Me.Panel_非住宅部分の用途_区分_5, 0, 4)
        Me.TableLayoutPanel_非住宅部分の用途.Controls.Add(Me.Panel_非住宅部分の用途_区分_4, 0, 3)
        Me.TableLayoutPanel_非住宅部分の用途.Controls.Add(Me.Panel_非住宅部分の用途_区分_3, 0, 2)
        Me.TableLayoutPanel_非住宅部分の用途.Controls.Add(Me.Panel_非住宅部分の用途_概要_1, 0, 0)
        Me.TableLayoutPanel_非住宅部分の用途.Controls.Add(Me.Panel_非住宅部分の用途_区分_2, 0, 1)
        Me.TableLayoutPanel_非住宅部分の用途.Location = New System.Drawing.Point(16, 48)
        Me.TableLayoutPanel_非住宅部分の用途.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_非住宅部分の用途.Name = "TableLayoutPanel_非住宅部分の用途"
        Me.TableLayoutPanel_非住宅部分の用途.RowCount = 5
        Me.TableLayoutPanel_非住宅部分の用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_非住宅部分の用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_非住宅部分の用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_非住宅部分の用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_非住宅部分の用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_非住宅部分の用途.Size = New System.Drawing.Size(696, 127)
        Me.TableLayoutPanel_非住宅部分の用途.TabIndex = 0
        '
        'Panel_非住宅部分の用途_区分_5
        '
        Me.Panel_非住宅部分の用途_区分_5.Controls.Add(Me.Label_非住宅部分の用途_区分_5)
        Me.Panel_非住宅部分の用途_区分_5.Controls.Add(Me.TextBox_非住宅部分の用途_概要_5)
        Me.Panel_非住宅部分の用途_区分_5.Controls.Add(Me.Button_非住宅部分の用途_区分_5)
        Me.Panel_非住宅部分の用途_区分_5.Controls.Add(Me.Label_非住宅部分の用途_区分_5_ヘッダー)
        Me.Panel_非住宅部分の用途_区分_5.Location = New System.Drawing.Point(1, 101)
        Me.Panel_非住宅部分の用途_区分_5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の用途_区分_5.Name = "Panel_非住宅部分の用途_区分_5"
        Me.Panel_非住宅部分の用途_区分_5.Size = New System.Drawing.Size(693, 25)
        Me.Panel_非住宅部分の用途_区分_5.TabIndex = 4
        '
        'Label_非住宅部分の用途_区分_5
        '
        Me.Label_非住宅部分の用途_区分_5.AutoSize = True
        Me.Label_非住宅部分の用途_区分_5.Location = New System.Drawing.Point(151, 6)
        Me.Label_非住宅部分の用途_区分_5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_5.Name = "Label_非住宅部分の用途_区分_5"
        Me.Label_非住宅部分の用途_区分_5.Size = New System.Drawing.Size(0, 12)
        Me.Label_非住宅部分の用途_区分_5.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_5.TabIndex = 7
        '
        'TextBox_非住宅部分の用途_概要_5
        '
        Me.TextBox_非住宅部分の用途_概要_5.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の用途_概要_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の用途_概要_5.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_非住宅部分の用途_概要_5.MaxLength = 100
        Me.TextBox_非住宅部分の用途_概要_5.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の用途_概要_5.Name = "TextBox_非住宅部分の用途_概要_5"
        Me.TextBox_非住宅部分の用途_概要_5.Size = New System.Drawing.Size(487, 19)
        Me.TextBox_非住宅部分の用途_概要_5.TabIndex = 1
        '
        'Button_非住宅部分の用途_区分_5
        '
        Me.Button_非住宅部分の用途_区分_5.Location = New System.Drawing.Point(67, 1)
        Me.Button_非住宅部分の用途_区分_5.Name = "Button_非住宅部分の用途_区分_5"
        Me.Button_非住宅部分の用途_区分_5.Size = New System.Drawing.Size(75, 23)
        Me.Button_非住宅部分の用途_区分_5.TabIndex = 0
        Me.Button_非住宅部分の用途_区分_5.Text = "区分選択"
        Me.Button_非住宅部分の用途_区分_5.UseVisualStyleBackColor = True
        '
        'Label_非住宅部分の用途_区分_5_ヘッダー
        '
        Me.Label_非住宅部分の用途_区分_5_ヘッダー.AutoSize = True
        Me.Label_非住宅部分の用途_区分_5_ヘッダー.Location = New System.Drawing.Point(16, 6)
        Me.Label_非住宅部分の用途_区分_5_ヘッダー.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_5_ヘッダー.Name = "Label_非住宅部分の用途_区分_5_ヘッダー"
        Me.Label_非住宅部分の用途_区分_5_ヘッダー.Size = New System.Drawing.Size(29, 12)
        Me.Label_非住宅部分の用途_区分_5_ヘッダー.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_5_ヘッダー.TabIndex = 4
        Me.Label_非住宅部分の用途_区分_5_ヘッダー.Text = "区分"
        Me.Label_非住宅部分の用途_区分_5_ヘッダー.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_非住宅部分の用途_区分_4
        '
        Me.Panel_非住宅部分の用途_区分_4.Controls.Add(Me.Label_非住宅部分の用途_区分_4)
        Me.Panel_非住宅部分の用途_区分_4.Controls.Add(Me.TextBox_非住宅部分の用途_概要_4)
        Me.Panel_非住宅部分の用途_区分_4.Controls.Add(Me.Button_非住宅部分の用途_区分_4)
        Me.Panel_非住宅部分の用途_区分_4.Controls.Add(Me.Label_非住宅部分の用途_区分_4_ヘッダー)
        Me.Panel_非住宅部分の用途_区分_4.Location = New System.Drawing.Point(1, 76)
        Me.Panel_非住宅部分の用途_区分_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の用途_区分_4.Name = "Panel_非住宅部分の用途_区分_4"
        Me.Panel_非住宅部分の用途_区分_4.Size = New System.Drawing.Size(693, 24)
        Me.Panel_非住宅部分の用途_区分_4.TabIndex = 3
        '
        'Label_非住宅部分の用途_区分_4
        '
        Me.Label_非住宅部分の用途_区分_4.AutoSize = True
        Me.Label_非住宅部分の用途_区分_4.Location = New System.Drawing.Point(151, 6)
        Me.Label_非住宅部分の用途_区分_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_4.Name = "Label_非住宅部分の用途_区分_4"
        Me.Label_非住宅部分の用途_区分_4.Size = New System.Drawing.Size(0, 12)
        Me.Label_非住宅部分の用途_区分_4.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_4.TabIndex = 6
        '
        'TextBox_非住宅部分の用途_概要_4
        '
        Me.TextBox_非住宅部分の用途_概要_4.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の用途_概要_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の用途_概要_4.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_非住宅部分の用途_概要_4.MaxLength = 100
        Me.TextBox_非住宅部分の用途_概要_4.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の用途_概要_4.Name = "TextBox_非住宅部分の用途_概要_4"
        Me.TextBox_非住宅部分の用途_概要_4.Size = New System.Drawing.Size(487, 19)
        Me.TextBox_非住宅部分の用途_概要_4.TabIndex = 1
        '
        'Button_非住宅部分の用途_区分_4
        '
        Me.Button_非住宅部分の用途_区分_4.Location = New System.Drawing.Point(67, 1)
        Me.Button_非住宅部分の用途_区分_4.Name = "Button_非住宅部分の用途_区分_4"
        Me.Button_非住宅部分の用途_区分_4.Size = New System.Drawing.Size(75, 23)
        Me.Button_非住宅部分の用途_区分_4.TabIndex = 0
        Me.Button_非住宅部分の用途_区分_4.Text = "区分選択"
        Me.Button_非住宅部分の用途_区分_4.UseVisualStyleBackColor = True
        '
        'Label_非住宅部分の用途_区分_4_ヘッダー
        '
        Me.Label_非住宅部分の用途_区分_4_ヘッダー.AutoSize = True
        Me.Label_非住宅部分の用途_区分_4_ヘッダー.Location = New System.Drawing.Point(16, 6)
        Me.Label_非住宅部分の用途_区分_4_ヘッダー.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_4_ヘッダー.Name = "Label_非住宅部分の用途_区分_4_ヘッダー"
        Me.Label_非住宅部分の用途_区分_4_ヘッダー.Size = New System.Drawing.Size(29, 12)
        Me.Label_非住宅部分の用途_区分_4_ヘッダー.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_4_ヘッダー.TabIndex = 3
        Me.Label_非住宅部分の用途_区分_4_ヘッダー.Text = "区分"
        Me.Label_非住宅部分の用途_区分_4_ヘッダー.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_非住宅部分の用途_区分_3
        '
        Me.Panel_非住宅部分の用途_区分_3.Controls.Add(Me.Label_非住宅部分の用途_区分_3)
        Me.Panel_非住宅部分の用途_区分_3.Controls.Add(Me.TextBox_非住宅部分の用途_概要_3)
        Me.Panel_非住宅部分の用途_区分_3.Controls.Add(Me.Button_非住宅部分の用途_区分_3)
        Me.Panel_非住宅部分の用途_区分_3.Controls.Add(Me.Label_非住宅部分の用途_区分_3_ヘッダー)
        Me.Panel_非住宅部分の用途_区分_3.Location = New System.Drawing.Point(1, 51)
        Me.Panel_非住宅部分の用途_区分_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の用途_区分_3.Name = "Panel_非住宅部分の用途_区分_3"
        Me.Panel_非住宅部分の用途_区分_3.Size = New System.Drawing.Size(693, 24)
        Me.Panel_非住宅部分の用途_区分_3.TabIndex = 2
        '
        'Label_非住宅部分の用途_区分_3
        '
        Me.Label_非住宅部分の用途_区分_3.AutoSize = True
        Me.Label_非住宅部分の用途_区分_3.Location = New System.Drawing.Point(151, 6)
        Me.Label_非住宅部分の用途_区分_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_3.Name = "Label_非住宅部分の用途_区分_3"
        Me.Label_非住宅部分の用途_区分_3.Size = New System.Drawing.Size(0, 12)
        Me.Label_非住宅部分の用途_区分_3.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_3.TabIndex = 5
        '
        'TextBox_非住宅部分の用途_概要_3
        '
        Me.TextBox_非住宅部分の用途_概要_3.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の用途_概要_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の用途_概要_3.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_非住宅部分の用途_概要_3.MaxLength = 100
        Me.TextBox_非住宅部分の用途_概要_3.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の用途_概要_3.Name = "TextBox_非住宅部分の用途_概要_3"
        Me.TextBox_非住宅部分の用途_概要_3.Size = New System.Drawing.Size(487, 19)
        Me.TextBox_非住宅部分の用途_概要_3.TabIndex = 1
        '
        'Button_非住宅部分の用途_区分_3
        '
        Me.Button_非住宅部分の用途_区分_3.Location = New System.Drawing.Point(67, 1)
        Me.Button_非住宅部分の用途_区分_3.Name = "Button_非住宅部分の用途_区分_3"
        Me.Button_非住宅部分の用途_区分_3.Size = New System.Drawing.Size(75, 23)
        Me.Button_非住宅部分の用途_区分_3.TabIndex = 0
        Me.Button_非住宅部分の用途_区分_3.Text = "区分選択"
        Me.Button_非住宅部分の用途_区分_3.UseVisualStyleBackColor = True
        '
        'Label_非住宅部分の用途_区分_3_ヘッダー
        '
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.AutoSize = True
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.Location = New System.Drawing.Point(16, 6)
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.Name = "Label_非住宅部分の用途_区分_3_ヘッダー"
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.Size = New System.Drawing.Size(29, 12)
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.TabIndex = 2
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.Text = "区分"
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_非住宅部分の用途_概要_1
        '
        Me.Panel_非住宅部分の用途_概要_1.Controls.Add(Me.Label_非住宅部分の用途_区分_1)
        Me.Panel_非住宅部分の用途_概要_1.Controls.Add(Me.TextBox_非住宅部分の用途_概要_1)
        Me.Panel_非住宅部分の用途_概要_1.Controls.Add(Me.Button_非住宅部分の用途_区分_1)
        Me.Panel_非住宅部分の用途_概要_1.Controls.Add(Me.Label_非住宅部分の用途_区分_1_ヘッダー)
        Me.Panel_非住宅部分の用途_概要_1.Location = New System.Drawing.Point(1, 1)
        Me.Panel_非住宅部分の用途_概要_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の用途_概要_1.Name = "Panel_非住宅部分の用途_概要_1"
        Me.Panel_非住宅部分の用途_概要_1.Size = New System.Drawing.Size(693, 24)
        Me.Panel_非住宅部分の用途_概要_1.TabIndex = 0
        '
        'Label_非住宅部分の用途_区分_1
        '
        Me.Label_非住宅部分の用途_区分_1.AutoSize = True
        Me.Label_非住宅部分の用途_区分_1.Location = New System.Drawing.Point(151, 5)
        Me.Label_非住宅部分の用途_区分_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_1.Name = "Label_非住宅部分の用途_区分_1"
        Me.Label_非住宅部分の用途_区分_1.Size = New System.Drawing.Size(0, 12)
        Me.Label_非住宅部分の用途_区分_1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_1.TabIndex = 3
        '
        'TextBox_非住宅部分の用途_概要_1
        '
        Me.TextBox_非住宅部分の用途_概要_1.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の用途_概要_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の用途_概要_1.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_非住宅部分の用途_概要_1.MaxLength = 100
        Me.TextBox_非住宅部分の用途_概要_1.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の用途_概要_1.Name = "TextBox_非住宅部分の用途_概要_1"
        Me.TextBox_非住宅部分の用途_概要_1.Size = New System.Drawing.Size(487, 19)
        Me.TextBox_非住宅部分の用途_概要_1.TabIndex = 1
        '
        'Button_非住宅部分の用途_区分_1
        '
        Me.Button_非住宅部分の用途_区分_1.Location = New System.Drawing.Point(67, 1)
        Me.Button_非住宅部分の用途_区分_1.Name = "Button_非住宅部分の用途_区分_1"
        Me.Button_非住宅部分の用途_区分_1.Size = New System.Drawing.Size(75, 23)
        Me.Button_非住宅部分の用途_区分_1.TabIndex = 0
        Me.Button_非住宅部分の用途_区分_1.Text = "区分選択"
        Me.Button_非住宅部分の用途_区分_1.UseVisualStyleBackColor = True
        '
        'Label_非住宅部分の用途_区分_1_ヘッダー
        '
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.AutoSize = True
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.Location = New System.Drawing.Point(16, 6)
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.Name = "Label_非住宅部分の用途_区分_1_ヘッダー"
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.Size = New System.Drawing.Size(29, 12)
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.TabIndex = 0
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.Text = "区分"
        Me.Label_非住宅部分の用途_区分_1_ヘッダー.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_非住宅部分の用途_区分_2
        '
        Me.Panel_非住宅部分の用途_区分_2.Controls.Add(Me.Label_非住宅部分の用途_区分_2)
        Me.Panel_非住宅部分の用途_区分_2.Controls.Add(Me.TextBox_非住宅部分の用途_概要_2)
        Me.Panel_非住宅部分の用途_区分_2.Controls.Add(Me.Button_非住宅部分の用途_区分_2)
        Me.Panel_非住宅部分の用途_区分_2.Controls.Add(Me.Label_非住宅部分の用途_区分_2_ヘッダー)
        Me.Panel_非住宅部分の用途_区分_2.Location = New System.Drawing.Point(1, 26)
        Me.Panel_非住宅部分の用途_区分_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の用途_区分_2.Name = "Panel_非住宅部分の用途_区分_2"
        Me.Panel_非住宅部分の用途_区分_2.Size = New System.Drawing.Size(693, 24)
        Me.Panel_非住宅部分の用途_区分_2.TabIndex = 1
        '
        'Label_非住宅部分の用途_区分_2
        '
        Me.Label_非住宅部分の用途_区分_2.AutoSize = True
        Me.Label_非住宅部分の用途_区分_2.Location = New System.Drawing.Point(151, 6)
        Me.Label_非住宅部分の用途_区分_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_2.Name = "Label_非住宅部分の用途_区分_2"
        Me.Label_非住宅部分の用途_区分_2.Size = New System.Drawing.Size(0, 12)
        Me.Label_非住宅部分の用途_区分_2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_2.TabIndex = 4
        '
        'TextBox_非住宅部分の用途_概要_2
        '
        Me.TextBox_非住宅部分の用途_概要_2.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の用途_概要_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の用途_概要_2.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_非住宅部分の用途_概要_2.MaxLength = 100
        Me.TextBox_非住宅部分の用途_概要_2.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の用途_概要_2.Name = "TextBox_非住宅部分の用途_概要_2"
        Me.TextBox_非住宅部分の用途_概要_2.Size = New System.Drawing.Size(487, 19)
        Me.TextBox_非住宅部分の用途_概要_2.TabIndex = 1
        '
        'Button_非住宅部分の用途_区分_2
        '
        Me.Button_非住宅部分の用途_区分_2.Location = New System.Drawing.Point(67, 1)
        Me.Button_非住宅部分の用途_区分_2.Name = "Button_非住宅部分の用途_区分_2"
        Me.Button_非住宅部分の用途_区分_2.Size = New System.Drawing.Size(75, 23)
        Me.Button_非住宅部分の用途_区分_2.TabIndex = 0
        Me.Button_非住宅部分の用途_区分_2.Text = "区分選択"
        Me.Button_非住宅部分の用途_区分_2.UseVisualStyleBackColor = True
        '
        'Label_非住宅部分の用途_区分_2_ヘッダー
        '
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.AutoSize = True
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.Location = New System.Drawing.Point(16, 6)
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.Name = "Label_非住宅部分の用途_区分_2_ヘッダー"
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.Size = New System.Drawing.Size(29, 12)
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.TabIndex = 1
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.Text = "区分"
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel_非住宅部分の床面積
        '
        Me.TableLayoutPanel_非住宅部分の床面積.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_非住宅部分の床面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_非住宅部分の床面積.ColumnCount = 3
        Me.TableLayoutPanel_非住宅部分の床面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_非住宅部分の床面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_非住宅部分の床面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積, 0, 0)
        Me.TableLayoutPanel_非住宅部分の床面積.Controls.Add(Me.Panel_非住宅部分の床面積, 0, 1)
        Me.TableLayoutPanel_非住宅部分の床面積.Location = New System.Drawing.Point(13, 185)
        Me.TableLayoutPanel_非住宅部分の床面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_非住宅部分の床面積.Name = "TableLayoutPanel_非住宅部分の床面積"
        Me.TableLayoutPanel_非住宅部分の床面積.RowCount = 7
        Me.TableLayoutPanel_非住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_非住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_非住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_非住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_非住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_非住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_非住宅部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_非住宅部分の床面積.Size = New System.Drawing.Size(699, 196)
        Me.TableLayoutPanel_非住宅部分の床面積.TabIndex = 1
        '
        'Label_非住宅部分の床面積
        '
        Me.Label_非住宅部分の床面積.AutoSize = True
        Me.Label_非住宅部分の床面積.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_非住宅部分の床面積.SetColumnSpan(Me.Label_非住宅部分の床面積, 3)
        Me.Label_非住宅部分の床面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_非住宅部分の床面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_非住宅部分の床面積.ForeColor = System.Drawing.Color.White
        Me.Label_非住宅部分の床面積.Location = New System.Drawing.Point(1, 1)
        Me.Label_非住宅部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積.Name = "Label_非住宅部分の床面積"
        Me.Label_非住宅部分の床面積.Size = New System.Drawing.Size(697, 25)
        Me.Label_非住宅部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_非住宅部分の床面積.TabIndex = 0
        Me.Label_非住宅部分の床面積.Text = "　2．非住宅部分の床面積"
        Me.Label_非住宅部分の床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_非住宅部分の床面積
        '
        Me.TableLayoutPanel_非住宅部分の床面積.SetColumnSpan(Me.Panel_非住宅部分の床面積, 3)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_改築部分_2)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_全体_2)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_改築)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_増築部分_1)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_全体_1)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_増築)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_新築)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_改築_改築部分_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_改築_全体_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_改築_全体_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_増築_増築部分_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_増築_全体_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_増築_全体_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.TextBox_非住宅部分の床面積_新築_床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_新築_床面積_単位)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積)
        Me.Panel_非住宅部分の床面積.Controls.Add(Me.Label_非住宅部分の床面積_床面積)
        Me.Panel_非住宅部分の床面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_非住宅部分の床面積.Location = New System.Drawing.Point(1, 27)
        Me.Panel_非住宅部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の床面積.Name = "Panel_非住宅部分の床面積"
        Me.TableLayoutPanel_非住宅部分の床面積.SetRowSpan(Me.Panel_非住宅部分の床面積, 6)
        Me.Panel_非住宅部分の床面積.Size = New System.Drawing.Size(697, 168)
        Me.Panel_非住宅部分の床面積.TabIndex = 0
        '
        'Label_非住宅部分の床面積_改築部分_2
        '
        Me.Label_非住宅部分の床面積_改築部分_2.AutoSize = True
        Me.Label_非住宅部分の床面積_改築部分_2.Location = New System.Drawing.Point(176, 139)
        Me.Label_非住宅部分の床面積_改築部分_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_改築部分_2.Name = "Label_非住宅部分の床面積_改築部分_2"
        Me.Label_非住宅部分の床面積_改築部分_2.Size = New System.Drawing.Size(53, 12)
        Me.Label_非住宅部分の床面積_改築部分_2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_改築部分_2.TabIndex = 56
        Me.Label_非住宅部分の床面積_改築部分_2.Text = "改築部分"
        Me.Label_非住宅部分の床面積_改築部分_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_非住宅部分の床面積_全体_2
        '
        Me.Label_非住宅部分の床面積_全体_2.AutoSize = True
        Me.Label_非住宅部分の床面積_全体_2.Location = New System.Drawing.Point(200, 114)
        Me.Label_非住宅部分の床面積_全体_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_全体_2.Name = "Label_非住宅部分の床面積_全体_2"
        Me.Label_非住宅部分の床面積_全体_2.Size = New System.Drawing.Size(29, 12)
        Me.Label_非住宅部分の床面積_全体_2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_全体_2.TabIndex = 55
        Me.Label_非住宅部分の床面積_全体_2.Text = "全体"
        Me.Label_非住宅部分の床面積_全体_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_非住宅部分の床面積_改築
        '
        Me.Label_非住宅部分の床面積_改築.AutoSize = True
        Me.Label_非住宅部分の床面積_改築.Location = New System.Drawing.Point(62, 114)
        Me.Label_非住宅部分の床面積_改築.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_改築.Name = "Label_非住宅部分の床面積_改築"
        Me.Label_非住宅部分の床面積_改築.Size = New System.Drawing.Size(57, 12)
        Me.Label_非住宅部分の床面積_改築.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_改築.TabIndex = 54
        Me.Label_非住宅部分の床面積_改築.Text = "【ハ. 改築】"
        Me.Label_非住宅部分の床面積_改築.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_非住宅部分の床面積_増築部分_1
        '
        Me.Label_非住宅部分の床面積_増築部分_1.AutoSize = True
        Me.Label_非住宅部分の床面積_増築部分_1.Location = New System.Drawing.Point(176, 89)
        Me.Label_非住宅部分の床面積_増築部分_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_増築部分_1.Name = "Label_非住宅部分の床面積_増築部分_1"
        Me.Label_非住宅部分の床面積_増築部分_1.Size = New System.Drawing.Size(53, 12)
        Me.Label_非住宅部分の床面積_増築部分_1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_増築部分_1.TabIndex = 53
        Me.Label_非住宅部分の床面積_増築部分_1.Text = "増築部分"
        Me.Label_非住宅部分の床面積_増築部分_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_非住宅部分の床面積_全体_1
        '
        Me.Label_非住宅部分の床面積_全体_1.AutoSize = True
        Me.Label_非住宅部分の床面積_全体_1.Location = New System.Drawing.Point(200, 64)
        Me.Label_非住宅部分の床面積_全体_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_全体_1.Name = "Label_非住宅部分の床面積_全体_1"
        Me.Label_非住宅部分の床面積_全体_1.Size = New System.Drawing.Size(29, 12)
        Me.Label_非住宅部分の床面積_全体_1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_全体_1.TabIndex = 52
        Me.Label_非住宅部分の床面積_全体_1.Text = "全体"
        Me.Label_非住宅部分の床面積_全体_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_非住宅部分の床面積_増築
        '
        Me.Label_非住宅部分の床面積_増築.AutoSize = True
        Me.Label_非住宅部分の床面積_増築.Location = New System.Drawing.Point(62, 64)
        Me.Label_非住宅部分の床面積_増築.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_増築.Name = "Label_非住宅部分の床面積_増築"
        Me.Label_非住宅部分の床面積_増築.Size = New System.Drawing.Size(56, 12)
        Me.Label_非住宅部分の床面積_増築.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_増築.TabIndex = 51
        Me.Label_非住宅部分の床面積_増築.Text = "【ロ. 増築】"
        Me.Label_非住宅部分の床面積_増築.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_非住宅部分の床面積_新築
        '
        Me.Label_非住宅部分の床面積_新築.AutoSize = True
        Me.Label_非住宅部分の床面積_新築.Location = New System.Drawing.Point(62, 39)
        Me.Label_非住宅部分の床面積_新築.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_新築.Name = "Label_非住宅部分の床面積_新築"
        Me.Label_非住宅部分の床面積_新築.Size = New System.Drawing.Size(56, 12)
        Me.Label_非住宅部分の床面積_新築.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_新築.TabIndex = 50
        Me.Label_非住宅部分の床面積_新築.Text = "【イ. 新築】"
        Me.Label_非住宅部分の床面積_新築.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 136)
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Name = "TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.TabIndex = 9
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積
        '
        Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 142)
        Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Name = "Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積"
        Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.TabIndex = 48
        Me.Label_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 111)
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Name = "TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.TabIndex = 7
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積
        '
        Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 117)
        Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Name = "Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積"
        Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.TabIndex = 46
        Me.Label_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 86)
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Name = "TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.TabIndex = 5
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積
        '
        Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 92)
        Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Name = "Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積"
        Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.TabIndex = 40
        Me.Label_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 61)
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Name = "TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.TabIndex = 3
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積
        '
        Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 67)
        Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Name = "Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積"
        Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.TabIndex = 41
        Me.Label_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積
        '
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(453, 36)
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Name = "TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積"
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.TabIndex = 1
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積
        '
        Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(555, 42)
        Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Name = "Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積"
        Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.TabIndex = 42
        Me.Label_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Text = "㎡"
        '
        'TextBox_非住宅部分の床面積_改築_改築部分_床面積
        '
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.Location = New System.Drawing.Point(244, 136)
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.Name = "TextBox_非住宅部分の床面積_改築_改築部分_床面積"
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.TabIndex = 8
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_改築_改築部分_床面積
        '
        Me.Label_非住宅部分の床面積_改築_改築部分_床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_改築_改築部分_床面積.Location = New System.Drawing.Point(346, 142)
        Me.Label_非住宅部分の床面積_改築_改築部分_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_改築_改築部分_床面積.Name = "Label_非住宅部分の床面積_改築_改築部分_床面積"
        Me.Label_非住宅部分の床面積_改築_改築部分_床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_改築_改築部分_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_改築_改築部分_床面積.TabIndex = 38
        Me.Label_非住宅部分の床面積_改築_改築部分_床面積.Text = "㎡"
        '
        'TextBox_非住宅部分の床面積_改築_全体_床面積
        '
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Location = New System.Drawing.Point(244, 111)
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Name = "TextBox_非住宅部分の床面積_改築_全体_床面積"
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.TabIndex = 6
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_改築_全体_床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_改築_全体_床面積
        '
        Me.Label_非住宅部分の床面積_改築_全体_床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_改築_全体_床面積.Location = New System.Drawing.Point(346, 117)
        Me.Label_非住宅部分の床面積_改築_全体_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_改築_全体_床面積.Name = "Label_非住宅部分の床面積_改築_全体_床面積"
        Me.Label_非住宅部分の床面積_改築_全体_床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_改築_全体_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_改築_全体_床面積.TabIndex = 36
        Me.Label_非住宅部分の床面積_改築_全体_床面積.Text = "㎡"
        '
        'TextBox_非住宅部分の床面積_増築_増築部分_床面積
        '
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Location = New System.Drawing.Point(244, 86)
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Name = "TextBox_非住宅部分の床面積_増築_増築部分_床面積"
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.TabIndex = 4
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_増築_増築部分_床面積
        '
        Me.Label_非住宅部分の床面積_増築_増築部分_床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_増築_増築部分_床面積.Location = New System.Drawing.Point(346, 92)
        Me.Label_非住宅部分の床面積_増築_増築部分_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_増築_増築部分_床面積.Name = "Label_非住宅部分の床面積_増築_増築部分_床面積"
        Me.Label_非住宅部分の床面積_増築_増築部分_床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_増築_増築部分_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_増築_増築部分_床面積.TabIndex = 1
        Me.Label_非住宅部分の床面積_増築_増築部分_床面積.Text = "㎡"
        '
        'TextBox_非住宅部分の床面積_増築_全体_床面積
        '
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Location = New System.Drawing.Point(244, 61)
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Name = "TextBox_非住宅部分の床面積_増築_全体_床面積"
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.TabIndex = 2
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_増築_全体_床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_増築_全体_床面積
        '
        Me.Label_非住宅部分の床面積_増築_全体_床面積.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_増築_全体_床面積.Location = New System.Drawing.Point(346, 67)
        Me.Label_非住宅部分の床面積_増築_全体_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_増築_全体_床面積.Name = "Label_非住宅部分の床面積_増築_全体_床面積"
        Me.Label_非住宅部分の床面積_増築_全体_床面積.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_増築_全体_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_増築_全体_床面積.TabIndex = 1
        Me.Label_非住宅部分の床面積_増築_全体_床面積.Text = "㎡"
        '
        'TextBox_非住宅部分の床面積_新築_床面積
        '
        Me.TextBox_非住宅部分の床面積_新築_床面積.DecimalDigit = 2
        Me.TextBox_非住宅部分の床面積_新築_床面積.DecimalValue = Nothing
        Me.TextBox_非住宅部分の床面積_新築_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の床面積_新築_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の床面積_新築_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分の床面積_新築_床面積.IntegerValue = Nothing
        Me.TextBox_非住宅部分の床面積_新築_床面積.Location = New System.Drawing.Point(244, 36)
        Me.TextBox_非住宅部分の床面積_新築_床面積.MaxLength = 12
        Me.TextBox_非住宅部分の床面積_新築_床面積.MinusPermit = True
        Me.TextBox_非住宅部分の床面積_新築_床面積.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の床面積_新築_床面積.Name = "TextBox_非住宅部分の床面積_新築_床面積"
        Me.TextBox_非住宅部分の床面積_新築_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分の床面積_新築_床面積.TabIndex = 0
        Me.TextBox_非住宅部分の床面積_新築_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分の床面積_新築_床面積.TrimDecimalEndZero = False
        '
        'Label_非住宅部分の床面積_新築_床面積_単位
        '
        Me.Label_非住宅部分の床面積_新築_床面積_単位.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_非住宅部分の床面積_新築_床面積_単位.Location = New System.Drawing.Point(346, 42)
        Me.Label_非住宅部分の床面積_新築_床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_新築_床面積_単位.Name = "Label_非住宅部分の床面積_新築_床面積_単位"
        Me.Label_非住宅部分の床面積_新築_床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_非住宅部分の床面積_新築_床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_新築_床面積_単位.TabIndex = 1
        Me.Label_非住宅部分の床面積_新築_床面積_単位.Text = "㎡"
        '
        'Label_非住宅部分の床面積_開放部分を除いた部分の床面積
        '
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積.AutoSize = True
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(417, 15)
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積.Name = "Label_非住宅部分の床面積_開放部分を除いた部分の床面積"
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(163, 12)
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積.TabIndex = 35
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積.Text = "開放部分を除いた部分の床面積"
        Me.Label_非住宅部分の床面積_開放部分を除いた部分の床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_非住宅部分の床面積_床面積
        '
        Me.Label_非住宅部分の床面積_床面積.AutoSize = True
        Me.Label_非住宅部分の床面積_床面積.Location = New System.Drawing.Point(277, 15)
        Me.Label_非住宅部分の床面積_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分の床面積_床面積.Name = "Label_非住宅部分の床面積_床面積"
        Me.Label_非住宅部分の床面積_床面積.Size = New System.Drawing.Size(41, 12)
        Me.Label_非住宅部分の床面積_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分の床面積_床面積.TabIndex = 6
        Me.Label_非住宅部分の床面積_床面積.Text = "床面積"
        Me.Label_非住宅部分の床面積_床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_基準省令附則第3条の適用の有無
        '
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.ColumnCount = 3
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.Controls.Add(Me.Label_基準省令附則第3条の適用の有無, 0, 0)
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.Controls.Add(Me.Panel_基準省令附則第3条の適用の有無_竣工年月日, 0, 1)
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.Location = New System.Drawing.Point(13, 391)
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.Name = "TableLayoutPanel_基準省令附則第3条の適用の有無"
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.RowCount = 2
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.Size = New System.Drawing.Size(699, 195)
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.TabIndex = 2
        '
        'Label_基準省令附則第3条の適用の有無
        '
        Me.Label_基準省令附則第3条の適用の有無.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.SetColumnSpan(Me.Label_基準省令附則第3条の適用の有無, 3)
        Me.Label_基準省令附則第3条の適用の有無.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_基準省令附則第3条の適用の有無.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_基準省令附則第3条の適用の有無.ForeColor = System.Drawing.Color.White
        Me.Label_基準省令附則第3条の適用の有無.Location = New System.Drawing.Point(1, 1)
        Me.Label_基準省令附則第3条の適用の有無.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第3条の適用の有無.Name = "Label_基準省令附則第3条の適用の有無"
        Me.Label_基準省令附則第3条の適用の有無.Size = New System.Drawing.Size(697, 25)
        Me.Label_基準省令附則第3条の適用の有無.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_基準省令附則第3条の適用の有無.TabIndex = 0
        Me.Label_基準省令附則第3条の適用の有無.Text = "　3．基準省令附則第３条又は令和４年改正基準省令附則第２項の適用の有無"
        Me.Label_基準省令附則第3条の適用の有無.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_基準省令附則第3条の適用の有無_竣工年月日
        '
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.SetColumnSpan(Me.Panel_基準省令附則第3条の適用の有無_竣工年月日, 3)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.RadioButton_基準省令附則第3条の適用の有無_無)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Controls.Add(Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Location = New System.Drawing.Point(1, 27)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Name = "Panel_基準省令附則第3条の適用の有無_竣工年月日"
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.Size = New System.Drawing.Size(697, 167)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.TabIndex = 1
        '
        'JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日
        '
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Location = New System.Drawing.Point(145, 100)
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Name = "JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日"
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Size = New System.Drawing.Size(228, 19)
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.TabIndex = 4
        '
        'JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日
        '
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Location = New System.Drawing.Point(145, 40)
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Name = "JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日"
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Size = New System.Drawing.Size(228, 19)
        Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.TabIndex = 2
        '
        'Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意
        '
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.AutoSize = True
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.ForeColor = System.Drawing.Color.Blue
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.Location = New System.Drawing.Point(292, 77)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.Name = "Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意"
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.Size = New System.Drawing.Size(23, 12)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.TabIndex = 0
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_注意.Text = "※2"
        '
        'Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意
        '
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.AutoSize = True
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.ForeColor = System.Drawing.Color.Blue
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.Location = New System.Drawing.Point(223, 17)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.Name = "Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意"
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.Size = New System.Drawing.Size(23, 12)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.TabIndex = 0
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意.Text = "※1"
        '
        'Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明
        '
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.AutoSize = True
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.Location = New System.Drawing.Point(370, 72)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.Name = "Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明"
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.Size = New System.Drawing.Size(318, 60)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.TabIndex = 0
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_説明.Text = "※2：非住宅建築物又は複合建築物の非住宅部分において、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　" & _
            "増改築後の延べ面積（高い開放性がある部分を除く）が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　2000㎡以上となる場合で、令和6年（2024年）4月1日時点で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　　　現に存する建築物を増改築し基準の緩和が適用される場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　は「有」を選択し既存部分の竣工年月日を記載してください。"
        '
        'RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有
        '
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.AutoSize = True
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.CancelEnable = False
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Location = New System.Drawing.Point(50, 75)
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Name = "RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有"
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Size = New System.Drawing.Size(241, 16)
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.TabIndex = 3
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.TabStop = True
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Text = "令和４年改正基準省令附則第２項の適用有"
        Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.UseVisualStyleBackColor = True
        '
        'Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日
        '
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.AutoSize = True
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Location = New System.Drawing.Point(70, 103)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Name = "Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日"
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Size = New System.Drawing.Size(65, 12)
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.TabIndex = 0
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Text = "竣工年月日"
        Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明
        '
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.AutoSize = True
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.Location = New System.Drawing.Point(370, 12)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.Name = "Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明"
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.Size = New System.Drawing.Size(308, 36)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.TabIndex = 0
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_説明.Text = "※1：平成28年（2016年）4月1日時点で現に存する建築物を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　" & _
            "増改築し基準の緩和を適用する場合は「有」を選択し既存" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　部分の竣工年月日を記載してください。(BEI≦1.1を適用）"
        '
        'RadioButton_基準省令附則第3条の適用の有無_無
        '
        Me.RadioButton_基準省令附則第3条の適用の有無_無.AutoSize = True
        Me.RadioButton_基準省令附則第3条の適用の有無_無.CancelEnable = False
        Me.RadioButton_基準省令附則第3条の適用の有無_無.Location = New System.Drawing.Point(50, 135)
        Me.RadioButton_基準省令附則第3条の適用の有無_無.Name = "RadioButton_基準省令附則第3条の適用の有無_無"
        Me.RadioButton_基準省令附則第3条の適用の有無_無.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_基準省令附則第3条の適用の有無_無.TabIndex = 5
        Me.RadioButton_基準省令附則第3条の適用の有無_無.TabStop = True
        Me.RadioButton_基準省令附則第3条の適用の有無_無.Text = "無"
        Me.RadioButton_基準省令附則第3条の適用の有無_無.UseVisualStyleBackColor = True
        '
        'RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有
        '
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.AutoSize = True
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.CancelEnable = False
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Location = New System.Drawing.Point(50, 15)
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Name = "RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有"
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Size = New System.Drawing.Size(173, 16)
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.TabIndex = 1
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.TabStop = True
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Text = "基準省令附則第３条の適用有"
        Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.UseVisualStyleBackColor = True
        '
        'Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日
        '
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.AutoSize = True
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Location = New System.Drawing.Point(70, 43)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Name = "Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日"
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Size = New System.Drawing.Size(65, 12)
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.TabIndex = 0
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Text = "竣工年月日"
        Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_非住宅部分のエネルギー消費性能
        '
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.ColumnCount = 3
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能, 0, 0)
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Panel_非住宅部分のエネルギー消費性能, 0, 1)
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.Location = New System.Drawing.Point(13, 596)
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.Name = "TableLayoutPanel_非住宅部分のエネルギー消費性能"
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.RowCount = 2
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.Size = New System.Drawing.Size(699, 305)
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.TabIndex = 3
        '
        'Label_非住宅部分のエネルギー消費性能
        '
        Me.Label_非住宅部分のエネルギー消費性能.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.SetColumnSpan(Me.Label_非住宅部分のエネルギー消費性能, 3)
        Me.Label_非住宅部分のエネルギー消費性能.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_非住宅部分のエネルギー消費性能.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_非住宅部分のエネルギー消費性能.ForeColor = System.Drawing.Color.White
        Me.Label_非住宅部分のエネルギー消費性能.Location = New System.Drawing.Point(1, 1)
        Me.Label_非住宅部分のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能.Name = "Label_非住宅部分のエネルギー消費性能"
        Me.Label_非住宅部分のエネルギー消費性能.Size = New System.Drawing.Size(697, 25)
        Me.Label_非住宅部分のエネルギー消費性能.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_非住宅部分のエネルギー消費性能.TabIndex = 0
        Me.Label_非住宅部分のエネルギー消費性能.Text = "　4．非住宅部分のエネルギー消費性能"
        Me.Label_非住宅部分のエネルギー消費性能.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_非住宅部分のエネルギー消費性能
        '
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.SetColumnSpan(Me.Panel_非住宅部分のエネルギー消費性能, 3)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量)
        Me.Panel_非住宅部分のエネルギー消費性能.Controls.Add(Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位)
        Me.Panel_非住宅部分のエネルギー消費性能.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_非住宅部分のエネルギー消費性能.Location = New System.Drawing.Point(1, 27)
        Me.Panel_非住宅部分のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分のエネルギー消費性能.Name = "Panel_非住宅部分のエネルギー消費性能"
        Me.Panel_非住宅部分のエネルギー消費性能.Size = New System.Drawing.Size(697, 277)
        Me.Panel_非住宅部分のエネルギー消費性能.TabIndex = 0
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.Location = New System.Drawing.Point(395, 178)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.Size = New System.Drawing.Size(270, 12)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.TabIndex = 0
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明.Text = "※BEIは計算書に表示される設計値を記入してください。"
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.Location = New System.Drawing.Point(395, 118)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.Size = New System.Drawing.Size(270, 12)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.TabIndex = 0
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明.Text = "※BEIは計算書に表示される設計値を記入してください。"
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.Location = New System.Drawing.Point(395, 65)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.Size = New System.Drawing.Size(269, 36)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.TabIndex = 0
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明.Text = "※計算書に表示される基準一次エネルギー消費量の値" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 （大規模非住宅建築物の場合は大規模の値）及び" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 設計一次エネルギー消費量の値を記入してください。"
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.Location = New System.Drawing.Point(285, 208)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.Size = New System.Drawing.Size(298, 24)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.TabIndex = 0
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_説明.Text = "※既存部分のBEIを1.2として計算する方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 括弧内は増改築部分の計算方法と建物全体のBEI" & _
            "を記載"
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.Location = New System.Drawing.Point(285, 152)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.Size = New System.Drawing.Size(82, 12)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.TabIndex = 0
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_説明.Text = "※モデル建物法"
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.Location = New System.Drawing.Point(285, 42)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.Size = New System.Drawing.Size(77, 12)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.TabIndex = 0
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_説明.Text = "※標準入力法"
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Location = New System.Drawing.Point(70, 178)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Size = New System.Drawing.Size(26, 12)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.TabIndex = 58
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Text = "ＢＥＩ"
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.DecimalDigit = 2
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.DecimalValue = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.IntegerValue = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Location = New System.Drawing.Point(230, 175)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.MaxLength = 6
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.MinusPermit = True
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.MultiTextWidthB = 0
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.TabIndex = 6
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.TrimDecimalEndZero = False
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Location = New System.Drawing.Point(25, 15)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Size = New System.Drawing.Size(190, 12)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.TabIndex = 56
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.Text = "（一次エネルギー消費量に関する事項）"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Location = New System.Drawing.Point(70, 240)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.MaxLength = 100
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.MultiTextWidthB = 0
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Size = New System.Drawing.Size(600, 19)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.TabIndex = 8
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Location = New System.Drawing.Point(70, 118)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Size = New System.Drawing.Size(26, 12)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.TabIndex = 55
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Text = "ＢＥＩ"
        '
        'RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.AutoSize = True
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.CancelEnable = False
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Location = New System.Drawing.Point(50, 210)
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Name = "RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果"
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Size = New System.Drawing.Size(225, 16)
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.TabIndex = 7
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.TabStop = True
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = "国土交通大臣が認める方法及びその結果"
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.UseVisualStyleBackColor = True
        '
        'RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準
        '
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.AutoSize = True
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.CancelEnable = False
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Location = New System.Drawing.Point(50, 150)
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Name = "RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準"
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Size = New System.Drawing.Size(210, 16)
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.TabIndex = 5
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.TabStop = True
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Text = "基準省令第１条第１項第１号ロの基準"
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.UseVisualStyleBackColor = True
        '
        'RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準
        '
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.AutoSize = True
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.CancelEnable = False
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Location = New System.Drawing.Point(50, 40)
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Name = "RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準"
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Size = New System.Drawing.Size(210, 16)
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.TabIndex = 1
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.TabStop = True
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Text = "基準省令第１条第１項第１号イの基準"
        Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.UseVisualStyleBackColor = True
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Location = New System.Drawing.Point(70, 93)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Size = New System.Drawing.Size(138, 12)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.TabIndex = 51
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Text = "設計一次エネルギー消費量"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.AutoSize = True
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Location = New System.Drawing.Point(70, 68)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Size = New System.Drawing.Size(138, 12)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.TabIndex = 50
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Text = "基準一次エネルギー消費量"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.DecimalDigit = 2
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.DecimalValue = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.IntegerValue = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Location = New System.Drawing.Point(230, 115)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.MaxLength = 6
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.MinusPermit = True
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.MultiTextWidthB = 0
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.TabIndex = 4
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.TrimDecimalEndZero = False
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.DecimalDigit = 1
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.DecimalValue = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.IntegerValue = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Location = New System.Drawing.Point(230, 90)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.MaxLength = 8
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.MinusPermit = True
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.MultiTextWidthB = 0
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.TabIndex = 3
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.TrimDecimalEndZero = False
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位.Location = New System.Drawing.Point(333, 93)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位.Size = New System.Drawing.Size(47, 10)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位.TabIndex = 1
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量_単位.Text = "GJ/年"
        '
        'TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量
        '
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.DecimalDigit = 1
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.DecimalValue = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.IntegerValue = Nothing
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Location = New System.Drawing.Point(230, 65)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.MaxLength = 8
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.MinusPermit = True
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.MultiTextWidthB = 0
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Name = "TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1" & _
            "項第1号イの基準_基準一次エネルギー消費量"
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.TabIndex = 2
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.TrimDecimalEndZero = False
        '
        'Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位
        '
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位.Location = New System.Drawing.Point(333, 68)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位.Name = "Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位"
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位.Size = New System.Drawing.Size(47, 10)
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位.TabIndex = 1
        Me.Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_単位.Text = "GJ/年"
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(13, 911)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(699, 25)
        Me.Label_備考.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 32
        Me.Label_備考.Text = "　5．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(16, 946)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_備考.MaxLength = 300
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 100
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(615, 46)
        Me.TextBox_備考.TabIndex = 5
        '
        '申請書作成画面_計画書_第五面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_計画書_第五面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_非住宅部分に関する事項.ResumeLayout(False)
        Me.FlowLayoutPanel_非住宅部分に関する事項.ResumeLayout(False)
        Me.FlowLayoutPanel_非住宅部分に関する事項.PerformLayout()
        Me.TableLayoutPanel_非住宅部分の用途.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_区分_5.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_区分_5.PerformLayout()
        Me.Panel_非住宅部分の用途_区分_4.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_区分_4.PerformLayout()
        Me.Panel_非住宅部分の用途_区分_3.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_区分_3.PerformLayout()
        Me.Panel_非住宅部分の用途_概要_1.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_概要_1.PerformLayout()
        Me.Panel_非住宅部分の用途_区分_2.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_区分_2.PerformLayout()
        Me.TableLayoutPanel_非住宅部分の床面積.ResumeLayout(False)
        Me.TableLayoutPanel_非住宅部分の床面積.PerformLayout()
        Me.Panel_非住宅部分の床面積.ResumeLayout(False)
        Me.Panel_非住宅部分の床面積.PerformLayout()
        Me.TableLayoutPanel_基準省令附則第3条の適用の有無.ResumeLayout(False)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.ResumeLayout(False)
        Me.Panel_基準省令附則第3条の適用の有無_竣工年月日.PerformLayout()
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.ResumeLayout(False)
        Me.TableLayoutPanel_非住宅部分のエネルギー消費性能.PerformLayout()
        Me.Panel_非住宅部分のエネルギー消費性能.ResumeLayout(False)
        Me.Panel_非住宅部分のエネルギー消費性能.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
