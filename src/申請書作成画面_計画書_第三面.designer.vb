<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_計画書_第三面
    Inherits MasterUserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows Form デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabPage_建築物に関する事項 = New System.Windows.Forms.TabPage
        Me.Button_プレビュー = New JALMETRO.NormalButton
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label_地名地番 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_地名地番 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel_地名地番_郵便番号 = New System.Windows.Forms.Panel
        Me.TextBox_地名地番_郵便番号 = New JALMETRO.NormalMaskedTextBox
        Me.Button_地名地番_住所検索 = New JALMETRO.AddressSearchButton
        Me.Label_地名地番_郵便番号 = New JALMETRO.NormalLabel
        Me.Panel_地名地番 = New System.Windows.Forms.Panel
        Me.LinkLabel_換地の場合 = New System.Windows.Forms.LinkLabel
        Me.TextBox_地名地番_市区郡 = New JALMETRO.NormalTextBox
        Me.TextBox_地名地番_区町村 = New JALMETRO.NormalTextBox
        Me.TextBox_地名地番_番地 = New JALMETRO.NormalTextBox
        Me.ComboBox_地名地番_都道府県 = New JALMETRO.NormalComboBox
        Me.Label_地名地番_市区郡 = New JALMETRO.NormalLabel
        Me.Label_地名地番_番地 = New JALMETRO.NormalLabel
        Me.Label_地名地番_都道府県 = New JALMETRO.NormalLabel
        Me.Label_地名地番_区町村 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_敷地面積 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_敷地面積 = New JALMETRO.NormalLabel
        Me.Panel_敷地面積 = New System.Windows.Forms.Panel
        Me.TextBox_敷地面積 = New JALMETRO.NumberTextBox
        Me.Label_敷地面積_単位 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_建築面積 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_建築面積 = New JALMETRO.NormalLabel
        Me.Panel_建築面積 = New System.Windows.Forms.Panel
        Me.TextBox_建築面積 = New JALMETRO.NumberTextBox
        Me.Label_建築面積_単位 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_延べ面積 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_延べ面積 = New JALMETRO.NormalLabel
        Me.Panel_延べ面積 = New System.Windows.Forms.Panel
        Me.TextBox_延べ面積 = New JALMETRO.NumberTextBox
        Me.Label_延べ面積_単位 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_建築物の階数 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_建築物の階数 = New JALMETRO.NormalLabel
        Me.Panel_建築物の階数 = New System.Windows.Forms.Panel
        Me.Label_建築物の階数_地下_階 = New JALMETRO.NormalLabel
        Me.Label_建築物の階数_地上_階 = New JALMETRO.NormalLabel
        Me.TextBox_建築物の階数_地下 = New JALMETRO.NumberTextBox
        Me.Label_建築物の階数_地下 = New JALMETRO.NormalLabel
        Me.TextBox_建築物の階数_地上 = New JALMETRO.NumberTextBox
        Me.Label_建築物の階数_地上 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_建築物の用途 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_建築物の用途 = New JALMETRO.NormalLabel
        Me.Panel_建築物の用途 = New System.Windows.Forms.Panel
        Me.RadioButton_建築物の用途_共同住宅等 = New JALMETRO.NormalRadioButton
        Me.RadioButton_建築物の用途_一戸建ての住宅 = New JALMETRO.NormalRadioButton
        Me.RadioButton_建築物の用途_複合建築物 = New JALMETRO.NormalRadioButton
        Me.RadioButton_建築物の用途_非住宅建築物 = New JALMETRO.NormalRadioButton
        Me.TableLayoutPanel_工事種別 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_工事種別 = New JALMETRO.NormalLabel
        Me.Panel_工事種別 = New System.Windows.Forms.Panel
        Me.RadioButton_工事種別_改築 = New JALMETRO.NormalRadioButton
        Me.RadioButton_工事種別_増築 = New JALMETRO.NormalRadioButton
        Me.RadioButton_工事種別_新築 = New JALMETRO.NormalRadioButton
        Me.TableLayoutPanel_構造 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_構造 = New JALMETRO.NormalLabel
        Me.Panel_構造 = New System.Windows.Forms.Panel
        Me.Label_構造_一部 = New JALMETRO.NormalLabel
        Me.ComboBox_構造_一部 = New JALMETRO.NormalComboBox
        Me.ComboBox_構造_主要 = New JALMETRO.NormalComboBox
        Me.TableLayoutPanel_該当する地域の区分 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_該当する地域の区分 = New JALMETRO.NormalLabel
        Me.Panel_該当する地域の区分 = New System.Windows.Forms.Panel
        Me.ComboBox_該当する地域の区分 = New JALMETRO.NormalComboBox
        Me.Label_該当する地域の区分_地球 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_工事着手_完了予定年月日 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_工事完了予定年月日 = New JALMETRO.NormalLabel
        Me.Label_工事着手予定年月日 = New JALMETRO.NormalLabel
        Me.JapaneseCalendarControl_工事完了予定年月日 = New JALMETRO.JapaneseCalendarControl
        Me.JapaneseCalendarControl_工事着手予定年月日 = New JALMETRO.JapaneseCalendarControl
        Me.Label_備考 = New JALMETRO.NormalLabel
        Me.TextBox_備考 = New JALMETRO.NormalTextBox
        Me.TabControl.SuspendLayout()
        Me.TabPage_建築物に関する事項.SuspendLayout()
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.SuspendLayout()
        Me.TableLayoutPanel_地名地番.SuspendLayout()
        Me.Panel_地名地番_郵便番号.SuspendLayout()
        Me.Panel_地名地番.SuspendLayout()
        Me.TableLayoutPanel_敷地面積.SuspendLayout()
        Me.Panel_敷地面積.SuspendLayout()
        Me.TableLayoutPanel_建築面積.SuspendLayout()
        Me.Panel_建築面積.SuspendLayout()
        Me.TableLayoutPanel_延べ面積.SuspendLayout()
        Me.Panel_延べ面積.SuspendLayout()
        Me.TableLayoutPanel_建築物の階数.SuspendLayout()
        Me.Panel_建築物の階数.SuspendLayout()
        Me.TableLayoutPanel_建築物の用途.SuspendLayout()
        Me.Panel_建築物の用途.SuspendLayout()
        Me.TableLayoutPanel_工事種別.SuspendLayout()
        Me.Panel_工事種別.SuspendLayout()
        Me.TableLayoutPanel_構造.SuspendLayout()
        Me.Panel_構造.SuspendLayout()
        Me.TableLayoutPanel_該当する地域の区分.SuspendLayout()
        Me.Panel_該当する地域の区分.SuspendLayout()
        Me.TableLayoutPanel_工事着手_完了予定年月日.SuspendLayout()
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
        Me.TabPage_建築物に関する事項.Controls.Add(Me.FlowLayoutPanel_建築物及びその敷地に関する事項)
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
        Me.Button_プレビュー.TabIndex = 11
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_建築物及びその敷地に関する事項
        '
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.AutoScroll = True
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_地名地番)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_地名地番)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_敷地面積)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_建築面積)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_延べ面積)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_建築物の階数)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_建築物の用途)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_工事種別)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_構造)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_該当する地域の区分)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_工事着手_完了予定年月日)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TextBox_備考)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Name = "FlowLayoutPanel_建築物及びその敷地に関する事項"
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.TabIndex = 0
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.WrapContents = False
        '
        'Label_地名地番
        '
        Me.Label_地名地番.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_地名地番.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_地名地番.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_地名地番.ForeColor = System.Drawing.Color.White
        Me.Label_地名地番.Location = New System.Drawing.Point(13, 13)
        Me.Label_地名地番.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_地名地番.Name = "Label_地名地番"
        Me.Label_地名地番.Size = New System.Drawing.Size(702, 25)
        Me.Label_地名地番.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_地名地番.TabIndex = 0
        Me.Label_地名地番.Text = "　1．地名地番"
        Me.Label_地名地番.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_地名地番
        '
        Me.TableLayoutPanel_地名地番.AutoSize = True
        Me.TableLayoutPanel_地名地番.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_地名地番.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_地名地番.ColumnCount = 3
        Me.TableLayoutPanel_地名地番.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_地名地番.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_地名地番.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_地名地番.Controls.Add(Me.Panel_地名地番_郵便番号, 0, 0)
        Me.TableLayoutPanel_地名地番.Controls.Add(Me.Panel_地名地番, 0, 1)
        Me.TableLayoutPanel_地名地番.Location = New System.Drawing.Point(16, 48)
        Me.TableLayoutPanel_地名地番.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_地名地番.Name = "TableLayoutPanel_地名地番"
        Me.TableLayoutPanel_地名地番.RowCount = 4
        Me.TableLayoutPanel_地名地番.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_地名地番.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_地名地番.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_地名地番.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel_地名地番.Size = New System.Drawing.Size(699, 107)
        Me.TableLayoutPanel_地名地番.TabIndex = 0
        '
        'Panel_地名地番_郵便番号
        '
        Me.TableLayoutPanel_地名地番.SetColumnSpan(Me.Panel_地名地番_郵便番号, 3)
        Me.Panel_地名地番_郵便番号.Controls.Add(Me.TextBox_地名地番_郵便番号)
        Me.Panel_地名地番_郵便番号.Controls.Add(Me.Button_地名地番_住所検索)
        Me.Panel_地名地番_郵便番号.Controls.Add(Me.Label_地名地番_郵便番号)
        Me.Panel_地名地番_郵便番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_地名地番_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_地名地番_郵便番号.Name = "Panel_地名地番_郵便番号"
        Me.Panel_地名地番_郵便番号.Size = New System.Drawing.Size(697, 24)
        Me.Panel_地名地番_郵便番号.TabIndex = 0
        '
        'TextBox_地名地番_郵便番号
        '
        Me.TextBox_地名地番_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_地名地番_郵便番号.Location = New System.Drawing.Point(202, 3)
        Me.TextBox_地名地番_郵便番号.Mask = "000-0000"
        Me.TextBox_地名地番_郵便番号.Name = "TextBox_地名地番_郵便番号"
        Me.TextBox_地名地番_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_地名地番_郵便番号.TabIndex = 0
        '
        'Button_地名地番_住所検索
        '
        Me.Button_地名地番_住所検索.Location = New System.Drawing.Point(307, 1)
        Me.Button_地名地番_住所検索.Name = "Button_地名地番_住所検索"
        Me.Button_地名地番_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_地名地番_住所検索.TabIndex = 1
        Me.Button_地名地番_住所検索.Text = "住所検索"
        Me.Button_地名地番_住所検索.UseVisualStyleBackColor = True
        '
        'Label_地名地番_郵便番号
        '
        Me.Label_地名地番_郵便番号.AutoSize = True
        Me.Label_地名地番_郵便番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_地名地番_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_郵便番号.Name = "Label_地名地番_郵便番号"
        Me.Label_地名地番_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_地名地番_郵便番号.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_郵便番号.TabIndex = 0
        Me.Label_地名地番_郵便番号.Text = "郵便番号"
        Me.Label_地名地番_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_地名地番
        '
        Me.TableLayoutPanel_地名地番.SetColumnSpan(Me.Panel_地名地番, 3)
        Me.Panel_地名地番.Controls.Add(Me.LinkLabel_換地の場合)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_市区郡)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_区町村)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_番地)
        Me.Panel_地名地番.Controls.Add(Me.ComboBox_地名地番_都道府県)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_市区郡)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_番地)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_都道府県)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_区町村)
        Me.Panel_地名地番.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_地名地番.Location = New System.Drawing.Point(1, 26)
        Me.Panel_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_地名地番.Name = "Panel_地名地番"
        Me.TableLayoutPanel_地名地番.SetRowSpan(Me.Panel_地名地番, 3)
        Me.Panel_地名地番.Size = New System.Drawing.Size(697, 80)
        Me.Panel_地名地番.TabIndex = 1
        '
        'LinkLabel_換地の場合
        '
        Me.LinkLabel_換地の場合.AutoSize = True
        Me.LinkLabel_換地の場合.Location = New System.Drawing.Point(607, 7)
        Me.LinkLabel_換地の場合.Name = "LinkLabel_換地の場合"
        Me.LinkLabel_換地の場合.Size = New System.Drawing.Size(87, 12)
        Me.LinkLabel_換地の場合.TabIndex = 2
        Me.LinkLabel_換地の場合.TabStop = True
        Me.LinkLabel_換地の場合.Text = "※仮換地の場合"
        '
        'TextBox_地名地番_市区郡
        '
        Me.TextBox_地名地番_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番_市区郡.Location = New System.Drawing.Point(382, 4)
        Me.TextBox_地名地番_市区郡.MaxLength = 16
        Me.TextBox_地名地番_市区郡.MultiTextWidthB = 0
        Me.TextBox_地名地番_市区郡.Name = "TextBox_地名地番_市区郡"
        Me.TextBox_地名地番_市区郡.Size = New System.Drawing.Size(212, 19)
        Me.TextBox_地名地番_市区郡.TabIndex = 1
        '
        'TextBox_地名地番_区町村
        '
        Me.TextBox_地名地番_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番_区町村.Location = New System.Drawing.Point(202, 29)
        Me.TextBox_地名地番_区町村.MaxLength = 40
        Me.TextBox_地名地番_区町村.MultiTextWidthB = 0
        Me.TextBox_地名地番_区町村.Name = "TextBox_地名地番_区町村"
        Me.TextBox_地名地番_区町村.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_地名地番_区町村.TabIndex = 3
        '
        'TextBox_地名地番_番地
        '
        Me.TextBox_地名地番_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番_番地.Location = New System.Drawing.Point(202, 54)
        Me.TextBox_地名地番_番地.MaxLength = 190
        Me.TextBox_地名地番_番地.MultiTextWidthB = 0
        Me.TextBox_地名地番_番地.Name = "TextBox_地名地番_番地"
        Me.TextBox_地名地番_番地.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_地名地番_番地.TabIndex = 4
        '
        'ComboBox_地名地番_都道府県
        '
        Me.ComboBox_地名地番_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_地名地番_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_地名地番_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_地名地番_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_地名地番_都道府県.FormattingEnabled = True
        Me.ComboBox_地名地番_都道府県.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_地名地番_都道府県.Location = New System.Drawing.Point(202, 4)
        Me.ComboBox_地名地番_都道府県.Name = "ComboBox_地名地番_都道府県"
        Me.ComboBox_地名地番_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_地名地番_都道府県.TabIndex = 0
        '
        'Label_地名地番_市区郡
        '
        Me.Label_地名地番_市区郡.AutoSize = True
        Me.Label_地名地番_市区郡.Location = New System.Drawing.Point(327, 7)
        Me.Label_地名地番_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_市区郡.Name = "Label_地名地番_市区郡"
        Me.Label_地名地番_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_地名地番_市区郡.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_市区郡.TabIndex = 1
        Me.Label_地名地番_市区郡.Text = "市区郡"
        Me.Label_地名地番_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_地名地番_番地
        '
        Me.Label_地名地番_番地.AutoSize = True
        Me.Label_地名地番_番地.Location = New System.Drawing.Point(15, 57)
        Me.Label_地名地番_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_番地.Name = "Label_地名地番_番地"
        Me.Label_地名地番_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_地名地番_番地.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_番地.TabIndex = 6
        Me.Label_地名地番_番地.Text = "番地"
        Me.Label_地名地番_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_地名地番_都道府県
        '
        Me.Label_地名地番_都道府県.AutoSize = True
        Me.Label_地名地番_都道府県.Location = New System.Drawing.Point(15, 7)
        Me.Label_地名地番_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_都道府県.Name = "Label_地名地番_都道府県"
        Me.Label_地名地番_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_地名地番_都道府県.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_都道府県.TabIndex = 2
        Me.Label_地名地番_都道府県.Text = "都道府県"
        Me.Label_地名地番_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_地名地番_区町村
        '
        Me.Label_地名地番_区町村.AutoSize = True
        Me.Label_地名地番_区町村.Location = New System.Drawing.Point(15, 32)
        Me.Label_地名地番_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_区町村.Name = "Label_地名地番_区町村"
        Me.Label_地名地番_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_地名地番_区町村.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_区町村.TabIndex = 4
        Me.Label_地名地番_区町村.Text = "区町村"
        Me.Label_地名地番_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_敷地面積
        '
        Me.TableLayoutPanel_敷地面積.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_敷地面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_敷地面積.ColumnCount = 3
        Me.TableLayoutPanel_敷地面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_敷地面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_敷地面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Label_敷地面積, 0, 0)
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Panel_敷地面積, 2, 0)
        Me.TableLayoutPanel_敷地面積.Location = New System.Drawing.Point(13, 165)
        Me.TableLayoutPanel_敷地面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_敷地面積.Name = "TableLayoutPanel_敷地面積"
        Me.TableLayoutPanel_敷地面積.RowCount = 1
        Me.TableLayoutPanel_敷地面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel_敷地面積.Size = New System.Drawing.Size(699, 26)
        Me.TableLayoutPanel_敷地面積.TabIndex = 1
        '
        'Label_敷地面積
        '
        Me.Label_敷地面積.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_敷地面積.SetColumnSpan(Me.Label_敷地面積, 2)
        Me.Label_敷地面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_敷地面積.ForeColor = System.Drawing.Color.White
        Me.Label_敷地面積.Location = New System.Drawing.Point(1, 1)
        Me.Label_敷地面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積.Name = "Label_敷地面積"
        Me.Label_敷地面積.Size = New System.Drawing.Size(201, 24)
        Me.Label_敷地面積.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_敷地面積.TabIndex = 0
        Me.Label_敷地面積.Text = "　2．敷地面積"
        Me.Label_敷地面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_敷地面積
        '
        Me.Panel_敷地面積.Controls.Add(Me.TextBox_敷地面積)
        Me.Panel_敷地面積.Controls.Add(Me.Label_敷地面積_単位)
        Me.Panel_敷地面積.Location = New System.Drawing.Point(203, 1)
        Me.Panel_敷地面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地面積.Name = "Panel_敷地面積"
        Me.Panel_敷地面積.Size = New System.Drawing.Size(495, 24)
        Me.Panel_敷地面積.TabIndex = 0
        '
        'TextBox_敷地面積
        '
        Me.TextBox_敷地面積.DecimalDigit = 2
        Me.TextBox_敷地面積.DecimalValue = Nothing
        Me.TextBox_敷地面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積.IntegerValue = Nothing
        Me.TextBox_敷地面積.Location = New System.Drawing.Point(4, 3)
        Me.TextBox_敷地面積.MaxLength = 13
        Me.TextBox_敷地面積.MinusPermit = True
        Me.TextBox_敷地面積.MultiTextWidthB = 0
        Me.TextBox_敷地面積.Name = "TextBox_敷地面積"
        Me.TextBox_敷地面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_敷地面積.TabIndex = 0
        Me.TextBox_敷地面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積.TrimDecimalEndZero = False
        '
        'Label_敷地面積_単位
        '
        Me.Label_敷地面積_単位.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_敷地面積_単位.Location = New System.Drawing.Point(108, 7)
        Me.Label_敷地面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_単位.Name = "Label_敷地面積_単位"
        Me.Label_敷地面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_敷地面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_単位.TabIndex = 1
        Me.Label_敷地面積_単位.Text = "㎡"
        '
        'TableLayoutPanel_建築面積
        '
        Me.TableLayoutPanel_建築面積.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築面積.ColumnCount = 3
        Me.TableLayoutPanel_建築面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_建築面積.Controls.Add(Me.Label_建築面積, 0, 0)
        Me.TableLayoutPanel_建築面積.Controls.Add(Me.Panel_建築面積, 2, 0)
        Me.TableLayoutPanel_建築面積.Location = New System.Drawing.Point(13, 201)
        Me.TableLayoutPanel_建築面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_建築面積.Name = "TableLayoutPanel_建築面積"
        Me.TableLayoutPanel_建築面積.RowCount = 1
        Me.TableLayoutPanel_建築面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel_建築面積.Size = New System.Drawing.Size(699, 26)
        Me.TableLayoutPanel_建築面積.TabIndex = 2
        '
        'Label_建築面積
        '
        Me.Label_建築面積.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_建築面積.SetColumnSpan(Me.Label_建築面積, 2)
        Me.Label_建築面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築面積.ForeColor = System.Drawing.Color.White
        Me.Label_建築面積.Location = New System.Drawing.Point(1, 1)
        Me.Label_建築面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積.Name = "Label_建築面積"
        Me.Label_建築面積.Size = New System.Drawing.Size(201, 24)
        Me.Label_建築面積.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築面積.TabIndex = 0
        Me.Label_建築面積.Text = "　3．建築面積"
        Me.Label_建築面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築面積
        '
        Me.Panel_建築面積.Controls.Add(Me.TextBox_建築面積)
        Me.Panel_建築面積.Controls.Add(Me.Label_建築面積_単位)
        Me.Panel_建築面積.Location = New System.Drawing.Point(203, 1)
        Me.Panel_建築面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築面積.Name = "Panel_建築面積"
        Me.Panel_建築面積.Size = New System.Drawing.Size(495, 24)
        Me.Panel_建築面積.TabIndex = 0
        '
        'TextBox_建築面積
        '
        Me.TextBox_建築面積.DecimalDigit = 2
        Me.TextBox_建築面積.DecimalValue = Nothing
        Me.TextBox_建築面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築面積.IntegerValue = Nothing
        Me.TextBox_建築面積.Location = New System.Drawing.Point(4, 3)
        Me.TextBox_建築面積.MaxLength = 13
        Me.TextBox_建築面積.MinusPermit = True
        Me.TextBox_建築面積.MultiTextWidthB = 0
        Me.TextBox_建築面積.Name = "TextBox_建築面積"
        Me.TextBox_建築面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築面積.TabIndex = 0
        Me.TextBox_建築面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築面積.TrimDecimalEndZero = False
        '
        'Label_建築面積_単位
        '
        Me.Label_建築面積_単位.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_建築面積_単位.Location = New System.Drawing.Point(108, 7)
        Me.Label_建築面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_単位.Name = "Label_建築面積_単位"
        Me.Label_建築面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_単位.TabIndex = 1
        Me.Label_建築面積_単位.Text = "㎡"
        '
        'TableLayoutPanel_延べ面積
        '
        Me.TableLayoutPanel_延べ面積.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_延べ面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_延べ面積.ColumnCount = 3
        Me.TableLayoutPanel_延べ面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_延べ面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_延べ面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Label_延べ面積, 0, 0)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積, 2, 0)
        Me.TableLayoutPanel_延べ面積.Location = New System.Drawing.Point(13, 237)
        Me.TableLayoutPanel_延べ面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_延べ面積.Name = "TableLayoutPanel_延べ面積"
        Me.TableLayoutPanel_延べ面積.RowCount = 1
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel_延べ面積.Size = New System.Drawing.Size(699, 26)
        Me.TableLayoutPanel_延べ面積.TabIndex = 3
        '
        'Label_延べ面積
        '
        Me.Label_延べ面積.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_延べ面積.SetColumnSpan(Me.Label_延べ面積, 2)
        Me.Label_延べ面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_延べ面積.ForeColor = System.Drawing.Color.White
        Me.Label_延べ面積.Location = New System.Drawing.Point(1, 1)
        Me.Label_延べ面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積.Name = "Label_延べ面積"
        Me.Label_延べ面積.Size = New System.Drawing.Size(201, 24)
        Me.Label_延べ面積.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_延べ面積.TabIndex = 0
        Me.Label_延べ面積.Text = "　4．延べ面積"
        Me.Label_延べ面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積
        '
        Me.Panel_延べ面積.Controls.Add(Me.TextBox_延べ面積)
        Me.Panel_延べ面積.Controls.Add(Me.Label_延べ面積_単位)
        Me.Panel_延べ面積.Location = New System.Drawing.Point(203, 1)
        Me.Panel_延べ面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積.Name = "Panel_延べ面積"
        Me.Panel_延べ面積.Size = New System.Drawing.Size(495, 24)
        Me.Panel_延べ面積.TabIndex = 0
        '
        'TextBox_延べ面積
        '
        Me.TextBox_延べ面積.DecimalDigit = 2
        Me.TextBox_延べ面積.DecimalValue = Nothing
        Me.TextBox_延べ面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積.IntegerValue = Nothing
        Me.TextBox_延べ面積.Location = New System.Drawing.Point(4, 3)
        Me.TextBox_延べ面積.MaxLength = 13
        Me.TextBox_延べ面積.MinusPermit = True
        Me.TextBox_延べ面積.MultiTextWidthB = 0
        Me.TextBox_延べ面積.Name = "TextBox_延べ面積"
        Me.TextBox_延べ面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_延べ面積.TabIndex = 0
        Me.TextBox_延べ面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積.TrimDecimalEndZero = False
        '
        'Label_延べ面積_単位
        '
        Me.Label_延べ面積_単位.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_延べ面積_単位.Location = New System.Drawing.Point(108, 7)
        Me.Label_延べ面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_単位.Name = "Label_延べ面積_単位"
        Me.Label_延べ面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_延べ面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_単位.TabIndex = 1
        Me.Label_延べ面積_単位.Text = "㎡"
        '
        'TableLayoutPanel_建築物の階数
        '
        Me.TableLayoutPanel_建築物の階数.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築物の階数.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築物の階数.ColumnCount = 3
        Me.TableLayoutPanel_建築物の階数.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築物の階数.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築物の階数.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_建築物の階数.Controls.Add(Me.Label_建築物の階数, 0, 0)
        Me.TableLayoutPanel_建築物の階数.Controls.Add(Me.Panel_建築物の階数, 2, 0)
        Me.TableLayoutPanel_建築物の階数.Location = New System.Drawing.Point(13, 273)
        Me.TableLayoutPanel_建築物の階数.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_建築物の階数.Name = "TableLayoutPanel_建築物の階数"
        Me.TableLayoutPanel_建築物の階数.RowCount = 1
        Me.TableLayoutPanel_建築物の階数.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel_建築物の階数.Size = New System.Drawing.Size(699, 26)
        Me.TableLayoutPanel_建築物の階数.TabIndex = 4
        '
        'Label_建築物の階数
        '
        Me.Label_建築物の階数.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_建築物の階数.SetColumnSpan(Me.Label_建築物の階数, 2)
        Me.Label_建築物の階数.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の階数.ForeColor = System.Drawing.Color.White
        Me.Label_建築物の階数.Location = New System.Drawing.Point(1, 1)
        Me.Label_建築物の階数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の階数.Name = "Label_建築物の階数"
        Me.Label_建築物の階数.Size = New System.Drawing.Size(201, 24)
        Me.Label_建築物の階数.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物の階数.TabIndex = 0
        Me.Label_建築物の階数.Text = "　5．建築物の階数"
        Me.Label_建築物の階数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の階数
        '
        Me.Panel_建築物の階数.Controls.Add(Me.Label_建築物の階数_地下_階)
        Me.Panel_建築物の階数.Controls.Add(Me.Label_建築物の階数_地上_階)
        Me.Panel_建築物の階数.Controls.Add(Me.TextBox_建築物の階数_地下)
        Me.Panel_建築物の階数.Controls.Add(Me.Label_建築物の階数_地下)
        Me.Panel_建築物の階数.Controls.Add(Me.TextBox_建築物の階数_地上)
        Me.Panel_建築物の階数.Controls.Add(Me.Label_建築物の階数_地上)
        Me.Panel_建築物の階数.Location = New System.Drawing.Point(203, 1)
        Me.Panel_建築物の階数.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の階数.Name = "Panel_建築物の階数"
        Me.Panel_建築物の階数.Size = New System.Drawing.Size(495, 24)
        Me.Panel_建築物の階数.TabIndex = 0
        '
        'Label_建築物の階数_地下_階
        '
        Me.Label_建築物の階数_地下_階.AutoSize = True
        Me.Label_建築物の階数_地下_階.Location = New System.Drawing.Point(385, 7)
        Me.Label_建築物の階数_地下_階.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の階数_地下_階.Name = "Label_建築物の階数_地下_階"
        Me.Label_建築物の階数_地下_階.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の階数_地下_階.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の階数_地下_階.TabIndex = 5
        Me.Label_建築物の階数_地下_階.Text = "階"
        '
        'Label_建築物の階数_地上_階
        '
        Me.Label_建築物の階数_地上_階.AutoSize = True
        Me.Label_建築物の階数_地上_階.Location = New System.Drawing.Point(150, 7)
        Me.Label_建築物の階数_地上_階.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の階数_地上_階.Name = "Label_建築物の階数_地上_階"
        Me.Label_建築物の階数_地上_階.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の階数_地上_階.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の階数_地上_階.TabIndex = 4
        Me.Label_建築物の階数_地上_階.Text = "階"
        '
        'TextBox_建築物の階数_地下
        '
        Me.TextBox_建築物の階数_地下.DecimalDigit = 0
        Me.TextBox_建築物の階数_地下.DecimalValue = Nothing
        Me.TextBox_建築物の階数_地下.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の階数_地下.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の階数_地下.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の階数_地下.IntegerValue = Nothing
        Me.TextBox_建築物の階数_地下.Location = New System.Drawing.Point(282, 3)
        Me.TextBox_建築物の階数_地下.MaxLength = 2
        Me.TextBox_建築物の階数_地下.MinusPermit = True
        Me.TextBox_建築物の階数_地下.MultiTextWidthB = 0
        Me.TextBox_建築物の階数_地下.Name = "TextBox_建築物の階数_地下"
        Me.TextBox_建築物の階数_地下.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の階数_地下.TabIndex = 1
        Me.TextBox_建築物の階数_地下.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の階数_地下.TrimDecimalEndZero = False
        '
        'Label_建築物の階数_地下
        '
        Me.Label_建築物の階数_地下.Location = New System.Drawing.Point(240, 7)
        Me.Label_建築物の階数_地下.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の階数_地下.Name = "Label_建築物の階数_地下"
        Me.Label_建築物の階数_地下.Size = New System.Drawing.Size(39, 12)
        Me.Label_建築物の階数_地下.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の階数_地下.TabIndex = 2
        Me.Label_建築物の階数_地下.Text = "地下"
        Me.Label_建築物の階数_地下.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_建築物の階数_地上
        '
        Me.TextBox_建築物の階数_地上.DecimalDigit = 0
        Me.TextBox_建築物の階数_地上.DecimalValue = Nothing
        Me.TextBox_建築物の階数_地上.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の階数_地上.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の階数_地上.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の階数_地上.IntegerValue = Nothing
        Me.TextBox_建築物の階数_地上.Location = New System.Drawing.Point(47, 3)
        Me.TextBox_建築物の階数_地上.MaxLength = 3
        Me.TextBox_建築物の階数_地上.MinusPermit = True
        Me.TextBox_建築物の階数_地上.MultiTextWidthB = 0
        Me.TextBox_建築物の階数_地上.Name = "TextBox_建築物の階数_地上"
        Me.TextBox_建築物の階数_地上.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の階数_地上.TabIndex = 0
        Me.TextBox_建築物の階数_地上.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の階数_地上.TrimDecimalEndZero = False
        '
        'Label_建築物の階数_地上
        '
        Me.Label_建築物の階数_地上.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_建築物の階数_地上.Location = New System.Drawing.Point(15, 7)
        Me.Label_建築物の階数_地上.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の階数_地上.Name = "Label_建築物の階数_地上"
        Me.Label_建築物の階数_地上.Size = New System.Drawing.Size(29, 12)
        Me.Label_建築物の階数_地上.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の階数_地上.TabIndex = 0
        Me.Label_建築物の階数_地上.Text = "地上"
        Me.Label_建築物の階数_地上.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel_建築物の用途
        '
        Me.TableLayoutPanel_建築物の用途.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築物の用途.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築物の用途.ColumnCount = 3
        Me.TableLayoutPanel_建築物の用途.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築物の用途.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築物の用途.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_建築物の用途.Controls.Add(Me.Label_建築物の用途, 0, 0)
        Me.TableLayoutPanel_建築物の用途.Controls.Add(Me.Panel_建築物の用途, 2, 0)
        Me.TableLayoutPanel_建築物の用途.Location = New System.Drawing.Point(13, 309)
        Me.TableLayoutPanel_建築物の用途.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_建築物の用途.Name = "TableLayoutPanel_建築物の用途"
        Me.TableLayoutPanel_建築物の用途.RowCount = 1
        Me.TableLayoutPanel_建築物の用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel_建築物の用途.Size = New System.Drawing.Size(699, 26)
        Me.TableLayoutPanel_建築物の用途.TabIndex = 5
        '
        'Label_建築物の用途
        '
        Me.Label_建築物の用途.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_建築物の用途.SetColumnSpan(Me.Label_建築物の用途, 2)
        Me.Label_建築物の用途.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の用途.ForeColor = System.Drawing.Color.White
        Me.Label_建築物の用途.Location = New System.Drawing.Point(1, 1)
        Me.Label_建築物の用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の用途.Name = "Label_建築物の用途"
        Me.Label_建築物の用途.Size = New System.Drawing.Size(201, 24)
        Me.Label_建築物の用途.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物の用途.TabIndex = 0
        Me.Label_建築物の用途.Text = "　6．建築物の用途"
        Me.Label_建築物の用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の用途
        '
        Me.Panel_建築物の用途.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_建築物の用途.Controls.Add(Me.RadioButton_建築物の用途_共同住宅等)
        Me.Panel_建築物の用途.Controls.Add(Me.RadioButton_建築物の用途_一戸建ての住宅)
        Me.Panel_建築物の用途.Controls.Add(Me.RadioButton_建築物の用途_複合建築物)
        Me.Panel_建築物の用途.Controls.Add(Me.RadioButton_建築物の用途_非住宅建築物)
        Me.Panel_建築物の用途.Location = New System.Drawing.Point(203, 1)
        Me.Panel_建築物の用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の用途.Name = "Panel_建築物の用途"
        Me.Panel_建築物の用途.Size = New System.Drawing.Size(495, 24)
        Me.Panel_建築物の用途.TabIndex = 0
        '
        'RadioButton_建築物の用途_共同住宅等
        '
        Me.RadioButton_建築物の用途_共同住宅等.AutoSize = True
        Me.RadioButton_建築物の用途_共同住宅等.CancelEnable = False
        Me.RadioButton_建築物の用途_共同住宅等.Location = New System.Drawing.Point(275, 5)
        Me.RadioButton_建築物の用途_共同住宅等.Name = "RadioButton_建築物の用途_共同住宅等"
        Me.RadioButton_建築物の用途_共同住宅等.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton_建築物の用途_共同住宅等.TabIndex = 2
        Me.RadioButton_建築物の用途_共同住宅等.TabStop = True
        Me.RadioButton_建築物の用途_共同住宅等.Text = "共同住宅等"
        Me.RadioButton_建築物の用途_共同住宅等.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物の用途_一戸建ての住宅
        '
        Me.RadioButton_建築物の用途_一戸建ての住宅.AutoSize = True
        Me.RadioButton_建築物の用途_一戸建ての住宅.CancelEnable = False
        Me.RadioButton_建築物の用途_一戸建ての住宅.Location = New System.Drawing.Point(155, 5)
        Me.RadioButton_建築物の用途_一戸建ての住宅.Name = "RadioButton_建築物の用途_一戸建ての住宅"
        Me.RadioButton_建築物の用途_一戸建ての住宅.Size = New System.Drawing.Size(102, 16)
        Me.RadioButton_建築物の用途_一戸建ての住宅.TabIndex = 1
        Me.RadioButton_建築物の用途_一戸建ての住宅.TabStop = True
        Me.RadioButton_建築物の用途_一戸建ての住宅.Text = "一戸建ての住宅"
        Me.RadioButton_建築物の用途_一戸建ての住宅.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物の用途_複合建築物
        '
        Me.RadioButton_建築物の用途_複合建築物.AutoSize = True
        Me.RadioButton_建築物の用途_複合建築物.CancelEnable = False
        Me.RadioButton_建築物の用途_複合建築物.Location = New System.Drawing.Point(380, 5)
        Me.RadioButton_建築物の用途_複合建築物.Name = "RadioButton_建築物の用途_複合建築物"
        Me.RadioButton_建築物の用途_複合建築物.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton_建築物の用途_複合建築物.TabIndex = 3
        Me.RadioButton_建築物の用途_複合建築物.TabStop = True
        Me.RadioButton_建築物の用途_複合建築物.Text = "複合建築物"
        Me.RadioButton_建築物の用途_複合建築物.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物の用途_非住宅建築物
        '
        Me.RadioButton_建築物の用途_非住宅建築物.AutoSize = True
        Me.RadioButton_建築物の用途_非住宅建築物.CancelEnable = False
        Me.RadioButton_建築物の用途_非住宅建築物.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton_建築物の用途_非住宅建築物.Name = "RadioButton_建築物の用途_非住宅建築物"
        Me.RadioButton_建築物の用途_非住宅建築物.Size = New System.Drawing.Size(95, 16)
        Me.RadioButton_建築物の用途_非住宅建築物.TabIndex = 0
        Me.RadioButton_建築物の用途_非住宅建築物.TabStop = True
        Me.RadioButton_建築物の用途_非住宅建築物.Text = "非住宅建築物"
        Me.RadioButton_建築物の用途_非住宅建築物.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_工事種別
        '
        Me.TableLayoutPanel_工事種別.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_工事種別.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工事種別.ColumnCount = 3
        Me.TableLayoutPanel_工事種別.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工事種別.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工事種別.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_工事種別.Controls.Add(Me.Label_工事種別, 0, 0)
        Me.TableLayoutPanel_工事種別.Controls.Add(Me.Panel_工事種別, 2, 0)
        Me.TableLayoutPanel_工事種別.Location = New System.Drawing.Point(13, 345)
        Me.TableLayoutPanel_工事種別.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_工事種別.Name = "TableLayoutPanel_工事種別"
        Me.TableLayoutPanel_工事種別.RowCount = 1
        Me.TableLayoutPanel_工事種別.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel_工事種別.Size = New System.Drawing.Size(699, 26)
        Me.TableLayoutPanel_工事種別.TabIndex = 6
        '
        'Label_工事種別
        '
        Me.Label_工事種別.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_工事種別.SetColumnSpan(Me.Label_工事種別, 2)
        Me.Label_工事種別.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事種別.ForeColor = System.Drawing.Color.White
        Me.Label_工事種別.Location = New System.Drawing.Point(1, 1)
        Me.Label_工事種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事種別.Name = "Label_工事種別"
        Me.Label_工事種別.Size = New System.Drawing.Size(201, 24)
        Me.Label_工事種別.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事種別.TabIndex = 0
        Me.Label_工事種別.Text = "　7．工事種別"
        Me.Label_工事種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_工事種別
        '
        Me.Panel_工事種別.Controls.Add(Me.RadioButton_工事種別_改築)
        Me.Panel_工事種別.Controls.Add(Me.RadioButton_工事種別_増築)
        Me.Panel_工事種別.Controls.Add(Me.RadioButton_工事種別_新築)
        Me.Panel_工事種別.Location = New System.Drawing.Point(203, 1)
        Me.Panel_工事種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事種別.Name = "Panel_工事種別"
        Me.Panel_工事種別.Size = New System.Drawing.Size(495, 24)
        Me.Panel_工事種別.TabIndex = 0
        '
        'RadioButton_工事種別_改築
        '
        Me.RadioButton_工事種別_改築.AutoSize = True
        Me.RadioButton_工事種別_改築.CancelEnable = False
        Me.RadioButton_工事種別_改築.Location = New System.Drawing.Point(210, 5)
        Me.RadioButton_工事種別_改築.Name = "RadioButton_工事種別_改築"
        Me.RadioButton_工事種別_改築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_工事種別_改築.TabIndex = 2
        Me.RadioButton_工事種別_改築.TabStop = True
        Me.RadioButton_工事種別_改築.Text = "改築"
        Me.RadioButton_工事種別_改築.UseVisualStyleBackColor = True
        '
        'RadioButton_工事種別_増築
        '
        Me.RadioButton_工事種別_増築.AutoSize = True
        Me.RadioButton_工事種別_増築.CancelEnable = False
        Me.RadioButton_工事種別_増築.Location = New System.Drawing.Point(125, 5)
        Me.RadioButton_工事種別_増築.Name = "RadioButton_工事種別_増築"
        Me.RadioButton_工事種別_増築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_工事種別_増築.TabIndex = 1
        Me.RadioButton_工事種別_増築.TabStop = True
        Me.RadioButton_工事種別_増築.Text = "増築"
        Me.RadioButton_工事種別_増築.UseVisualStyleBackColor = True
        '
        'RadioButton_工事種別_新築
        '
        Me.RadioButton_工事種別_新築.AutoSize = True
        Me.RadioButton_工事種別_新築.CancelEnable = False
        Me.RadioButton_工事種別_新築.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton_工事種別_新築.Name = "RadioButton_工事種別_新築"
        Me.RadioButton_工事種別_新築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_工事種別_新築.TabIndex = 0
        Me.RadioButton_工事種別_新築.TabStop = True
        Me.RadioButton_工事種別_新築.Text = "新築"
        Me.RadioButton_工事種別_新築.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_構造
        '
        Me.TableLayoutPanel_構造.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_構造.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_構造.ColumnCount = 3
        Me.TableLayoutPanel_構造.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_構造.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_構造.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_構造.Controls.Add(Me.Label_構造, 0, 0)
        Me.TableLayoutPanel_構造.Controls.Add(Me.Panel_構造, 2, 0)
        Me.TableLayoutPanel_構造.Location = New System.Drawing.Point(13, 381)
        Me.TableLayoutPanel_構造.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_構造.Name = "TableLayoutPanel_構造"
        Me.TableLayoutPanel_構造.RowCount = 1
        Me.TableLayoutPanel_構造.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel_構造.Size = New System.Drawing.Size(699, 26)
        Me.TableLayoutPanel_構造.TabIndex = 7
        '
        'Label_構造
        '
        Me.Label_構造.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_構造.SetColumnSpan(Me.Label_構造, 2)
        Me.Label_構造.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_構造.ForeColor = System.Drawing.Color.White
        Me.Label_構造.Location = New System.Drawing.Point(1, 1)
        Me.Label_構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造.Name = "Label_構造"
        Me.Label_構造.Size = New System.Drawing.Size(201, 24)
        Me.Label_構造.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_構造.TabIndex = 0
        Me.Label_構造.Text = "　8．構造"
        Me.Label_構造.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_構造
        '
        Me.Panel_構造.Controls.Add(Me.Label_構造_一部)
        Me.Panel_構造.Controls.Add(Me.ComboBox_構造_一部)
        Me.Panel_構造.Controls.Add(Me.ComboBox_構造_主要)
        Me.Panel_構造.Location = New System.Drawing.Point(203, 1)
        Me.Panel_構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_構造.Name = "Panel_構造"
        Me.Panel_構造.Size = New System.Drawing.Size(495, 24)
        Me.Panel_構造.TabIndex = 0
        '
        'Label_構造_一部
        '
        Me.Label_構造_一部.Location = New System.Drawing.Point(252, 3)
        Me.Label_構造_一部.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造_一部.Name = "Label_構造_一部"
        Me.Label_構造_一部.Size = New System.Drawing.Size(43, 20)
        Me.Label_構造_一部.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_構造_一部.TabIndex = 2
        Me.Label_構造_一部.Text = "一部"
        Me.Label_構造_一部.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_構造_一部
        '
        Me.ComboBox_構造_一部.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_構造_一部.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_構造_一部.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_構造_一部.FormattingEnabled = True
        Me.ComboBox_構造_一部.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_構造_一部.Location = New System.Drawing.Point(298, 3)
        Me.ComboBox_構造_一部.MaxLength = 50
        Me.ComboBox_構造_一部.Name = "ComboBox_構造_一部"
        Me.ComboBox_構造_一部.Size = New System.Drawing.Size(194, 20)
        Me.ComboBox_構造_一部.TabIndex = 1
        '
        'ComboBox_構造_主要
        '
        Me.ComboBox_構造_主要.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_構造_主要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_構造_主要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_構造_主要.FormattingEnabled = True
        Me.ComboBox_構造_主要.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_構造_主要.Location = New System.Drawing.Point(4, 3)
        Me.ComboBox_構造_主要.MaxLength = 50
        Me.ComboBox_構造_主要.Name = "ComboBox_構造_主要"
        Me.ComboBox_構造_主要.Size = New System.Drawing.Size(228, 20)
        Me.ComboBox_構造_主要.TabIndex = 0
        '
        'TableLayoutPanel_該当する地域の区分
        '
        Me.TableLayoutPanel_該当する地域の区分.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_該当する地域の区分.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_該当する地域の区分.ColumnCount = 3
        Me.TableLayoutPanel_該当する地域の区分.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_該当する地域の区分.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_該当する地域の区分.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_該当する地域の区分.Controls.Add(Me.Label_該当する地域の区分, 0, 0)
        Me.TableLayoutPanel_該当する地域の区分.Controls.Add(Me.Panel_該当する地域の区分, 2, 0)
        Me.TableLayoutPanel_該当する地域の区分.Location = New System.Drawing.Point(13, 417)
        Me.TableLayoutPanel_該当する地域の区分.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_該当する地域の区分.Name = "TableLayoutPanel_該当する地域の区分"
        Me.TableLayoutPanel_該当する地域の区分.RowCount = 1
        Me.TableLayoutPanel_該当する地域の区分.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel_該当する地域の区分.Size = New System.Drawing.Size(699, 26)
        Me.TableLayoutPanel_該当する地域の区分.TabIndex = 8
        '
        'Label_該当する地域の区分
        '
        Me.Label_該当する地域の区分.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_該当する地域の区分.SetColumnSpan(Me.Label_該当する地域の区分, 2)
        Me.Label_該当する地域の区分.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_該当する地域の区分.ForeColor = System.Drawing.Color.White
        Me.Label_該当する地域の区分.Location = New System.Drawing.Point(1, 1)
        Me.Label_該当する地域の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_該当する地域の区分.Name = "Label_該当する地域の区分"
        Me.Label_該当する地域の区分.Size = New System.Drawing.Size(201, 24)
        Me.Label_該当する地域の区分.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_該当する地域の区分.TabIndex = 0
        Me.Label_該当する地域の区分.Text = "　9．該当する地域の区分"
        Me.Label_該当する地域の区分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_該当する地域の区分
        '
        Me.Panel_該当する地域の区分.Controls.Add(Me.ComboBox_該当する地域の区分)
        Me.Panel_該当する地域の区分.Controls.Add(Me.Label_該当する地域の区分_地球)
        Me.Panel_該当する地域の区分.Location = New System.Drawing.Point(203, 1)
        Me.Panel_該当する地域の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_該当する地域の区分.Name = "Panel_該当する地域の区分"
        Me.Panel_該当する地域の区分.Size = New System.Drawing.Size(495, 24)
        Me.Panel_該当する地域の区分.TabIndex = 0
        '
        'ComboBox_該当する地域の区分
        '
        Me.ComboBox_該当する地域の区分.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_該当する地域の区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_該当する地域の区分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_該当する地域の区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_該当する地域の区分.FormattingEnabled = True
        Me.ComboBox_該当する地域の区分.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_該当する地域の区分.Location = New System.Drawing.Point(4, 3)
        Me.ComboBox_該当する地域の区分.MaxLength = 1
        Me.ComboBox_該当する地域の区分.Name = "ComboBox_該当する地域の区分"
        Me.ComboBox_該当する地域の区分.Size = New System.Drawing.Size(54, 20)
        Me.ComboBox_該当する地域の区分.TabIndex = 0
        '
        'Label_該当する地域の区分_地球
        '
        Me.Label_該当する地域の区分_地球.Location = New System.Drawing.Point(65, 7)
        Me.Label_該当する地域の区分_地球.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_該当する地域の区分_地球.Name = "Label_該当する地域の区分_地球"
        Me.Label_該当する地域の区分_地球.Size = New System.Drawing.Size(43, 12)
        Me.Label_該当する地域の区分_地球.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_該当する地域の区分_地球.TabIndex = 0
        Me.Label_該当する地域の区分_地球.Text = "地域"
        Me.Label_該当する地域の区分_地球.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_工事着手_完了予定年月日
        '
        Me.TableLayoutPanel_工事着手_完了予定年月日.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_工事着手_完了予定年月日.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnCount = 3
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.Label_工事完了予定年月日, 0, 1)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.Label_工事着手予定年月日, 0, 0)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.JapaneseCalendarControl_工事完了予定年月日, 2, 1)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.JapaneseCalendarControl_工事着手予定年月日, 2, 0)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Location = New System.Drawing.Point(13, 453)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Name = "TableLayoutPanel_工事着手_完了予定年月日"
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowCount = 2
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.Size = New System.Drawing.Size(699, 53)
        Me.TableLayoutPanel_工事着手_完了予定年月日.TabIndex = 9
        '
        'Label_工事完了予定年月日
        '
        Me.Label_工事完了予定年月日.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_工事着手_完了予定年月日.SetColumnSpan(Me.Label_工事完了予定年月日, 2)
        Me.Label_工事完了予定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事完了予定年月日.ForeColor = System.Drawing.Color.White
        Me.Label_工事完了予定年月日.Location = New System.Drawing.Point(1, 28)
        Me.Label_工事完了予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事完了予定年月日.Name = "Label_工事完了予定年月日"
        Me.Label_工事完了予定年月日.Size = New System.Drawing.Size(201, 26)
        Me.Label_工事完了予定年月日.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事完了予定年月日.TabIndex = 2
        Me.Label_工事完了予定年月日.Text = "　11．工事完了予定年月日"
        Me.Label_工事完了予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_工事着手予定年月日
        '
        Me.Label_工事着手予定年月日.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_工事着手_完了予定年月日.SetColumnSpan(Me.Label_工事着手予定年月日, 2)
        Me.Label_工事着手予定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事着手予定年月日.ForeColor = System.Drawing.Color.White
        Me.Label_工事着手予定年月日.Location = New System.Drawing.Point(1, 1)
        Me.Label_工事着手予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事着手予定年月日.Name = "Label_工事着手予定年月日"
        Me.Label_工事着手予定年月日.Size = New System.Drawing.Size(201, 26)
        Me.Label_工事着手予定年月日.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事着手予定年月日.TabIndex = 0
        Me.Label_工事着手予定年月日.Text = "　10．工事着手予定年月日"
        Me.Label_工事着手予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_工事完了予定年月日
        '
        Me.JapaneseCalendarControl_工事完了予定年月日.Location = New System.Drawing.Point(206, 31)
        Me.JapaneseCalendarControl_工事完了予定年月日.Name = "JapaneseCalendarControl_工事完了予定年月日"
        Me.JapaneseCalendarControl_工事完了予定年月日.Size = New System.Drawing.Size(253, 20)
        Me.JapaneseCalendarControl_工事完了予定年月日.TabIndex = 1
        '
        'JapaneseCalendarControl_工事着手予定年月日
        '
        Me.JapaneseCalendarControl_工事着手予定年月日.Location = New System.Drawing.Point(206, 5)
        Me.JapaneseCalendarControl_工事着手予定年月日.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.JapaneseCalendarControl_工事着手予定年月日.Name = "JapaneseCalendarControl_工事着手予定年月日"
        Me.JapaneseCalendarControl_工事着手予定年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_工事着手予定年月日.TabIndex = 0
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(13, 516)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(702, 25)
        Me.Label_備考.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 32
        Me.Label_備考.Text = "　12．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(16, 551)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_備考.MaxLength = 300
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 100
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(615, 46)
        Me.TextBox_備考.TabIndex = 10
        '
        '申請書作成画面_計画書_第三面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_計画書_第三面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_建築物に関する事項.ResumeLayout(False)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.ResumeLayout(False)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.PerformLayout()
        Me.TableLayoutPanel_地名地番.ResumeLayout(False)
        Me.Panel_地名地番_郵便番号.ResumeLayout(False)
        Me.Panel_地名地番_郵便番号.PerformLayout()
        Me.Panel_地名地番.ResumeLayout(False)
        Me.Panel_地名地番.PerformLayout()
        Me.TableLayoutPanel_敷地面積.ResumeLayout(False)
        Me.Panel_敷地面積.ResumeLayout(False)
        Me.Panel_敷地面積.PerformLayout()
        Me.TableLayoutPanel_建築面積.ResumeLayout(False)
        Me.Panel_建築面積.ResumeLayout(False)
        Me.Panel_建築面積.PerformLayout()
        Me.TableLayoutPanel_延べ面積.ResumeLayout(False)
        Me.Panel_延べ面積.ResumeLayout(False)
        Me.Panel_延べ面積.PerformLayout()
        Me.TableLayoutPanel_建築物の階数.ResumeLayout(False)
        Me.Panel_建築物の階数.ResumeLayout(False)
        Me.Panel_建築物の階数.PerformLayout()
        Me.TableLayoutPanel_建築物の用途.ResumeLayout(False)
        Me.Panel_建築物の用途.ResumeLayout(False)
        Me.Panel_建築物の用途.PerformLayout()
        Me.TableLayoutPanel_工事種別.ResumeLayout(False)
        Me.Panel_工事種別.ResumeLayout(False)
        Me.Panel_工事種別.PerformLayout()
        Me.TableLayoutPanel_構造.ResumeLayout(False)
        Me.Panel_構造.ResumeLayout(False)
        Me.TableLayoutPanel_該当する地域の区分.ResumeLayout(False)
        Me.Panel_該当する地域の区分.ResumeLayout(False)
        Me.TableLayoutPanel_工事着手_完了予定年月日.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_建築物に関する事項 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_建築物及びその敷地に関する事項 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel_工事着手_完了予定年月日 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents JapaneseCalendarControl_工事完了予定年月日 As JALMETRO.JapaneseCalendarControl
    Friend WithEvents JapaneseCalendarControl_工事着手予定年月日 As JALMETRO.JapaneseCalendarControl
    Friend WithEvents Label_工事完了予定年月日 As NormalLabel
    Friend WithEvents Label_工事着手予定年月日 As NormalLabel
    Friend WithEvents Label_備考 As NormalLabel
    Friend WithEvents TextBox_備考 As NormalTextBox
    Friend WithEvents Label_地名地番 As NormalLabel
    Friend WithEvents TableLayoutPanel_地名地番 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_地名地番_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_地名地番_郵便番号 As NormalMaskedTextBox
    Friend WithEvents Button_地名地番_住所検索 As AddressSearchButton
    Friend WithEvents Panel_地名地番 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_地名地番_市区郡 As NormalTextBox
    Friend WithEvents ComboBox_地名地番_都道府県 As NormalComboBox
    Friend WithEvents Label_地名地番_市区郡 As NormalLabel
    Friend WithEvents TextBox_地名地番_区町村 As NormalTextBox
    Friend WithEvents TextBox_地名地番_番地 As NormalTextBox
    Friend WithEvents Label_地名地番_番地 As NormalLabel
    Friend WithEvents Label_地名地番_区町村 As NormalLabel
    Friend WithEvents Label_地名地番_都道府県 As NormalLabel
    Friend WithEvents Label_地名地番_郵便番号 As NormalLabel
    Friend WithEvents Button_プレビュー As NormalButton
    Friend WithEvents LinkLabel_換地の場合 As System.Windows.Forms.LinkLabel
    Friend WithEvents TableLayoutPanel_延べ面積 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_延べ面積 As NormalLabel
    Friend WithEvents Panel_延べ面積 As System.Windows.Forms.Panel
    Friend WithEvents Label_延べ面積_単位 As NormalLabel
    Friend WithEvents TableLayoutPanel_敷地面積 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_敷地面積 As NormalLabel
    Friend WithEvents Panel_敷地面積 As System.Windows.Forms.Panel
    Friend WithEvents Label_敷地面積_単位 As NormalLabel
    Friend WithEvents TableLayoutPanel_建築面積 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_建築面積 As NormalLabel
    Friend WithEvents Panel_建築面積 As System.Windows.Forms.Panel
    Friend WithEvents Label_建築面積_単位 As NormalLabel
    Friend WithEvents TableLayoutPanel_建築物の階数 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_建築物の階数 As NormalLabel
    Friend WithEvents Panel_建築物の階数 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_建築物の用途 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_建築物の用途 As NormalLabel
    Friend WithEvents Panel_建築物の用途 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_工事種別 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_工事種別 As NormalLabel
    Friend WithEvents Panel_工事種別 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_構造 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_構造 As NormalLabel
    Friend WithEvents Panel_構造 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_該当する地域の区分 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_該当する地域の区分 As NormalLabel
    Friend WithEvents Panel_該当する地域の区分 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_敷地面積 As NumberTextBox
    Friend WithEvents TextBox_建築面積 As NumberTextBox
    Friend WithEvents TextBox_延べ面積 As NumberTextBox
    Friend WithEvents Label_建築物の階数_地下_階 As NormalLabel
    Friend WithEvents Label_建築物の階数_地上_階 As NormalLabel
    Friend WithEvents TextBox_建築物の階数_地下 As NumberTextBox
    Friend WithEvents Label_建築物の階数_地下 As NormalLabel
    Friend WithEvents TextBox_建築物の階数_地上 As NumberTextBox
    Friend WithEvents Label_建築物の階数_地上 As NormalLabel
    Friend WithEvents Label_構造_一部 As NormalLabel
    Friend WithEvents ComboBox_構造_一部 As NormalComboBox
    Friend WithEvents ComboBox_構造_主要 As NormalComboBox
    Friend WithEvents ComboBox_該当する地域の区分 As NormalComboBox
    Friend WithEvents Label_該当する地域の区分_地球 As NormalLabel
    Friend WithEvents RadioButton_建築物の用途_複合建築物 As NormalRadioButton
    Friend WithEvents RadioButton_建築物の用途_非住宅建築物 As NormalRadioButton
    Friend WithEvents RadioButton_工事種別_改築 As NormalRadioButton
    Friend WithEvents RadioButton_工事種別_増築 As NormalRadioButton
    Friend WithEvents RadioButton_工事種別_新築 As NormalRadioButton
    Friend WithEvents RadioButton_建築物の用途_共同住宅等 As NormalRadioButton
    Friend WithEvents RadioButton_建築物の用途_一戸建ての住宅 As NormalRadioButton

End Class
