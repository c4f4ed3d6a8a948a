Partial Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_建築物に関する事項 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New JALMETRO.NormalButton()
        Me.FlowLayoutPanel_建築物に関する事項 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_非住宅部分の用途 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_非住宅部分の用途 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_非住宅部分の用途_区分_3 = New System.Windows.Forms.Panel()
        Me.Label_非住宅部分の用途_区分_3 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の用途_概要_3 = New JALMETRO.NormalTextBox()
        Me.Button_非住宅部分の用途_区分_3 = New JALMETRO.NormalButton()
        Me.Label_非住宅部分の用途_区分_3_ヘッダー = New JALMETRO.NormalLabel()
        Me.Panel_非住宅部分の用途_概要_1 = New System.Windows.Forms.Panel()
        Me.TextBox_非住宅部分の用途_概要_1 = New JALMETRO.NormalTextBox()
        Me.Label_非住宅部分の用途_区分_1 = New JALMETRO.NormalLabel()
        Me.Button_非住宅部分の用途_区分_1 = New JALMETRO.NormalButton()
        Me.Label_非住宅部分の用途_区分_1_ヘッダー = New JALMETRO.NormalLabel()
        Me.Panel_非住宅部分の用途_区分_2 = New System.Windows.Forms.Panel()
        Me.Label_非住宅部分の用途_区分_2 = New JALMETRO.NormalLabel()
        Me.TextBox_非住宅部分の用途_概要_2 = New JALMETRO.NormalTextBox()
        Me.Button_非住宅部分の用途_区分_2 = New JALMETRO.NormalButton()
        Me.Label_非住宅部分の用途_区分_2_ヘッダー = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_建築物の住戸の数 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_建築物の住戸の数 = New JALMETRO.NormalLabel()
        Me.Panel_建築物の住戸の数 = New System.Windows.Forms.Panel()
        Me.Label_建築物の住戸の数_戸 = New JALMETRO.NormalLabel()
        Me.Label_建築物の住戸の数_建築物全体 = New JALMETRO.NormalLabel()
        Me.Button_第五面を作成 = New JALMETRO.NormalButton()
        Me.TextBox_建築物の住戸の数 = New JALMETRO.NumberTextBox()
        Me.TableLayoutPanel_建築物の床面積 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_建築物の床面積 = New JALMETRO.NormalLabel()
        Me.Panel_建築物の床面積 = New System.Windows.Forms.Panel()
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_改築_改築部分 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_改築_全体 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_改築 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_増築_増築部分 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_増築_全体 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_増築 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_新築 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_改築_改築部分_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_改築_改築部分_床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_改築_全体_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_改築_全体_床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_増築_増築部分_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_増築_増築部分_床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_増築_全体_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_増築_全体_床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_建築物の床面積_新築_床面積 = New JALMETRO.NumberTextBox()
        Me.Label_建築物の床面積_新築_床面積_単位 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積 = New JALMETRO.NormalLabel()
        Me.Label_建築物の床面積_床面積 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_建築物のエネルギー消費性能 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_建築物のエネルギー消費性能 = New JALMETRO.NormalLabel()
        Me.Panel_建築物のエネルギー消費性能 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_外皮性能集計表 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_外皮性能集計表 = New JALMETRO.NormalLabel()
        Me.Label_外皮性能集計表_外皮基準値 = New JALMETRO.NormalLabel()
        Me.Label_外皮性能集計表_外皮設計値 = New JALMETRO.NormalLabel()
        Me.Panel_外皮性能集計表_外皮基準値 = New System.Windows.Forms.Panel()
        Me.TextBox_外皮性能集計表_外皮基準値_HAC = New JALMETRO.NumberTextBox()
        Me.TextBox_外皮性能集計表_外皮基準値_UA = New JALMETRO.NumberTextBox()
        Me.Label_外皮性能集計表_外皮基準値_HAC = New JALMETRO.NormalLabel()
        Me.Label_外皮性能集計表_外皮基準値_UA = New JALMETRO.NormalLabel()
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅 = New JALMETRO.NormalLabel()
        Me.Label_外皮性能集計表_外皮設計値_共同住宅等 = New JALMETRO.NormalLabel()
        Me.Label_外皮性能集計表_外皮設計値_UA = New JALMETRO.NormalLabel()
        Me.Label_外皮性能集計表_外皮設計値_HAC = New JALMETRO.NormalLabel()
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC = New JALMETRO.NumberTextBox()
        Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA = New JALMETRO.NumberTextBox()
        Me.NormalLabel9 = New JALMETRO.NormalLabel()
        Me.NormalLabel10 = New JALMETRO.NormalLabel()
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1 = New JALMETRO.NumberTextBox()
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2 = New JALMETRO.NumberTextBox()
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2 = New JALMETRO.NumberTextBox()
        Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1 = New JALMETRO.NumberTextBox()
        Me.TableLayoutPanel_一次エネルギー消費量集計表 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_一次エネルギー消費量集計表 = New JALMETRO.NormalLabel()
        Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.Label_一次エネルギー消費量集計表_住戸部分合計 = New JALMETRO.NormalLabel()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.Label_一次エネルギー消費量集計表_住戸部分 = New JALMETRO.NormalLabel()
        Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量 = New JALMETRO.NormalLabel()
        Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量 = New JALMETRO.NormalLabel()
        Me.Label_一次エネルギー消費量集計表_BEI = New JALMETRO.NormalLabel()
        Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI = New System.Windows.Forms.Panel()
        Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値 = New JALMETRO.NumberTextBox()
        Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値 = New JALMETRO.NormalLabel()
        Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI = New JALMETRO.NormalLabel()
        Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI = New JALMETRO.NumberTextBox()
        Me.Label_一次エネルギー消費量集計表_住宅共用部 = New JALMETRO.NormalLabel()
        Me.Label_一次エネルギー消費量集計表_非住宅部分 = New JALMETRO.NormalLabel()
        Me.Label_一次エネルギー消費量集計表_合計 = New JALMETRO.NormalLabel()
        Me.Panel_建築物のエネルギー消費性能_適用した基準 = New System.Windows.Forms.Panel()
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項 = New System.Windows.Forms.Panel()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5 = New JALMETRO.NormalRadioButton()
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等 = New JALMETRO.NormalLabel()
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等 = New JALMETRO.NormalComboBox()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1 = New JALMETRO.NormalRadioButton()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 = New JALMETRO.NormalTextBox()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4 = New JALMETRO.NormalRadioButton()
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項 = New JALMETRO.NormalLabel()
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項 = New System.Windows.Forms.Panel()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1 = New JALMETRO.NormalRadioButton()
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果 = New JALMETRO.NormalTextBox()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4 = New JALMETRO.NormalRadioButton()
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項 = New JALMETRO.NormalLabel()
        Me.Label_建築物のエネルギー消費性能_住宅部分 = New JALMETRO.NormalLabel()
        Me.Panel_建築物のエネルギー消費性能_非住宅部分 = New System.Windows.Forms.Panel()
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4 = New JALMETRO.NormalLabel()
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2 = New JALMETRO.NormalRadioButton()
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2 = New JALMETRO.NormalLabel()
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法 = New System.Windows.Forms.Panel()
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1 = New JALMETRO.NormalRadioButton()
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果 = New JALMETRO.NormalTextBox()
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3 = New JALMETRO.NormalRadioButton()
        Me.Label_建築物のエネルギー消費性能_非住宅部分 = New JALMETRO.NormalLabel()
        Me.Label__建築物のエネルギー消費性能_適用した基準 = New JALMETRO.NormalLabel()
        Me.Panel_建築物のエネルギー消費性能_建築物の用途 = New System.Windows.Forms.Panel()
        Me.RadioButton_建築物の用途_共同住宅等 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物の用途_一戸建ての住宅 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物の用途_複合建築物 = New JALMETRO.NormalRadioButton()
        Me.RadioButton_建築物の用途_非住宅建築物 = New JALMETRO.NormalRadioButton()
        Me.Label__建築物のエネルギー消費性能_建築物の用途 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_備考 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_備考 = New JALMETRO.NormalLabel()
        Me.Panel_備考 = New System.Windows.Forms.Panel()
        Me.Label_備考_備考 = New JALMETRO.NormalLabel()
        Me.Label_備考_上記床面積から開放部分を除いた床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積 = New JALMETRO.NumberTextBox()
        Me.Label_備考_上記床面積から開放部分を除いた床面積_単位 = New JALMETRO.NormalLabel()
        Me.Label_備考_複合建築物における非住宅部分の床面積 = New JALMETRO.NormalLabel()
        Me.TextBox_備考_複合建築物における非住宅部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_備考_複合建築物における非住宅部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_備考_備考 = New JALMETRO.NormalTextBox()
        Me.TabControl.SuspendLayout()
        Me.TabPage_建築物に関する事項.SuspendLayout()
        Me.FlowLayoutPanel_建築物に関する事項.SuspendLayout()
        Me.TableLayoutPanel_非住宅部分の用途.SuspendLayout()
        Me.Panel_非住宅部分の用途_区分_3.SuspendLayout()
        Me.Panel_非住宅部分の用途_概要_1.SuspendLayout()
        Me.Panel_非住宅部分の用途_区分_2.SuspendLayout()
        Me.TableLayoutPanel_建築物の住戸の数.SuspendLayout()
        Me.Panel_建築物の住戸の数.SuspendLayout()
        Me.TableLayoutPanel_建築物の床面積.SuspendLayout()
        Me.Panel_建築物の床面積.SuspendLayout()
        Me.TableLayoutPanel_建築物のエネルギー消費性能.SuspendLayout()
        Me.Panel_建築物のエネルギー消費性能.SuspendLayout()
        Me.TableLayoutPanel_外皮性能集計表.SuspendLayout()
        Me.Panel_外皮性能集計表_外皮基準値.SuspendLayout()
        Me.TableLayoutPanel_一次エネルギー消費量集計表.SuspendLayout()
        Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.SuspendLayout()
        Me.Panel_建築物のエネルギー消費性能_適用した基準.SuspendLayout()
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.SuspendLayout()
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.SuspendLayout()
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.SuspendLayout()
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.SuspendLayout()
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.SuspendLayout()
        Me.TableLayoutPanel_備考.SuspendLayout()
        Me.Panel_備考.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_建築物に関する事項)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_建築物に関する事項
        '
        Me.TabPage_建築物に関する事項.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_建築物に関する事項.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_建築物に関する事項.Controls.Add(Me.FlowLayoutPanel_建築物に関する事項)
        Me.TabPage_建築物に関する事項.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_建築物に関する事項.Name = "TabPage_建築物に関する事項"
        Me.TabPage_建築物に関する事項.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_建築物に関する事項.TabIndex = 0
        Me.TabPage_建築物に関する事項.Text = "建築物に関する事項"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Location = New System.Drawing.Point(737, 15)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 5
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_建築物に関する事項
        '
        Me.FlowLayoutPanel_建築物に関する事項.AutoScroll = True
        Me.FlowLayoutPanel_建築物に関する事項.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_建築物に関する事項.Controls.Add(Me.Label_非住宅部分の用途)
        Me.FlowLayoutPanel_建築物に関する事項.Controls.Add(Me.TableLayoutPanel_非住宅部分の用途)
        Me.FlowLayoutPanel_建築物に関する事項.Controls.Add(Me.TableLayoutPanel_建築物の住戸の数)
        Me.FlowLayoutPanel_建築物に関する事項.Controls.Add(Me.TableLayoutPanel_建築物の床面積)
        Me.FlowLayoutPanel_建築物に関する事項.Controls.Add(Me.TableLayoutPanel_建築物のエネルギー消費性能)
        Me.FlowLayoutPanel_建築物に関する事項.Controls.Add(Me.TableLayoutPanel_備考)
        Me.FlowLayoutPanel_建築物に関する事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築物に関する事項.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築物に関する事項.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_建築物に関する事項.Name = "FlowLayoutPanel_建築物に関する事項"
        Me.FlowLayoutPanel_建築物に関する事項.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_建築物に関する事項.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_建築物に関する事項.TabIndex = 0
        Me.FlowLayoutPanel_建築物に関する事項.WrapContents = False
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
        Me.Label_非住宅部分の用途.Size = New System.Drawing.Size(700, 25)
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
        Me.TableLayoutPanel_非住宅部分の用途.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_非住宅部分の用途.Controls.Add(Me.Panel_非住宅部分の用途_区分_3, 0, 2)
        Me.TableLayoutPanel_非住宅部分の用途.Controls.Add(Me.Panel_非住宅部分の用途_概要_1, 0, 0)
        Me.TableLayoutPanel_非住宅部分の用途.Controls.Add(Me.Panel_非住宅部分の用途_区分_2, 0, 1)
        Me.TableLayoutPanel_非住宅部分の用途.Location = New System.Drawing.Point(13, 48)
        Me.TableLayoutPanel_非住宅部分の用途.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_非住宅部分の用途.Name = "TableLayoutPanel_非住宅部分の用途"
        Me.TableLayoutPanel_非住宅部分の用途.RowCount = 3
        Me.TableLayoutPanel_非住宅部分の用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_非住宅部分の用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_非住宅部分の用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_非住宅部分の用途.Size = New System.Drawing.Size(700, 76)
        Me.TableLayoutPanel_非住宅部分の用途.TabIndex = 0
        '
        'Panel_非住宅部分の用途_区分_3
        '
        Me.Panel_非住宅部分の用途_区分_3.Controls.Add(Me.Label_非住宅部分の用途_区分_3)
        Me.Panel_非住宅部分の用途_区分_3.Controls.Add(Me.TextBox_非住宅部分の用途_概要_3)
        Me.Panel_非住宅部分の用途_区分_3.Controls.Add(Me.Button_非住宅部分の用途_区分_3)
        Me.Panel_非住宅部分の用途_区分_3.Controls.Add(Me.Label_非住宅部分の用途_区分_3_ヘッダー)
        Me.Panel_非住宅部分の用途_区分_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_非住宅部分の用途_区分_3.Location = New System.Drawing.Point(1, 51)
        Me.Panel_非住宅部分の用途_区分_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の用途_区分_3.Name = "Panel_非住宅部分の用途_区分_3"
        Me.Panel_非住宅部分の用途_区分_3.Size = New System.Drawing.Size(698, 24)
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
        Me.TextBox_非住宅部分の用途_概要_3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_非住宅部分の用途_概要_3.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_非住宅部分の用途_概要_3.MaxLength = 100
        Me.TextBox_非住宅部分の用途_概要_3.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の用途_概要_3.Name = "TextBox_非住宅部分の用途_概要_3"
        Me.TextBox_非住宅部分の用途_概要_3.Size = New System.Drawing.Size(490, 19)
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
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.TabIndex = 0
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.Text = "区分"
        Me.Label_非住宅部分の用途_区分_3_ヘッダー.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_非住宅部分の用途_概要_1
        '
        Me.Panel_非住宅部分の用途_概要_1.Controls.Add(Me.TextBox_非住宅部分の用途_概要_1)
        Me.Panel_非住宅部分の用途_概要_1.Controls.Add(Me.Label_非住宅部分の用途_区分_1)
        Me.Panel_非住宅部分の用途_概要_1.Controls.Add(Me.Button_非住宅部分の用途_区分_1)
        Me.Panel_非住宅部分の用途_概要_1.Controls.Add(Me.Label_非住宅部分の用途_区分_1_ヘッダー)
        Me.Panel_非住宅部分の用途_概要_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_非住宅部分の用途_概要_1.Location = New System.Drawing.Point(1, 1)
        Me.Panel_非住宅部分の用途_概要_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の用途_概要_1.Name = "Panel_非住宅部分の用途_概要_1"
        Me.Panel_非住宅部分の用途_概要_1.Size = New System.Drawing.Size(698, 24)
        Me.Panel_非住宅部分の用途_概要_1.TabIndex = 0
        '
        'TextBox_非住宅部分の用途_概要_1
        '
        Me.TextBox_非住宅部分の用途_概要_1.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_非住宅部分の用途_概要_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_非住宅部分の用途_概要_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_非住宅部分の用途_概要_1.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_非住宅部分の用途_概要_1.MaxLength = 100
        Me.TextBox_非住宅部分の用途_概要_1.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の用途_概要_1.Name = "TextBox_非住宅部分の用途_概要_1"
        Me.TextBox_非住宅部分の用途_概要_1.Size = New System.Drawing.Size(490, 19)
        Me.TextBox_非住宅部分の用途_概要_1.TabIndex = 1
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
        Me.Panel_非住宅部分の用途_区分_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_非住宅部分の用途_区分_2.Location = New System.Drawing.Point(1, 26)
        Me.Panel_非住宅部分の用途_区分_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_非住宅部分の用途_区分_2.Name = "Panel_非住宅部分の用途_区分_2"
        Me.Panel_非住宅部分の用途_区分_2.Size = New System.Drawing.Size(698, 24)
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
        Me.TextBox_非住宅部分の用途_概要_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_非住宅部分の用途_概要_2.Location = New System.Drawing.Point(202, 2)
        Me.TextBox_非住宅部分の用途_概要_2.MaxLength = 100
        Me.TextBox_非住宅部分の用途_概要_2.MultiTextWidthB = 0
        Me.TextBox_非住宅部分の用途_概要_2.Name = "TextBox_非住宅部分の用途_概要_2"
        Me.TextBox_非住宅部分の用途_概要_2.Size = New System.Drawing.Size(490, 19)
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
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.TabIndex = 0
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.Text = "区分"
        Me.Label_非住宅部分の用途_区分_2_ヘッダー.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel_建築物の住戸の数
        '
        Me.TableLayoutPanel_建築物の住戸の数.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築物の住戸の数.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築物の住戸の数.ColumnCount = 2
        Me.TableLayoutPanel_建築物の住戸の数.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_建築物の住戸の数.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_建築物の住戸の数.Controls.Add(Me.Label_建築物の住戸の数, 0, 0)
        Me.TableLayoutPanel_建築物の住戸の数.Controls.Add(Me.Panel_建築物の住戸の数, 1, 0)
        Me.TableLayoutPanel_建築物の住戸の数.Location = New System.Drawing.Point(13, 134)
        Me.TableLayoutPanel_建築物の住戸の数.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_建築物の住戸の数.Name = "TableLayoutPanel_建築物の住戸の数"
        Me.TableLayoutPanel_建築物の住戸の数.RowCount = 1
        Me.TableLayoutPanel_建築物の住戸の数.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_建築物の住戸の数.Size = New System.Drawing.Size(700, 30)
        Me.TableLayoutPanel_建築物の住戸の数.TabIndex = 1
        '
        'Label_建築物の住戸の数
        '
        Me.Label_建築物の住戸の数.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_建築物の住戸の数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_建築物の住戸の数.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の住戸の数.ForeColor = System.Drawing.Color.White
        Me.Label_建築物の住戸の数.Location = New System.Drawing.Point(1, 1)
        Me.Label_建築物の住戸の数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の住戸の数.Name = "Label_建築物の住戸の数"
        Me.Label_建築物の住戸の数.Size = New System.Drawing.Size(200, 28)
        Me.Label_建築物の住戸の数.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物の住戸の数.TabIndex = 0
        Me.Label_建築物の住戸の数.Text = "　2．建築物の住戸の数"
        Me.Label_建築物の住戸の数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の住戸の数
        '
        Me.Panel_建築物の住戸の数.Controls.Add(Me.Label_建築物の住戸の数_戸)
        Me.Panel_建築物の住戸の数.Controls.Add(Me.Label_建築物の住戸の数_建築物全体)
        Me.Panel_建築物の住戸の数.Controls.Add(Me.Button_第五面を作成)
        Me.Panel_建築物の住戸の数.Controls.Add(Me.TextBox_建築物の住戸の数)
        Me.Panel_建築物の住戸の数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の住戸の数.Location = New System.Drawing.Point(202, 1)
        Me.Panel_建築物の住戸の数.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の住戸の数.Name = "Panel_建築物の住戸の数"
        Me.Panel_建築物の住戸の数.Size = New System.Drawing.Size(497, 28)
        Me.Panel_建築物の住戸の数.TabIndex = 0
        '
        'Label_建築物の住戸の数_戸
        '
        Me.Label_建築物の住戸の数_戸.AutoSize = True
        Me.Label_建築物の住戸の数_戸.Location = New System.Drawing.Point(159, 10)
        Me.Label_建築物の住戸の数_戸.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の住戸の数_戸.Name = "Label_建築物の住戸の数_戸"
        Me.Label_建築物の住戸の数_戸.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の住戸の数_戸.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の住戸の数_戸.TabIndex = 0
        Me.Label_建築物の住戸の数_戸.Text = "戸"
        Me.Label_建築物の住戸の数_戸.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_建築物の住戸の数_建築物全体
        '
        Me.Label_建築物の住戸の数_建築物全体.AutoSize = True
        Me.Label_建築物の住戸の数_建築物全体.Location = New System.Drawing.Point(15, 8)
        Me.Label_建築物の住戸の数_建築物全体.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の住戸の数_建築物全体.Name = "Label_建築物の住戸の数_建築物全体"
        Me.Label_建築物の住戸の数_建築物全体.Size = New System.Drawing.Size(65, 12)
        Me.Label_建築物の住戸の数_建築物全体.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の住戸の数_建築物全体.TabIndex = 0
        Me.Label_建築物の住戸の数_建築物全体.Text = "建築物全体"
        Me.Label_建築物の住戸の数_建築物全体.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_第五面を作成
        '
        Me.Button_第五面を作成.AutoSize = True
        Me.Button_第五面を作成.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_第五面を作成.Location = New System.Drawing.Point(200, 3)
        Me.Button_第五面を作成.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_第五面を作成.Name = "Button_第五面を作成"
        Me.Button_第五面を作成.Size = New System.Drawing.Size(84, 22)
        Me.Button_第五面を作成.TabIndex = 2
        Me.Button_第五面を作成.Text = "第五面を作成"
        Me.Button_第五面を作成.UseVisualStyleBackColor = True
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
        Me.TextBox_建築物の住戸の数.Location = New System.Drawing.Point(85, 5)
        Me.TextBox_建築物の住戸の数.MaxLength = 3
        Me.TextBox_建築物の住戸の数.MinusPermit = False
        Me.TextBox_建築物の住戸の数.MultiTextWidthB = 0
        Me.TextBox_建築物の住戸の数.Name = "TextBox_建築物の住戸の数"
        Me.TextBox_建築物の住戸の数.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_建築物の住戸の数.TabIndex = 1
        Me.TextBox_建築物の住戸の数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の住戸の数.TrimDecimalEndZero = False
        '
        'TableLayoutPanel_建築物の床面積
        '
        Me.TableLayoutPanel_建築物の床面積.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築物の床面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築物の床面積.ColumnCount = 1
        Me.TableLayoutPanel_建築物の床面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積, 0, 0)
        Me.TableLayoutPanel_建築物の床面積.Controls.Add(Me.Panel_建築物の床面積, 0, 1)
        Me.TableLayoutPanel_建築物の床面積.Location = New System.Drawing.Point(13, 174)
        Me.TableLayoutPanel_建築物の床面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_建築物の床面積.Name = "TableLayoutPanel_建築物の床面積"
        Me.TableLayoutPanel_建築物の床面積.RowCount = 2
        Me.TableLayoutPanel_建築物の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_建築物の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_建築物の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_建築物の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_建築物の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_建築物の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_建築物の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_建築物の床面積.Size = New System.Drawing.Size(700, 205)
        Me.TableLayoutPanel_建築物の床面積.TabIndex = 2
        '
        'Label_建築物の床面積
        '
        Me.Label_建築物の床面積.AutoSize = True
        Me.Label_建築物の床面積.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_建築物の床面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_建築物の床面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の床面積.ForeColor = System.Drawing.Color.White
        Me.Label_建築物の床面積.Location = New System.Drawing.Point(1, 1)
        Me.Label_建築物の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積.Name = "Label_建築物の床面積"
        Me.Label_建築物の床面積.Size = New System.Drawing.Size(698, 25)
        Me.Label_建築物の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物の床面積.TabIndex = 0
        Me.Label_建築物の床面積.Text = "　3．建築物の床面積"
        Me.Label_建築物の床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の床面積
        '
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_改築_改築部分)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_改築_全体)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_改築)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_増築_増築部分)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_増築_全体)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_増築)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_新築)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_改築_改築部分_床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_改築_改築部分_床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_改築_全体_床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_改築_全体_床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_増築_増築部分_床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_増築_増築部分_床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_増築_全体_床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_増築_全体_床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.TextBox_建築物の床面積_新築_床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_新築_床面積_単位)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_開放部分を除いた部分の床面積)
        Me.Panel_建築物の床面積.Controls.Add(Me.Label_建築物の床面積_床面積)
        Me.Panel_建築物の床面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の床面積.Location = New System.Drawing.Point(1, 27)
        Me.Panel_建築物の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の床面積.Name = "Panel_建築物の床面積"
        Me.Panel_建築物の床面積.Size = New System.Drawing.Size(698, 177)
        Me.Panel_建築物の床面積.TabIndex = 0
        '
        'TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Location = New System.Drawing.Point(535, 145)
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.TabIndex = 15
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(637, 150)
        Me.Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Location = New System.Drawing.Point(535, 120)
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.TabIndex = 12
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(637, 125)
        Me.Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.DecimalValue = Nothing
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.IntegerValue = Nothing
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Location = New System.Drawing.Point(535, 95)
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.MaxLength = 12
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
