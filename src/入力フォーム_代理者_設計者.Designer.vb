<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_代理者_設計者
    Inherits JALMETRO.入力フォーム_代理者_設計者_Base

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下の手順は Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel_代理者 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_都道府県 = New System.Windows.Forms.Panel()
        Me.TextBox_所在地_市区郡 = New JALMETRO.NormalTextBox()
        Me.ComboBox_所在地_都道府県 = New JALMETRO.NormalComboBox()
        Me.Label_市区郡 = New JALMETRO.NormalLabel()
        Me.Label_所在地 = New JALMETRO.NormalLabel()
        Me.TextBox_所在地_番地 = New JALMETRO.NormalTextBox()
        Me.Label_区町村 = New JALMETRO.NormalLabel()
        Me.TextBox_所在地_区町村 = New JALMETRO.NormalTextBox()
        Me.Label_都道府県 = New JALMETRO.NormalLabel()
        Me.Label_番地 = New JALMETRO.NormalLabel()
        Me.Panel_建築士事務署名 = New System.Windows.Forms.Panel()
        Me.Label_建築士事務所名_登録番号2 = New JALMETRO.NormalLabel()
        Me.Label_建築士事務所名_登録番号1 = New JALMETRO.NormalLabel()
        Me.ComboBox_建築士事務所名_登録先 = New JALMETRO.NormalComboBox()
        Me.Label_建築士事務所名_種別 = New JALMETRO.NormalLabel()
        Me.ComboBox_建築士事務所名_種別 = New JALMETRO.NormalComboBox()
        Me.TextBox_建築士事務所名_登録番号 = New JALMETRO.NormalTextBox()
        Me.Label_建築士事務所名 = New JALMETRO.NormalLabel()
        Me.TextBox_建築士事務所名_事務所名 = New JALMETRO.NormalTextBox()
        Me.Panel_電話番号 = New System.Windows.Forms.Panel()
        Me.Label_TelCaution = New System.Windows.Forms.Label()
        Me.TextBox_電話番号 = New JALMETRO.TelNumberTextBox()
        Me.Label_電話番号 = New JALMETRO.NormalLabel()
        Me.Panel_作成した設計図書 = New System.Windows.Forms.Panel()
        Me.TextBox_作成した設計図書 = New JALMETRO.NormalTextBox()
        Me.Label_作成した設計図書 = New JALMETRO.NormalLabel()
        Me.Panel_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_郵便番号 = New JALMETRO.NormalMaskedTextBox()
        Me.Button_郵便番号検索 = New JALMETRO.PostSearchButton()
        Me.Button_住所検索 = New JALMETRO.AddressSearchButton()
        Me.Label_郵便番号 = New JALMETRO.NormalLabel()
        Me.Panel_氏名 = New System.Windows.Forms.Panel()
        Me.Label_氏名 = New JALMETRO.NormalLabel()
        Me.TextBox_氏名 = New JALMETRO.NormalTextBox()
        Me.Panel_資格 = New System.Windows.Forms.Panel()
        Me.Label_資格_登録番号2 = New JALMETRO.NormalLabel()
        Me.Label_資格_登録番号1 = New JALMETRO.NormalLabel()
        Me.ComboBox_資格_登録先 = New JALMETRO.NormalComboBox()
        Me.Label_資格_種別 = New JALMETRO.NormalLabel()
        Me.ComboBox_資格_種別 = New JALMETRO.NormalComboBox()
        Me.TextBox_資格_登録番号 = New JALMETRO.NormalTextBox()
        Me.Label_資格 = New JALMETRO.NormalLabel()
        Me.Button_登録 = New JALMETRO.NormalButton()
        Me.Button_参照 = New JALMETRO.NormalButton()
        Me.Label_代理者_設計者 = New JALMETRO.NormalLabel()
        Me.FlowLayoutPanel_代理者 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CopyAndNoExactTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_未定 = New JALMETRO.NormalCheckBox()
        Me.CopyFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button_代理者の内容を設計者にコピー = New JALMETRO.NormalButton()
        Me.Button_代表となる設計者の内容をコピー = New JALMETRO.NormalButton()
        Me.PanelHeaderMasterButton = New System.Windows.Forms.Panel()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.OtherInputFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button_その他の設計者を入力 = New JALMETRO.NormalButton()
        Me.TableLayoutPanel_代理者.SuspendLayout()
        Me.Panel_都道府県.SuspendLayout()
        Me.Panel_建築士事務署名.SuspendLayout()
        Me.Panel_電話番号.SuspendLayout()
        Me.Panel_作成した設計図書.SuspendLayout()
        Me.Panel_郵便番号.SuspendLayout()
        Me.Panel_氏名.SuspendLayout()
        Me.Panel_資格.SuspendLayout()
        Me.FlowLayoutPanel_代理者.SuspendLayout()
        Me.CopyAndNoExactTableLayoutPanel.SuspendLayout()
        Me.CopyFlowLayoutPanel.SuspendLayout()
        Me.PanelHeaderMasterButton.SuspendLayout()
        Me.InputPanel.SuspendLayout()
        Me.OtherInputFlowLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel_代理者
        '
        Me.TableLayoutPanel_代理者.AutoSize = True
        Me.TableLayoutPanel_代理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_代理者.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_代理者.ColumnCount = 1
        Me.TableLayoutPanel_代理者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 710.0!))
        Me.TableLayoutPanel_代理者.Controls.Add(Me.Panel_都道府県, 0, 4)
        Me.TableLayoutPanel_代理者.Controls.Add(Me.Panel_建築士事務署名, 0, 2)
        Me.TableLayoutPanel_代理者.Controls.Add(Me.Panel_電話番号, 0, 5)
        Me.TableLayoutPanel_代理者.Controls.Add(Me.Panel_作成した設計図書, 0, 6)
        Me.TableLayoutPanel_代理者.Controls.Add(Me.Panel_郵便番号, 0, 3)
        Me.TableLayoutPanel_代理者.Controls.Add(Me.Panel_氏名, 0, 1)
        Me.TableLayoutPanel_代理者.Controls.Add(Me.Panel_資格, 0, 0)
        Me.TableLayoutPanel_代理者.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_代理者.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_代理者.Name = "TableLayoutPanel_代理者"
        Me.TableLayoutPanel_代理者.RowCount = 7
        Me.TableLayoutPanel_代理者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_代理者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_代理者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel_代理者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_代理者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel_代理者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_代理者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_代理者.Size = New System.Drawing.Size(712, 323)
        Me.TableLayoutPanel_代理者.TabIndex = 0
        '
        'Panel_都道府県
        '
        Me.Panel_都道府県.Controls.Add(Me.TextBox_所在地_市区郡)
        Me.Panel_都道府県.Controls.Add(Me.ComboBox_所在地_都道府県)
        Me.Panel_都道府県.Controls.Add(Me.Label_市区郡)
        Me.Panel_都道府県.Controls.Add(Me.Label_所在地)
        Me.Panel_都道府県.Controls.Add(Me.TextBox_所在地_番地)
        Me.Panel_都道府県.Controls.Add(Me.Label_区町村)
        Me.Panel_都道府県.Controls.Add(Me.TextBox_所在地_区町村)
        Me.Panel_都道府県.Controls.Add(Me.Label_都道府県)
        Me.Panel_都道府県.Controls.Add(Me.Label_番地)
        Me.Panel_都道府県.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_都道府県.Location = New System.Drawing.Point(1, 150)
        Me.Panel_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_都道府県.Name = "Panel_都道府県"
        Me.Panel_都道府県.Size = New System.Drawing.Size(710, 98)
        Me.Panel_都道府県.TabIndex = 4
        '
        'TextBox_所在地_市区郡
        '
        Me.TextBox_所在地_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_市区郡.Location = New System.Drawing.Point(382, 26)
        Me.TextBox_所在地_市区郡.MaxLength = 16
        Me.TextBox_所在地_市区郡.MultiTextWidthB = 0
        Me.TextBox_所在地_市区郡.Name = "TextBox_所在地_市区郡"
        Me.TextBox_所在地_市区郡.Size = New System.Drawing.Size(320, 19)
        Me.TextBox_所在地_市区郡.TabIndex = 1
        '
        'ComboBox_所在地_都道府県
        '
        Me.ComboBox_所在地_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_所在地_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_所在地_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_所在地_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_所在地_都道府県.FormattingEnabled = True
        Me.ComboBox_所在地_都道府県.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_所在地_都道府県.Location = New System.Drawing.Point(205, 25)
        Me.ComboBox_所在地_都道府県.Name = "ComboBox_所在地_都道府県"
        Me.ComboBox_所在地_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_所在地_都道府県.TabIndex = 0
        '
        'Label_市区郡
        '
        Me.Label_市区郡.AutoSize = True
        Me.Label_市区郡.Location = New System.Drawing.Point(327, 29)
        Me.Label_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_市区郡.Name = "Label_市区郡"
        Me.Label_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_市区郡.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_市区郡.TabIndex = 0
        Me.Label_市区郡.Text = "市区郡"
        Me.Label_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_所在地
        '
        Me.Label_所在地.AutoSize = True
        Me.Label_所在地.Location = New System.Drawing.Point(0, 6)
        Me.Label_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_所在地.Name = "Label_所在地"
        Me.Label_所在地.Size = New System.Drawing.Size(57, 12)
        Me.Label_所在地.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_所在地.TabIndex = 0
        Me.Label_所在地.Text = "ﾎ．所在地"
        Me.Label_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_所在地_番地
        '
        Me.TextBox_所在地_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_番地.Location = New System.Drawing.Point(205, 75)
        Me.TextBox_所在地_番地.MaxLength = 100
        Me.TextBox_所在地_番地.MultiTextWidthB = 0
        Me.TextBox_所在地_番地.Name = "TextBox_所在地_番地"
        Me.TextBox_所在地_番地.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_所在地_番地.TabIndex = 3
        '
        'Label_区町村
        '
        Me.Label_区町村.AutoSize = True
        Me.Label_区町村.Location = New System.Drawing.Point(40, 53)
        Me.Label_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_区町村.Name = "Label_区町村"
        Me.Label_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_区町村.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_区町村.TabIndex = 0
        Me.Label_区町村.Text = "区町村"
        Me.Label_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_所在地_区町村
        '
        Me.TextBox_所在地_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_区町村.Location = New System.Drawing.Point(205, 50)
        Me.TextBox_所在地_区町村.MaxLength = 40
        Me.TextBox_所在地_区町村.MultiTextWidthB = 0
        Me.TextBox_所在地_区町村.Name = "TextBox_所在地_区町村"
        Me.TextBox_所在地_区町村.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_所在地_区町村.TabIndex = 2
        '
        'Label_都道府県
        '
        Me.Label_都道府県.AutoSize = True
        Me.Label_都道府県.Location = New System.Drawing.Point(40, 28)
        Me.Label_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_都道府県.Name = "Label_都道府県"
        Me.Label_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_都道府県.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_都道府県.TabIndex = 0
        Me.Label_都道府県.Text = "都道府県"
        Me.Label_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_番地
        '
        Me.Label_番地.AutoSize = True
        Me.Label_番地.Location = New System.Drawing.Point(40, 78)
        Me.Label_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番地.Name = "Label_番地"
        Me.Label_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_番地.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番地.TabIndex = 0
        Me.Label_番地.Text = "番地"
        Me.Label_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築士事務署名
        '
        Me.Panel_建築士事務署名.Controls.Add(Me.Label_建築士事務所名_登録番号2)
        Me.Panel_建築士事務署名.Controls.Add(Me.Label_建築士事務所名_登録番号1)
        Me.Panel_建築士事務署名.Controls.Add(Me.ComboBox_建築士事務所名_登録先)
        Me.Panel_建築士事務署名.Controls.Add(Me.Label_建築士事務所名_種別)
        Me.Panel_建築士事務署名.Controls.Add(Me.ComboBox_建築士事務所名_種別)
        Me.Panel_建築士事務署名.Controls.Add(Me.TextBox_建築士事務所名_登録番号)
        Me.Panel_建築士事務署名.Controls.Add(Me.Label_建築士事務所名)
        Me.Panel_建築士事務署名.Controls.Add(Me.TextBox_建築士事務所名_事務所名)
        Me.Panel_建築士事務署名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築士事務署名.Location = New System.Drawing.Point(1, 51)
        Me.Panel_建築士事務署名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築士事務署名.Name = "Panel_建築士事務署名"
        Me.Panel_建築士事務署名.Size = New System.Drawing.Size(710, 73)
        Me.Panel_建築士事務署名.TabIndex = 2
        '
        'Label_建築士事務所名_登録番号2
        '
        Me.Label_建築士事務所名_登録番号2.AutoSize = True
        Me.Label_建築士事務所名_登録番号2.Location = New System.Drawing.Point(574, 30)
        Me.Label_建築士事務所名_登録番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築士事務所名_登録番号2.Name = "Label_建築士事務所名_登録番号2"
        Me.Label_建築士事務所名_登録番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築士事務所名_登録番号2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築士事務所名_登録番号2.TabIndex = 2
        Me.Label_建築士事務所名_登録番号2.Text = "号"
        Me.Label_建築士事務所名_登録番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築士事務所名_登録番号1
        '
        Me.Label_建築士事務所名_登録番号1.AutoSize = True
        Me.Label_建築士事務所名_登録番号1.Location = New System.Drawing.Point(435, 30)
        Me.Label_建築士事務所名_登録番号1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築士事務所名_登録番号1.Name = "Label_建築士事務所名_登録番号1"
        Me.Label_建築士事務所名_登録番号1.Size = New System.Drawing.Size(65, 12)
        Me.Label_建築士事務所名_登録番号1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築士事務所名_登録番号1.TabIndex = 0
        Me.Label_建築士事務所名_登録番号1.Text = "知事登録第"
        Me.Label_建築士事務所名_登録番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_建築士事務所名_登録先
        '
        Me.ComboBox_建築士事務所名_登録先.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_建築士事務所名_登録先.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_建築士事務所名_登録先.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_建築士事務所名_登録先.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_建築士事務所名_登録先.FormattingEnabled = True
        Me.ComboBox_建築士事務所名_登録先.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_建築士事務所名_登録先.Location = New System.Drawing.Point(352, 25)
        Me.ComboBox_建築士事務所名_登録先.Name = "ComboBox_建築士事務所名_登録先"
        Me.ComboBox_建築士事務所名_登録先.Size = New System.Drawing.Size(80, 20)
        Me.ComboBox_建築士事務所名_登録先.TabIndex = 1
        '
        'Label_建築士事務所名_種別
        '
        Me.Label_建築士事務所名_種別.AutoSize = True
        Me.Label_建築士事務所名_種別.Location = New System.Drawing.Point(267, 30)
        Me.Label_建築士事務所名_種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築士事務所名_種別.Name = "Label_建築士事務所名_種別"
        Me.Label_建築士事務所名_種別.Size = New System.Drawing.Size(77, 12)
        Me.Label_建築士事務所名_種別.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築士事務所名_種別.TabIndex = 0
        Me.Label_建築士事務所名_種別.Text = "建築士事務所"
        Me.Label_建築士事務所名_種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_建築士事務所名_種別
        '
        Me.ComboBox_建築士事務所名_種別.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_建築士事務所名_種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_建築士事務所名_種別.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_建築士事務所名_種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_建築士事務所名_種別.FormattingEnabled = True
        Me.ComboBox_建築士事務所名_種別.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_建築士事務所名_種別.Location = New System.Drawing.Point(205, 25)
        Me.ComboBox_建築士事務所名_種別.Name = "ComboBox_建築士事務所名_種別"
        Me.ComboBox_建築士事務所名_種別.Size = New System.Drawing.Size(60, 20)
        Me.ComboBox_建築士事務所名_種別.TabIndex = 0
        '
        'TextBox_建築士事務所名_登録番号
        '
        Me.TextBox_建築士事務所名_登録番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築士事務所名_登録番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築士事務所名_登録番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築士事務所名_登録番号.Location = New System.Drawing.Point(502, 26)
        Me.TextBox_建築士事務所名_登録番号.MaxLength = 20
        Me.TextBox_建築士事務所名_登録番号.MultiTextWidthB = 0
        Me.TextBox_建築士事務所名_登録番号.Name = "TextBox_建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_建築士事務所名_登録番号.TabIndex = 2
        '
        'Label_建築士事務所名
        '
        Me.Label_建築士事務所名.AutoSize = True
        Me.Label_建築士事務所名.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築士事務所名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築士事務所名.Name = "Label_建築士事務所名"
        Me.Label_建築士事務所名.Size = New System.Drawing.Size(105, 12)
        Me.Label_建築士事務所名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築士事務所名.TabIndex = 0
        Me.Label_建築士事務所名.Text = "ﾊ．建築士事務所名"
        Me.Label_建築士事務所名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築士事務所名_事務所名
        '
        Me.TextBox_建築士事務所名_事務所名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築士事務所名_事務所名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築士事務所名_事務所名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築士事務所名_事務所名.Location = New System.Drawing.Point(205, 50)
        Me.TextBox_建築士事務所名_事務所名.MaxLength = 100
        Me.TextBox_建築士事務所名_事務所名.MultiTextWidthB = 0
        Me.TextBox_建築士事務所名_事務所名.Name = "TextBox_建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_建築士事務所名_事務所名.TabIndex = 3
        '
        'Panel_電話番号
        '
        Me.Panel_電話番号.Controls.Add(Me.Label_TelCaution)
        Me.Panel_電話番号.Controls.Add(Me.TextBox_電話番号)
        Me.Panel_電話番号.Controls.Add(Me.Label_電話番号)
        Me.Panel_電話番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_電話番号.Location = New System.Drawing.Point(1, 249)
        Me.Panel_電話番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_電話番号.Name = "Panel_電話番号"
        Me.Panel_電話番号.Size = New System.Drawing.Size(710, 48)
        Me.Panel_電話番号.TabIndex = 5
        '
        'Label_TelCaution
        '
        Me.Label_TelCaution.AutoSize = True
        Me.Label_TelCaution.Location = New System.Drawing.Point(203, 28)
        Me.Label_TelCaution.Name = "Label_TelCaution"
        Me.Label_TelCaution.Size = New System.Drawing.Size(187, 12)
        Me.Label_TelCaution.TabIndex = 6
        Me.Label_TelCaution.Text = "※ XX-XXXX-XXXX と入力して下さい"
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_電話番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_電話番号.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_電話番号.MaxLength = 20
        Me.TextBox_電話番号.MultiTextWidthB = 0
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_電話番号.TabIndex = 0
        Me.TextBox_電話番号.Tag = ""
        '
        'Label_電話番号
        '
        Me.Label_電話番号.AutoSize = True
        Me.Label_電話番号.Location = New System.Drawing.Point(0, 6)
        Me.Label_電話番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_電話番号.Name = "Label_電話番号"
        Me.Label_電話番号.Size = New System.Drawing.Size(68, 12)
        Me.Label_電話番号.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_電話番号.TabIndex = 0
        Me.Label_電話番号.Text = "ﾍ．電話番号"
        Me.Label_電話番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_作成した設計図書
        '
        Me.Panel_作成した設計図書.Controls.Add(Me.TextBox_作成した設計図書)
        Me.Panel_作成した設計図書.Controls.Add(Me.Label_作成した設計図書)
        Me.Panel_作成した設計図書.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_作成した設計図書.Location = New System.Drawing.Point(1, 298)
        Me.Panel_作成した設計図書.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_作成した設計図書.Name = "Panel_作成した設計図書"
        Me.Panel_作成した設計図書.Size = New System.Drawing.Size(710, 24)
        Me.Panel_作成した設計図書.TabIndex = 6
        '
        'TextBox_作成した設計図書
        '
        Me.TextBox_作成した設計図書.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_作成した設計図書.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_作成した設計図書.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_作成した設計図書.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_作成した設計図書.MaxLength = 100
        Me.TextBox_作成した設計図書.MultiTextWidthB = 0
        Me.TextBox_作成した設計図書.Name = "TextBox_作成した設計図書"
        Me.TextBox_作成した設計図書.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_作成した設計図書.TabIndex = 0
        '
        'Label_作成した設計図書
        '
        Me.Label_作成した設計図書.AutoSize = True
        Me.Label_作成した設計図書.Location = New System.Drawing.Point(0, 6)
        Me.Label_作成した設計図書.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_作成した設計図書.Name = "Label_作成した設計図書"
        Me.Label_作成した設計図書.Size = New System.Drawing.Size(109, 12)
        Me.Label_作成した設計図書.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_作成した設計図書.TabIndex = 9
        Me.Label_作成した設計図書.Text = "ﾄ．作成した設計図書"
        Me.Label_作成した設計図書.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_郵便番号
        '
        Me.Panel_郵便番号.Controls.Add(Me.TextBox_郵便番号)
        Me.Panel_郵便番号.Controls.Add(Me.Button_郵便番号検索)
        Me.Panel_郵便番号.Controls.Add(Me.Button_住所検索)
        Me.Panel_郵便番号.Controls.Add(Me.Label_郵便番号)
        Me.Panel_郵便番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_郵便番号.Location = New System.Drawing.Point(1, 125)
        Me.Panel_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_郵便番号.Name = "Panel_郵便番号"
        Me.Panel_郵便番号.Size = New System.Drawing.Size(710, 24)
        Me.Panel_郵便番号.TabIndex = 3
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_郵便番号.Location = New System.Drawing.Point(205, 2)
        Me.TextBox_郵便番号.Mask = "000-0000"
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_郵便番号.TabIndex = 0
        '
        'Button_郵便番号検索
        '
        Me.Button_郵便番号検索.Location = New System.Drawing.Point(399, 1)
        Me.Button_郵便番号検索.Name = "Button_郵便番号検索"
        Me.Button_郵便番号検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_郵便番号検索.TabIndex = 2
        Me.Button_郵便番号検索.Text = "郵便番号検索"
        Me.Button_郵便番号検索.UseVisualStyleBackColor = True
        '
        'Button_住所検索
        '
        Me.Button_住所検索.Location = New System.Drawing.Point(307, 1)
        Me.Button_住所検索.Name = "Button_住所検索"
        Me.Button_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_住所検索.TabIndex = 1
        Me.Button_住所検索.Text = "住所検索"
        Me.Button_住所検索.UseVisualStyleBackColor = True
        '
        'Label_郵便番号
        '
        Me.Label_郵便番号.AutoSize = True
        Me.Label_郵便番号.Location = New System.Drawing.Point(0, 6)
        Me.Label_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_郵便番号.Name = "Label_郵便番号"
        Me.Label_郵便番号.Size = New System.Drawing.Size(68, 12)
        Me.Label_郵便番号.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_郵便番号.TabIndex = 0
        Me.Label_郵便番号.Text = "ﾆ．郵便番号"
        Me.Label_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_氏名
        '
        Me.Panel_氏名.Controls.Add(Me.Label_氏名)
        Me.Panel_氏名.Controls.Add(Me.TextBox_氏名)
        Me.Panel_氏名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_氏名.Location = New System.Drawing.Point(1, 26)
        Me.Panel_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_氏名.Name = "Panel_氏名"
        Me.Panel_氏名.Size = New System.Drawing.Size(710, 24)
        Me.Panel_氏名.TabIndex = 1
        '
        'Label_氏名
        '
        Me.Label_氏名.AutoSize = True
        Me.Label_氏名.Location = New System.Drawing.Point(0, 6)
        Me.Label_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名.Name = "Label_氏名"
        Me.Label_氏名.Size = New System.Drawing.Size(44, 12)
        Me.Label_氏名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名.TabIndex = 0
        Me.Label_氏名.Text = "ﾛ．氏名"
        Me.Label_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_氏名.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_氏名.MaxLength = 100
        Me.TextBox_氏名.MultiTextWidthB = 0
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_氏名.TabIndex = 0
        '
        'Panel_資格
        '
        Me.Panel_資格.Controls.Add(Me.Label_資格_登録番号2)
        Me.Panel_資格.Controls.Add(Me.Label_資格_登録番号1)
        Me.Panel_資格.Controls.Add(Me.ComboBox_資格_登録先)
        Me.Panel_資格.Controls.Add(Me.Label_資格_種別)
        Me.Panel_資格.Controls.Add(Me.ComboBox_資格_種別)
        Me.Panel_資格.Controls.Add(Me.TextBox_資格_登録番号)
        Me.Panel_資格.Controls.Add(Me.Label_資格)
        Me.Panel_資格.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_資格.Location = New System.Drawing.Point(1, 1)
        Me.Panel_資格.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_資格.Name = "Panel_資格"
        Me.Panel_資格.Size = New System.Drawing.Size(710, 24)
        Me.Panel_資格.TabIndex = 0
        '
        'Label_資格_登録番号2
        '
        Me.Label_資格_登録番号2.AutoSize = True
        Me.Label_資格_登録番号2.Location = New System.Drawing.Point(574, 7)
        Me.Label_資格_登録番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_資格_登録番号2.Name = "Label_資格_登録番号2"
        Me.Label_資格_登録番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_資格_登録番号2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_資格_登録番号2.TabIndex = 0
        Me.Label_資格_登録番号2.Text = "号"
        Me.Label_資格_登録番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_資格_登録番号1
        '
        Me.Label_資格_登録番号1.AutoSize = True
        Me.Label_資格_登録番号1.Location = New System.Drawing.Point(457, 7)
        Me.Label_資格_登録番号1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_資格_登録番号1.Name = "Label_資格_登録番号1"
        Me.Label_資格_登録番号1.Size = New System.Drawing.Size(41, 12)
        Me.Label_資格_登録番号1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_資格_登録番号1.TabIndex = 0
        Me.Label_資格_登録番号1.Text = "登録第"
        Me.Label_資格_登録番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_資格_登録先
        '
        Me.ComboBox_資格_登録先.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_資格_登録先.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_資格_登録先.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_資格_登録先.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_資格_登録先.FormattingEnabled = True
        Me.ComboBox_資格_登録先.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_資格_登録先.Location = New System.Drawing.Point(332, 2)
        Me.ComboBox_資格_登録先.Name = "ComboBox_資格_登録先"
        Me.ComboBox_資格_登録先.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_資格_登録先.TabIndex = 1
        '
        'Label_資格_種別
        '
        Me.Label_資格_種別.AutoSize = True
        Me.Label_資格_種別.Location = New System.Drawing.Point(267, 7)
        Me.Label_資格_種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_資格_種別.Name = "Label_資格_種別"
        Me.Label_資格_種別.Size = New System.Drawing.Size(41, 12)
        Me.Label_資格_種別.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_資格_種別.TabIndex = 0
        Me.Label_資格_種別.Text = "建築士"
        Me.Label_資格_種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_資格_種別
        '
        Me.ComboBox_資格_種別.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_資格_種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_資格_種別.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_資格_種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_資格_種別.FormattingEnabled = True
        Me.ComboBox_資格_種別.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_資格_種別.Location = New System.Drawing.Point(205, 2)
        Me.ComboBox_資格_種別.Name = "ComboBox_資格_種別"
        Me.ComboBox_資格_種別.Size = New System.Drawing.Size(60, 20)
        Me.ComboBox_資格_種別.TabIndex = 0
        '
        'TextBox_資格_登録番号
        '
        Me.TextBox_資格_登録番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_資格_登録番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_資格_登録番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_資格_登録番号.Location = New System.Drawing.Point(502, 3)
        Me.TextBox_資格_登録番号.MaxLength = 20
        Me.TextBox_資格_登録番号.MultiTextWidthB = 0
        Me.TextBox_資格_登録番号.Name = "TextBox_資格_登録番号"
        Me.TextBox_資格_登録番号.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_資格_登録番号.TabIndex = 2
        '
        'Label_資格
        '
        Me.Label_資格.AutoSize = True
        Me.Label_資格.Location = New System.Drawing.Point(0, 5)
        Me.Label_資格.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_資格.Name = "Label_資格"
        Me.Label_資格.Size = New System.Drawing.Size(44, 12)
        Me.Label_資格.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_資格.TabIndex = 0
        Me.Label_資格.Text = "ｲ．資格"
        Me.Label_資格.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_登録
        '
        Me.Button_登録.Location = New System.Drawing.Point(100, 0)
        Me.Button_登録.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_登録.Name = "Button_登録"
        Me.Button_登録.Size = New System.Drawing.Size(75, 22)
        Me.Button_登録.TabIndex = 2
        Me.Button_登録.Text = "登録"
        Me.Button_登録.UseVisualStyleBackColor = True
        '
        'Button_参照
        '
        Me.Button_参照.Location = New System.Drawing.Point(22, 0)
        Me.Button_参照.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_参照.Name = "Button_参照"
        Me.Button_参照.Size = New System.Drawing.Size(75, 22)
        Me.Button_参照.TabIndex = 1
        Me.Button_参照.Text = "参照"
        Me.Button_参照.UseVisualStyleBackColor = True
        '
        'Label_代理者_設計者
        '
        Me.Label_代理者_設計者.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_代理者_設計者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_代理者_設計者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_代理者_設計者.ForeColor = System.Drawing.Color.White
        Me.Label_代理者_設計者.Location = New System.Drawing.Point(0, 0)
        Me.Label_代理者_設計者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_代理者_設計者.Name = "Label_代理者_設計者"
        Me.Label_代理者_設計者.Size = New System.Drawing.Size(718, 25)
        Me.Label_代理者_設計者.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_代理者_設計者.TabIndex = 0
        Me.Label_代理者_設計者.Text = "　2．代理者_設計者"
        Me.Label_代理者_設計者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel_代理者
        '
        Me.FlowLayoutPanel_代理者.AutoSize = True
        Me.FlowLayoutPanel_代理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_代理者.Controls.Add(Me.CopyAndNoExactTableLayoutPanel)
        Me.FlowLayoutPanel_代理者.Controls.Add(Me.InputPanel)
        Me.FlowLayoutPanel_代理者.Controls.Add(Me.OtherInputFlowLayoutPanel)
        Me.FlowLayoutPanel_代理者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_代理者.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_代理者.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_代理者.Name = "FlowLayoutPanel_代理者"
        Me.FlowLayoutPanel_代理者.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_代理者.Size = New System.Drawing.Size(718, 419)
        Me.FlowLayoutPanel_代理者.TabIndex = 0
        Me.FlowLayoutPanel_代理者.WrapContents = False
        '
        'CopyAndNoExactTableLayoutPanel
        '
        Me.CopyAndNoExactTableLayoutPanel.ColumnCount = 3
        Me.CopyAndNoExactTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CopyAndNoExactTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.CopyAndNoExactTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 179.0!))
        Me.CopyAndNoExactTableLayoutPanel.Controls.Add(Me.CheckBox_未定, 1, 0)
        Me.CopyAndNoExactTableLayoutPanel.Controls.Add(Me.CopyFlowLayoutPanel, 0, 0)
        Me.CopyAndNoExactTableLayoutPanel.Controls.Add(Me.PanelHeaderMasterButton, 2, 0)
        Me.CopyAndNoExactTableLayoutPanel.Location = New System.Drawing.Point(3, 10)
        Me.CopyAndNoExactTableLayoutPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.CopyAndNoExactTableLayoutPanel.Name = "CopyAndNoExactTableLayoutPanel"
        Me.CopyAndNoExactTableLayoutPanel.RowCount = 1
        Me.CopyAndNoExactTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CopyAndNoExactTableLayoutPanel.Size = New System.Drawing.Size(707, 23)
        Me.CopyAndNoExactTableLayoutPanel.TabIndex = 0
        '
        'CheckBox_未定
        '
        Me.CheckBox_未定.AutoSize = True
        Me.CheckBox_未定.Location = New System.Drawing.Point(470, 3)
        Me.CheckBox_未定.Name = "CheckBox_未定"
        Me.CheckBox_未定.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_未定.TabIndex = 1
        Me.CheckBox_未定.Text = "未定"
        Me.CheckBox_未定.UseVisualStyleBackColor = True
        Me.CheckBox_未定.Visible = False
        '
        'CopyFlowLayoutPanel
        '
        Me.CopyFlowLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CopyFlowLayoutPanel.Controls.Add(Me.Button_代理者の内容を設計者にコピー)
        Me.CopyFlowLayoutPanel.Controls.Add(Me.Button_代表となる設計者の内容をコピー)
        Me.CopyFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CopyFlowLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.CopyFlowLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.CopyFlowLayoutPanel.Name = "CopyFlowLayoutPanel"
        Me.CopyFlowLayoutPanel.Size = New System.Drawing.Size(467, 23)
        Me.CopyFlowLayoutPanel.TabIndex = 0
        Me.CopyFlowLayoutPanel.WrapContents = False
        '
        'Button_代理者の内容を設計者にコピー
        '
        Me.Button_代理者の内容を設計者にコピー.AutoSize = True
        Me.Button_代理者の内容を設計者にコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_代理者の内容を設計者にコピー.Location = New System.Drawing.Point(3, 0)
        Me.Button_代理者の内容を設計者にコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_代理者の内容を設計者にコピー.Name = "Button_代理者の内容を設計者にコピー"
        Me.Button_代理者の内容を設計者にコピー.Size = New System.Drawing.Size(190, 22)
        Me.Button_代理者の内容を設計者にコピー.TabIndex = 1
        Me.Button_代理者の内容を設計者にコピー.Text = "「代理者」の内容を「設計者」にコピー"
        Me.Button_代理者の内容を設計者にコピー.UseVisualStyleBackColor = True
        '
        'Button_代表となる設計者の内容をコピー
        '
        Me.Button_代表となる設計者の内容をコピー.AutoSize = True
        Me.Button_代表となる設計者の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_代表となる設計者の内容をコピー.Location = New System.Drawing.Point(199, 0)
        Me.Button_代表となる設計者の内容をコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_代表となる設計者の内容をコピー.Name = "Button_代表となる設計者の内容をコピー"
        Me.Button_代表となる設計者の内容をコピー.Size = New System.Drawing.Size(184, 22)
        Me.Button_代表となる設計者の内容をコピー.TabIndex = 3
        Me.Button_代表となる設計者の内容をコピー.Text = "「代表となる設計者」の内容をコピー"
        Me.Button_代表となる設計者の内容をコピー.UseVisualStyleBackColor = True
        '
        'PanelHeaderMasterButton
        '
        Me.PanelHeaderMasterButton.Controls.Add(Me.Button_登録)
        Me.PanelHeaderMasterButton.Controls.Add(Me.Button_参照)
        Me.PanelHeaderMasterButton.Location = New System.Drawing.Point(528, 0)
        Me.PanelHeaderMasterButton.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelHeaderMasterButton.Name = "PanelHeaderMasterButton"
        Me.PanelHeaderMasterButton.Size = New System.Drawing.Size(179, 23)
        Me.PanelHeaderMasterButton.TabIndex = 2
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputPanel.Controls.Add(Me.TableLayoutPanel_代理者)
        Me.InputPanel.Location = New System.Drawing.Point(3, 43)
        Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(712, 323)
        Me.InputPanel.TabIndex = 1
        '
        'OtherInputFlowLayoutPanel
        '
        Me.OtherInputFlowLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OtherInputFlowLayoutPanel.Controls.Add(Me.Button_その他の設計者を入力)
        Me.OtherInputFlowLayoutPanel.Location = New System.Drawing.Point(3, 376)
        Me.OtherInputFlowLayoutPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.OtherInputFlowLayoutPanel.Name = "OtherInputFlowLayoutPanel"
        Me.OtherInputFlowLayoutPanel.Size = New System.Drawing.Size(707, 23)
        Me.OtherInputFlowLayoutPanel.TabIndex = 3
        '
        'Button_その他の設計者を入力
        '
        Me.Button_その他の設計者を入力.AutoSize = True
        Me.Button_その他の設計者を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_その他の設計者を入力.Location = New System.Drawing.Point(3, 0)
        Me.Button_その他の設計者を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_その他の設計者を入力.Name = "Button_その他の設計者を入力"
        Me.Button_その他の設計者を入力.Size = New System.Drawing.Size(137, 22)
        Me.Button_その他の設計者を入力.TabIndex = 0
        Me.Button_その他の設計者を入力.Text = "「その他の設計者」を入力"
        Me.Button_その他の設計者を入力.UseVisualStyleBackColor = True
        '
        '入力フォーム_代理者_設計者
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_代理者)
        Me.Controls.Add(Me.Label_代理者_設計者)
        Me.Name = "入力フォーム_代理者_設計者"
        Me.Size = New System.Drawing.Size(718, 444)
        Me.TableLayoutPanel_代理者.ResumeLayout(False)
        Me.Panel_都道府県.ResumeLayout(False)
        Me.Panel_都道府県.PerformLayout()
        Me.Panel_建築士事務署名.ResumeLayout(False)
        Me.Panel_建築士事務署名.PerformLayout()
        Me.Panel_電話番号.ResumeLayout(False)
        Me.Panel_電話番号.PerformLayout()
        Me.Panel_作成した設計図書.ResumeLayout(False)
        Me.Panel_作成した設計図書.PerformLayout()
        Me.Panel_郵便番号.ResumeLayout(False)
        Me.Panel_郵便番号.PerformLayout()
        Me.Panel_氏名.ResumeLayout(False)
        Me.Panel_氏名.PerformLayout()
        Me.Panel_資格.ResumeLayout(False)
        Me.Panel_資格.PerformLayout()
        Me.FlowLayoutPanel_代理者.ResumeLayout(False)
        Me.FlowLayoutPanel_代理者.PerformLayout()
        Me.CopyAndNoExactTableLayoutPanel.ResumeLayout(False)
        Me.CopyAndNoExactTableLayoutPanel.PerformLayout()
        Me.CopyFlowLayoutPanel.ResumeLayout(False)
        Me.CopyFlowLayoutPanel.PerformLayout()
        Me.PanelHeaderMasterButton.ResumeLayout(False)
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.OtherInputFlowLayoutPanel.ResumeLayout(False)
        Me.OtherInputFlowLayoutPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel_代理者 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_所在地_番地 As JALMETRO.NormalTextBox
    Friend WithEvents TextBox_所在地_区町村 As JALMETRO.NormalTextBox
    Friend WithEvents TextBox_氏名 As JALMETRO.NormalTextBox
    Friend WithEvents Label_電話番号 As JALMETRO.NormalLabel
    Friend WithEvents Label_番地 As JALMETRO.NormalLabel
    Friend WithEvents Label_都道府県 As JALMETRO.NormalLabel
    Friend WithEvents Label_所在地 As JALMETRO.NormalLabel
    Friend WithEvents Label_郵便番号 As JALMETRO.NormalLabel
    Friend WithEvents Label_区町村 As JALMETRO.NormalLabel
    Friend WithEvents Panel_都道府県 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_所在地_市区郡 As JALMETRO.NormalTextBox
    Friend WithEvents ComboBox_所在地_都道府県 As JALMETRO.NormalComboBox
    Friend WithEvents Label_市区郡 As JALMETRO.NormalLabel
    Friend WithEvents Panel_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_郵便番号 As JALMETRO.NormalMaskedTextBox
    Friend WithEvents Button_郵便番号検索 As JALMETRO.PostSearchButton
    Friend WithEvents Button_住所検索 As JALMETRO.AddressSearchButton
    Friend WithEvents Button_登録 As JALMETRO.NormalButton
    Friend WithEvents Button_参照 As JALMETRO.NormalButton
    Friend WithEvents Label_代理者_設計者 As JALMETRO.NormalLabel
    Friend WithEvents Label_氏名 As JALMETRO.NormalLabel
    Friend WithEvents Label_資格 As JALMETRO.NormalLabel
    Friend WithEvents Label_建築士事務所名 As JALMETRO.NormalLabel
    Friend WithEvents Panel_電話番号 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox_資格_種別 As JALMETRO.NormalComboBox
    Friend WithEvents Panel_資格 As System.Windows.Forms.Panel
    Friend WithEvents Panel_建築士事務署名 As System.Windows.Forms.Panel
    Friend WithEvents Label_資格_種別 As JALMETRO.NormalLabel
    Friend WithEvents ComboBox_資格_登録先 As JALMETRO.NormalComboBox
    Friend WithEvents Label_資格_登録番号1 As JALMETRO.NormalLabel
    Friend WithEvents Label_資格_登録番号2 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_資格_登録番号 As JALMETRO.NormalTextBox
    Friend WithEvents TextBox_建築士事務所名_事務所名 As JALMETRO.NormalTextBox
    Friend WithEvents Label_建築士事務所名_登録番号2 As JALMETRO.NormalLabel
    Friend WithEvents Label_建築士事務所名_登録番号1 As JALMETRO.NormalLabel
    Friend WithEvents ComboBox_建築士事務所名_登録先 As JALMETRO.NormalComboBox
    Friend WithEvents Label_建築士事務所名_種別 As JALMETRO.NormalLabel
    Friend WithEvents ComboBox_建築士事務所名_種別 As JALMETRO.NormalComboBox
    Friend WithEvents TextBox_建築士事務所名_登録番号 As JALMETRO.NormalTextBox
    Friend WithEvents FlowLayoutPanel_代理者 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents TextBox_作成した設計図書 As JALMETRO.NormalTextBox
    Friend WithEvents Label_作成した設計図書 As JALMETRO.NormalLabel
    Friend WithEvents Button_その他の設計者を入力 As JALMETRO.NormalButton
    Friend WithEvents CopyFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents OtherInputFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_代理者の内容を設計者にコピー As JALMETRO.NormalButton
    Friend WithEvents Button_代表となる設計者の内容をコピー As JALMETRO.NormalButton
    Friend WithEvents TextBox_電話番号 As JALMETRO.TelNumberTextBox
    Friend WithEvents Panel_氏名 As System.Windows.Forms.Panel
    Friend WithEvents Panel_作成した設計図書 As System.Windows.Forms.Panel
    Friend WithEvents Label_TelCaution As System.Windows.Forms.Label
    Friend WithEvents CopyAndNoExactTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelHeaderMasterButton As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_未定 As JALMETRO.NormalCheckBox

End Class
