<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_計画書_第二面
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabPage_その他の設計者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_その他の設計者 = New JALMETRO.入力フォーム_その他の設計者()
        Me.TabPage_他の建築主 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の建築主 = New JALMETRO.入力フォーム_他の建築主()
        Me.TabPage_建築主等の概要 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New JALMETRO.NormalButton()
        Me.FlowLayoutPanel_建築主等の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.入力フォーム_建築主 = New JALMETRO.入力フォーム_建築主()
        Me.入力フォーム_代理者 = New JALMETRO.入力フォーム_代理者_設計者()
        Me.入力フォーム_設計者 = New JALMETRO.入力フォーム_代理者_設計者()
        Me.Panel_確認の申請 = New System.Windows.Forms.Panel()
        Me.ComboBox_選択機関 = New JALMETRO.NormalComboBox()
        Me.CheckBox_当機関に申請 = New JALMETRO.NormalCheckBox()
        Me.Label_判定機関 = New JALMETRO.NormalLabel()
        Me.Textbox_判定機関 = New JALMETRO.NormalTextBox()
        Me.RadioButton_確認の申請_未申請 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_確認の申請_申請済 = New System.Windows.Forms.RadioButton()
        Me.Label_確認の申請 = New JALMETRO.NormalLabel()
        Me.Panel_備考 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_備考 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_建築物の名称又は工事名_備考 = New System.Windows.Forms.Panel()
        Me.TextBox_備考_備考 = New JALMETRO.NormalTextBox()
        Me.Label_備考_備考 = New JALMETRO.NormalLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_備考_建築物の名称 = New JALMETRO.NormalLabel()
        Me.TextBox_備考_建築物の名称 = New JALMETRO.NormalTextBox()
        Me.Label_備考 = New JALMETRO.NormalLabel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_その他の設計者.SuspendLayout()
        Me.TabPage_他の建築主.SuspendLayout()
        Me.TabPage_建築主等の概要.SuspendLayout()
        Me.FlowLayoutPanel_建築主等の概要.SuspendLayout()
        Me.Panel_確認の申請.SuspendLayout()
        Me.Panel_備考.SuspendLayout()
        Me.TableLayoutPanel_備考.SuspendLayout()
        Me.Panel_建築物の名称又は工事名_備考.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage_その他の設計者
        '
        Me.TabPage_その他の設計者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_その他の設計者.Controls.Add(Me.入力フォーム_その他の設計者)
        Me.TabPage_その他の設計者.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_その他の設計者.Name = "TabPage_その他の設計者"
        Me.TabPage_その他の設計者.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_その他の設計者.TabIndex = 2
        Me.TabPage_その他の設計者.Text = "その他の設計者"
        '
        '入力フォーム_その他の設計者
        '
        Me.入力フォーム_その他の設計者.ClearVisible = True
        Me.入力フォーム_その他の設計者.CurrentIndex = 0
        Me.入力フォーム_その他の設計者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_その他の設計者.EndNumber = 99
        Me.入力フォーム_その他の設計者.FormName = "その他の設計者"
        Me.入力フォーム_その他の設計者.IndexCount = 10
        Me.入力フォーム_その他の設計者.IndexSize = 10
        Me.入力フォーム_その他の設計者.InputInfo = False
        Me.入力フォーム_その他の設計者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_その他の設計者.Name = "入力フォーム_その他の設計者"
        Me.入力フォーム_その他の設計者.Size = New System.Drawing.Size(837, 599)
        Me.入力フォーム_その他の設計者.StartNumber = 2
        Me.入力フォーム_その他の設計者.TabIndex = 0
        Me.入力フォーム_その他の設計者.種別 = JALMETRO.入力フォーム_代理者_設計者.Enum_種別.設計者
        '
        'TabPage_他の建築主
        '
        Me.TabPage_他の建築主.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の建築主.Controls.Add(Me.入力フォーム_他の建築主)
        Me.TabPage_他の建築主.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_他の建築主.Name = "TabPage_他の建築主"
        Me.TabPage_他の建築主.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_他の建築主.TabIndex = 1
        Me.TabPage_他の建築主.Text = "他の建築主"
        '
        '入力フォーム_他の建築主
        '
        Me.入力フォーム_他の建築主.ClearVisible = True
        Me.入力フォーム_他の建築主.CurrentIndex = 0
        Me.入力フォーム_他の建築主.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の建築主.EndNumber = 99
        Me.入力フォーム_他の建築主.FormName = "他の建築主"
        Me.入力フォーム_他の建築主.IndexCount = 10
        Me.入力フォーム_他の建築主.IndexSize = 10
        Me.入力フォーム_他の建築主.InputInfo = False
        Me.入力フォーム_他の建築主.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の建築主.Name = "入力フォーム_他の建築主"
        Me.入力フォーム_他の建築主.Size = New System.Drawing.Size(837, 599)
        Me.入力フォーム_他の建築主.StartNumber = 2
        Me.入力フォーム_他の建築主.TabIndex = 0
        Me.入力フォーム_他の建築主.種別 = JALMETRO.入力フォーム_建築主.Enum_種別.建築主
        '
        'TabPage_建築主等の概要
        '
        Me.TabPage_建築主等の概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_建築主等の概要.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_建築主等の概要.Controls.Add(Me.FlowLayoutPanel_建築主等の概要)
        Me.TabPage_建築主等の概要.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_建築主等の概要.Name = "TabPage_建築主等の概要"
        Me.TabPage_建築主等の概要.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_建築主等の概要.TabIndex = 0
        Me.TabPage_建築主等の概要.Text = "建築主等の概要"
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
        'FlowLayoutPanel_建築主等の概要
        '
        Me.FlowLayoutPanel_建築主等の概要.AutoScroll = True
        Me.FlowLayoutPanel_建築主等の概要.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_建築主)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_代理者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_設計者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Panel_確認の申請)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Panel_備考)
        Me.FlowLayoutPanel_建築主等の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築主等の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築主等の概要.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_建築主等の概要.Name = "FlowLayoutPanel_建築主等の概要"
        Me.FlowLayoutPanel_建築主等の概要.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_建築主等の概要.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_建築主等の概要.TabIndex = 0
        Me.FlowLayoutPanel_建築主等の概要.WrapContents = False
        '
        '入力フォーム_建築主
        '
        Me.入力フォーム_建築主.AutoSize = True
        Me.入力フォーム_建築主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築主.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_建築主.InputInfo = False
        Me.入力フォーム_建築主.Location = New System.Drawing.Point(13, 13)
        Me.入力フォーム_建築主.Name = "入力フォーム_建築主"
        Me.入力フォーム_建築主.Size = New System.Drawing.Size(718, 440)
        Me.入力フォーム_建築主.TabIndex = 1
        Me.入力フォーム_建築主.番号 = Nothing
        Me.入力フォーム_建築主.種別 = JALMETRO.入力フォーム_建築主.Enum_種別.建築主
        '
        '入力フォーム_代理者
        '
        Me.入力フォーム_代理者.AutoSize = True
        Me.入力フォーム_代理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_代理者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_代理者.InputInfo = False
        Me.入力フォーム_代理者.Location = New System.Drawing.Point(13, 459)
        Me.入力フォーム_代理者.Name = "入力フォーム_代理者"
        Me.入力フォーム_代理者.Size = New System.Drawing.Size(718, 386)
        Me.入力フォーム_代理者.TabIndex = 2
        Me.入力フォーム_代理者.番号 = Nothing
        Me.入力フォーム_代理者.種別 = JALMETRO.入力フォーム_代理者_設計者.Enum_種別.代理者
        '
        '入力フォーム_設計者
        '
        Me.入力フォーム_設計者.AutoSize = True
        Me.入力フォーム_設計者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_設計者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_設計者.InputInfo = False
        Me.入力フォーム_設計者.Location = New System.Drawing.Point(13, 851)
        Me.入力フォーム_設計者.Name = "入力フォーム_設計者"
        Me.入力フォーム_設計者.Size = New System.Drawing.Size(718, 444)
        Me.入力フォーム_設計者.TabIndex = 3
        Me.入力フォーム_設計者.番号 = Nothing
        Me.入力フォーム_設計者.種別 = JALMETRO.入力フォーム_代理者_設計者.Enum_種別.設計者
        '
        'Panel_確認の申請
        '
        Me.Panel_確認の申請.Controls.Add(Me.ComboBox_選択機関)
        Me.Panel_確認の申請.Controls.Add(Me.CheckBox_当機関に申請)
        Me.Panel_確認の申請.Controls.Add(Me.Label_判定機関)
        Me.Panel_確認の申請.Controls.Add(Me.Textbox_判定機関)
        Me.Panel_確認の申請.Controls.Add(Me.RadioButton_確認の申請_未申請)
        Me.Panel_確認の申請.Controls.Add(Me.RadioButton_確認の申請_申請済)
        Me.Panel_確認の申請.Controls.Add(Me.Label_確認の申請)
        Me.Panel_確認の申請.Location = New System.Drawing.Point(13, 1301)
        Me.Panel_確認の申請.Name = "Panel_確認の申請"
        Me.Panel_確認の申請.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Panel_確認の申請.Size = New System.Drawing.Size(711, 122)
        Me.Panel_確認の申請.TabIndex = 7
        '
        'ComboBox_選択機関
        '
        Me.ComboBox_選択機関.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_選択機関.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_選択機関.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_選択機関.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_選択機関.FormattingEnabled = True
        Me.ComboBox_選択機関.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_選択機関.Location = New System.Drawing.Point(399, 43)
        Me.ComboBox_選択機関.MaxLength = 50
        Me.ComboBox_選択機関.Name = "ComboBox_選択機関"
        Me.ComboBox_選択機関.Size = New System.Drawing.Size(120, 20)
        Me.ComboBox_選択機関.TabIndex = 4
        '
        'CheckBox_当機関に申請
        '
        Me.CheckBox_当機関に申請.AutoSize = True
        Me.CheckBox_当機関に申請.Enabled = False
        Me.CheckBox_当機関に申請.Location = New System.Drawing.Point(300, 45)
        Me.CheckBox_当機関に申請.Name = "CheckBox_当機関に申請"
        Me.CheckBox_当機関に申請.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox_当機関に申請.TabIndex = 3
        Me.CheckBox_当機関に申請.Text = "当機関に申請"
        Me.CheckBox_当機関に申請.UseVisualStyleBackColor = True
        '
        'Label_判定機関
        '
        Me.Label_判定機関.AutoSize = True
        Me.Label_判定機関.Location = New System.Drawing.Point(35, 83)
        Me.Label_判定機関.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_判定機関.Name = "Label_判定機関"
        Me.Label_判定機関.Size = New System.Drawing.Size(53, 12)
        Me.Label_判定機関.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_判定機関.TabIndex = 0
        Me.Label_判定機関.Text = "判定機関"
        Me.Label_判定機関.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Textbox_判定機関
        '
        Me.Textbox_判定機関.Enabled = False
        Me.Textbox_判定機関.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.Textbox_判定機関.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Textbox_判定機関.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Textbox_判定機関.Location = New System.Drawing.Point(104, 80)
        Me.Textbox_判定機関.MaxLength = 100
        Me.Textbox_判定機関.MultiTextWidthB = 0
        Me.Textbox_判定機関.Name = "Textbox_判定機関"
        Me.Textbox_判定機関.Size = New System.Drawing.Size(550, 19)
        Me.Textbox_判定機関.TabIndex = 5
        '
        'RadioButton_確認の申請_未申請
        '
        Me.RadioButton_確認の申請_未申請.AutoSize = True
        Me.RadioButton_確認の申請_未申請.Location = New System.Drawing.Point(200, 45)
        Me.RadioButton_確認の申請_未申請.Name = "RadioButton_確認の申請_未申請"
        Me.RadioButton_確認の申請_未申請.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton_確認の申請_未申請.TabIndex = 2
        Me.RadioButton_確認の申請_未申請.TabStop = True
        Me.RadioButton_確認の申請_未申請.Text = "未申請"
        Me.RadioButton_確認の申請_未申請.UseVisualStyleBackColor = True
        '
        'RadioButton_確認の申請_申請済
        '
        Me.RadioButton_確認の申請_申請済.AutoSize = True
        Me.RadioButton_確認の申請_申請済.Location = New System.Drawing.Point(105, 45)
        Me.RadioButton_確認の申請_申請済.Name = "RadioButton_確認の申請_申請済"
        Me.RadioButton_確認の申請_申請済.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton_確認の申請_申請済.TabIndex = 1
        Me.RadioButton_確認の申請_申請済.TabStop = True
        Me.RadioButton_確認の申請_申請済.Text = "申請済"
        Me.RadioButton_確認の申請_申請済.UseVisualStyleBackColor = True
        '
        'Label_確認の申請
        '
        Me.Label_確認の申請.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_確認の申請.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_確認の申請.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_確認の申請.ForeColor = System.Drawing.Color.White
        Me.Label_確認の申請.Location = New System.Drawing.Point(0, 0)
        Me.Label_確認の申請.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認の申請.Name = "Label_確認の申請"
        Me.Label_確認の申請.Size = New System.Drawing.Size(711, 25)
        Me.Label_確認の申請.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_確認の申請.TabIndex = 0
        Me.Label_確認の申請.Text = "　4．確認の申請"
        Me.Label_確認の申請.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_備考
        '
        Me.Panel_備考.Controls.Add(Me.TableLayoutPanel_備考)
        Me.Panel_備考.Controls.Add(Me.Label_備考)
        Me.Panel_備考.Location = New System.Drawing.Point(13, 1429)
        Me.Panel_備考.Name = "Panel_備考"
        Me.Panel_備考.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Panel_備考.Size = New System.Drawing.Size(711, 258)
        Me.Panel_備考.TabIndex = 8
        '
        'TableLayoutPanel_備考
        '
        Me.TableLayoutPanel_備考.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_備考.ColumnCount = 1
        Me.TableLayoutPanel_備考.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_備考.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_備考.Controls.Add(Me.Panel_建築物の名称又は工事名_備考, 0, 1)
        Me.TableLayoutPanel_備考.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel_備考.Location = New System.Drawing.Point(3, 40)
        Me.TableLayoutPanel_備考.Name = "TableLayoutPanel_備考"
        Me.TableLayoutPanel_備考.RowCount = 3
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_備考.Size = New System.Drawing.Size(683, 175)
        Me.TableLayoutPanel_備考.TabIndex = 1
        '
        'Panel_建築物の名称又は工事名_備考
        '
        Me.Panel_建築物の名称又は工事名_備考.Controls.Add(Me.TextBox_備考_備考)
        Me.Panel_建築物の名称又は工事名_備考.Controls.Add(Me.Label_備考_備考)
        Me.Panel_建築物の名称又は工事名_備考.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の名称又は工事名_備考.Location = New System.Drawing.Point(1, 26)
        Me.Panel_建築物の名称又は工事名_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の名称又は工事名_備考.Name = "Panel_建築物の名称又は工事名_備考"
        Me.TableLayoutPanel_備考.SetRowSpan(Me.Panel_建築物の名称又は工事名_備考, 2)
        Me.Panel_建築物の名称又は工事名_備考.Size = New System.Drawing.Size(681, 148)
        Me.Panel_建築物の名称又は工事名_備考.TabIndex = 1
        '
        'TextBox_備考_備考
        '
        Me.TextBox_備考_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考_備考.Location = New System.Drawing.Point(35, 22)
        Me.TextBox_備考_備考.MaxLength = 900
        Me.TextBox_備考_備考.Multiline = True
        Me.TextBox_備考_備考.MultiTextWidthB = 106
        Me.TextBox_備考_備考.Name = "TextBox_備考_備考"
        Me.TextBox_備考_備考.Size = New System.Drawing.Size(615, 117)
        Me.TextBox_備考_備考.TabIndex = 0
        '
        'Label_備考_備考
        '
        Me.Label_備考_備考.AutoSize = True
        Me.Label_備考_備考.Location = New System.Drawing.Point(15, 7)
        Me.Label_備考_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_備考.Name = "Label_備考_備考"
        Me.Label_備考_備考.Size = New System.Drawing.Size(29, 12)
        Me.Label_備考_備考.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_備考.TabIndex = 3
        Me.Label_備考_備考.Text = "備考"
        Me.Label_備考_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label_備考_建築物の名称)
        Me.Panel1.Controls.Add(Me.TextBox_備考_建築物の名称)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(681, 24)
        Me.Panel1.TabIndex = 0
        '
        'Label_備考_建築物の名称
        '
        Me.Label_備考_建築物の名称.AutoSize = True
        Me.Label_備考_建築物の名称.Location = New System.Drawing.Point(15, 6)
        Me.Label_備考_建築物の名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_建築物の名称.Name = "Label_備考_建築物の名称"
        Me.Label_備考_建築物の名称.Size = New System.Drawing.Size(75, 12)
        Me.Label_備考_建築物の名称.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_建築物の名称.TabIndex = 2
        Me.Label_備考_建築物の名称.Text = "建築物の名称"
        Me.Label_備考_建築物の名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考_建築物の名称
        '
        Me.TextBox_備考_建築物の名称.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考_建築物の名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考_建築物の名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考_建築物の名称.Location = New System.Drawing.Point(100, 3)
        Me.TextBox_備考_建築物の名称.MaxLength = 100
        Me.TextBox_備考_建築物の名称.MultiTextWidthB = 0
        Me.TextBox_備考_建築物の名称.Name = "TextBox_備考_建築物の名称"
        Me.TextBox_備考_建築物の名称.Size = New System.Drawing.Size(550, 19)
        Me.TextBox_備考_建築物の名称.TabIndex = 0
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(0, 0)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(711, 25)
        Me.Label_備考.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 0
        Me.Label_備考.Text = "　5．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_建築主等の概要)
        Me.TabControl.Controls.Add(Me.TabPage_他の建築主)
        Me.TabControl.Controls.Add(Me.TabPage_その他の設計者)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        '申請書作成画面_計画書_第二面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_計画書_第二面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabPage_その他の設計者.ResumeLayout(False)
        Me.TabPage_他の建築主.ResumeLayout(False)
        Me.TabPage_建築主等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_建築主等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_建築主等の概要.PerformLayout()
        Me.Panel_確認の申請.ResumeLayout(False)
        Me.Panel_確認の申請.PerformLayout()
        Me.Panel_備考.ResumeLayout(False)
        Me.TableLayoutPanel_備考.ResumeLayout(False)
        Me.Panel_建築物の名称又は工事名_備考.ResumeLayout(False)
        Me.Panel_建築物の名称又は工事名_備考.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage_その他の設計者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_その他の設計者 As JALMETRO.入力フォーム_その他の設計者
    Friend WithEvents TabPage_他の建築主 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の建築主 As JALMETRO.入力フォーム_他の建築主
    Friend WithEvents TabPage_建築主等の概要 As System.Windows.Forms.TabPage
    Friend WithEvents Button_プレビュー As JALMETRO.NormalButton
    Friend WithEvents FlowLayoutPanel_建築主等の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 入力フォーム_建築主 As JALMETRO.入力フォーム_建築主
    Friend WithEvents 入力フォーム_代理者 As JALMETRO.入力フォーム_代理者_設計者
    Friend WithEvents 入力フォーム_設計者 As JALMETRO.入力フォーム_代理者_設計者
    Friend WithEvents Panel_確認の申請 As System.Windows.Forms.Panel
    Friend WithEvents Label_判定機関 As JALMETRO.NormalLabel
    Friend WithEvents Textbox_判定機関 As JALMETRO.NormalTextBox
    Friend WithEvents RadioButton_確認の申請_未申請 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_確認の申請_申請済 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_確認の申請 As JALMETRO.NormalLabel
    Friend WithEvents Panel_備考 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_備考 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_建築物の名称又は工事名_備考 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_備考_備考 As JALMETRO.NormalTextBox
    Friend WithEvents Label_備考_備考 As JALMETRO.NormalLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_備考_建築物の名称 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_備考_建築物の名称 As JALMETRO.NormalTextBox
    Friend WithEvents Label_備考 As JALMETRO.NormalLabel
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents CheckBox_当機関に申請 As JALMETRO.NormalCheckBox
    Friend WithEvents ComboBox_選択機関 As JALMETRO.NormalComboBox

End Class
