<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_委任状
    Inherits JALMETRO.MasterUserControl

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    Me.InputPanel = New System.Windows.Forms.Panel
    Me.TableLayoutPanel_委任状 = New System.Windows.Forms.TableLayoutPanel
    Me.Panel_敷地の地名地番 = New System.Windows.Forms.Panel
    Me.Label_敷地の地名地番 = New JALMETRO.NormalLabel
    Me.TextBox_敷地の地名地番 = New JALMETRO.NormalTextBox
    Me.Panel_建築物等の名称 = New System.Windows.Forms.Panel
    Me.Label_建築物の名称 = New JALMETRO.NormalLabel
    Me.TextBox_建築物の名称 = New JALMETRO.NormalTextBox
    Me.Panel_委任者 = New System.Windows.Forms.Panel
    Me.Label_委任者 = New JALMETRO.NormalLabel
    Me.Label_委任者_氏名 = New JALMETRO.NormalLabel
    Me.Label_委任者_住所 = New JALMETRO.NormalLabel
    Me.JapaneseCalendarControl_委任者_日付 = New JALMETRO.JapaneseCalendarControl
    Me.Label_委任者_日付 = New JALMETRO.NormalLabel
    Me.TextBox_委任者_住所 = New JALMETRO.NormalTextBox
    Me.TextBox_委任者_氏名 = New JALMETRO.NormalTextBox
    Me.Panel_委任先 = New System.Windows.Forms.Panel
    Me.Label_委任先 = New JALMETRO.NormalLabel
    Me.Label_委任先_氏名 = New JALMETRO.NormalLabel
    Me.Label_委任先_住所 = New JALMETRO.NormalLabel
    Me.Label_委任先_会社名 = New JALMETRO.NormalLabel
    Me.TextBox_委任先_氏名 = New JALMETRO.NormalTextBox
    Me.TextBox_委任先_住所 = New JALMETRO.NormalTextBox
    Me.TextBox_委任先_会社名 = New JALMETRO.NormalTextBox
    Me.Panel_申請書の代理者の内容をコピー = New System.Windows.Forms.Panel
    Me.Button_申請書の代理者の内容をコピー = New JALMETRO.NormalButton
    Me.Panel_申請書の建築主等の内容をコピー = New System.Windows.Forms.Panel
    Me.Button_申請書の建築主の内容をコピー = New JALMETRO.NormalButton
    Me.Panel_申請書の建築物の名称をコピー = New System.Windows.Forms.Panel
    Me.Button_申請書の建築物の名称をコピー = New JALMETRO.NormalButton
    Me.Panel_申請書の地名地番の内容をコピー = New System.Windows.Forms.Panel
    Me.Button_申請書の地名地番の内容をコピー = New JALMETRO.NormalButton
    Me.Panel_委任する業務 = New System.Windows.Forms.Panel
    Me.CheckBox_委任する業務_その他 = New JALMETRO.NormalCheckBox
    Me.CheckBox_委任する業務_軽微変更該当証明申請業務 = New JALMETRO.NormalCheckBox
    Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて = New JALMETRO.NormalCheckBox
    Me.TextBox_委任する業務_その他 = New JALMETRO.NormalTextBox
    Me.Label_委任する業務 = New JALMETRO.NormalLabel
    Me.ClearButton = New JALMETRO.NormalButton
    Me.FlowLayoutPanel_委任状 = New System.Windows.Forms.FlowLayoutPanel
    Me.Panel_Button = New System.Windows.Forms.Panel
    Me.Button_その他の委任者を入力 = New JALMETRO.NormalButton
    Me.InputPanel.SuspendLayout()
    Me.TableLayoutPanel_委任状.SuspendLayout()
    Me.Panel_敷地の地名地番.SuspendLayout()
    Me.Panel_建築物等の名称.SuspendLayout()
    Me.Panel_委任者.SuspendLayout()
    Me.Panel_委任先.SuspendLayout()
    Me.Panel_申請書の代理者の内容をコピー.SuspendLayout()
    Me.Panel_申請書の建築主等の内容をコピー.SuspendLayout()
    Me.Panel_申請書の建築物の名称をコピー.SuspendLayout()
    Me.Panel_申請書の地名地番の内容をコピー.SuspendLayout()
    Me.Panel_委任する業務.SuspendLayout()
    Me.FlowLayoutPanel_委任状.SuspendLayout()
    Me.Panel_Button.SuspendLayout()
    Me.SuspendLayout()
    '
    'InputPanel
    '
    Me.InputPanel.AutoSize = True
    Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.InputPanel.Controls.Add(Me.TableLayoutPanel_委任状)
    Me.InputPanel.Location = New System.Drawing.Point(3, 55)
    Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
    Me.InputPanel.Name = "InputPanel"
    Me.InputPanel.Size = New System.Drawing.Size(807, 514)
    Me.InputPanel.TabIndex = 0
    '
    'TableLayoutPanel_委任状
    '
    Me.TableLayoutPanel_委任状.AutoSize = True
    Me.TableLayoutPanel_委任状.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
    Me.TableLayoutPanel_委任状.ColumnCount = 2
    Me.TableLayoutPanel_委任状.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 610.0!))
    Me.TableLayoutPanel_委任状.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 191.0!))
    Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_敷地の地名地番, 0, 2)
    Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_建築物等の名称, 0, 1)
    Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_委任者, 0, 4)
    Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_委任先, 0, 3)
    Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_申請書の代理者の内容をコピー, 1, 3)
    Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_申請書の建築主等の内容をコピー, 1, 4)
    Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_申請書の建築物の名称をコピー, 1, 1)
    Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_申請書の地名地番の内容をコピー, 1, 2)
    Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_委任する業務, 0, 0)
    Me.TableLayoutPanel_委任状.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel_委任状.Name = "TableLayoutPanel_委任状"
    Me.TableLayoutPanel_委任状.RowCount = 5
    Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
    Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
    Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
    Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
    Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
    Me.TableLayoutPanel_委任状.Size = New System.Drawing.Size(804, 511)
    Me.TableLayoutPanel_委任状.TabIndex = 1
    '
    'Panel_敷地の地名地番
    '
    Me.Panel_敷地の地名地番.Controls.Add(Me.Label_敷地の地名地番)
    Me.Panel_敷地の地名地番.Controls.Add(Me.TextBox_敷地の地名地番)
    Me.Panel_敷地の地名地番.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel_敷地の地名地番.Location = New System.Drawing.Point(1, 153)
    Me.Panel_敷地の地名地番.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel_敷地の地名地番.Name = "Panel_敷地の地名地番"
    Me.Panel_敷地の地名地番.Size = New System.Drawing.Size(610, 75)
    Me.Panel_敷地の地名地番.TabIndex = 3
    '
    'Label_敷地の地名地番
    '
    Me.Label_敷地の地名地番.AutoSize = True
    Me.Label_敷地の地名地番.Location = New System.Drawing.Point(16, 31)
    Me.Label_敷地の地名地番.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_敷地の地名地番.Name = "Label_敷地の地名地番"
    Me.Label_敷地の地名地番.Size = New System.Drawing.Size(87, 12)
    Me.Label_敷地の地名地番.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_敷地の地名地番.TabIndex = 0
    Me.Label_敷地の地名地番.Text = "敷地の地名地番"
    Me.Label_敷地の地名地番.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TextBox_敷地の地名地番
    '
    Me.TextBox_敷地の地名地番.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_敷地の地名地番.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.TextBox_敷地の地名地番.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.TextBox_敷地の地名地番.Location = New System.Drawing.Point(180, 4)
    Me.TextBox_敷地の地名地番.MaxLength = 254
    Me.TextBox_敷地の地名地番.Multiline = True
    Me.TextBox_敷地の地名地番.MultiTextWidthB = 68
    Me.TextBox_敷地の地名地番.Name = "TextBox_敷地の地名地番"
    Me.TextBox_敷地の地名地番.Size = New System.Drawing.Size(420, 67)
    Me.TextBox_敷地の地名地番.TabIndex = 0
    '
    'Panel_建築物等の名称
    '
    Me.Panel_建築物等の名称.Controls.Add(Me.Label_建築物の名称)
    Me.Panel_建築物等の名称.Controls.Add(Me.TextBox_建築物の名称)
    Me.Panel_建築物等の名称.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel_建築物等の名称.Location = New System.Drawing.Point(1, 92)
    Me.Panel_建築物等の名称.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel_建築物等の名称.Name = "Panel_建築物等の名称"
    Me.Panel_建築物等の名称.Size = New System.Drawing.Size(610, 60)
    Me.Panel_建築物等の名称.TabIndex = 1
    '
    'Label_建築物の名称
    '
    Me.Label_建築物の名称.AutoSize = True
    Me.Label_建築物の名称.Location = New System.Drawing.Point(16, 25)
    Me.Label_建築物の名称.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_建築物の名称.Name = "Label_建築物の名称"
    Me.Label_建築物の名称.Size = New System.Drawing.Size(75, 12)
    Me.Label_建築物の名称.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_建築物の名称.TabIndex = 0
    Me.Label_建築物の名称.Text = "建築物の名称"
    Me.Label_建築物の名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TextBox_建築物の名称
    '
    Me.TextBox_建築物の名称.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_建築物の名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.TextBox_建築物の名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.TextBox_建築物の名称.Location = New System.Drawing.Point(180, 10)
    Me.TextBox_建築物の名称.MaxLength = 100
    Me.TextBox_建築物の名称.Multiline = True
    Me.TextBox_建築物の名称.MultiTextWidthB = 68
    Me.TextBox_建築物の名称.Name = "TextBox_建築物の名称"
    Me.TextBox_建築物の名称.Size = New System.Drawing.Size(420, 43)
    Me.TextBox_建築物の名称.TabIndex = 0
    '
    'Panel_委任者
    '
    Me.Panel_委任者.Controls.Add(Me.Label_委任者)
    Me.Panel_委任者.Controls.Add(Me.Label_委任者_氏名)
    Me.Panel_委任者.Controls.Add(Me.Label_委任者_住所)
    Me.Panel_委任者.Controls.Add(Me.JapaneseCalendarControl_委任者_日付)
    Me.Panel_委任者.Controls.Add(Me.Label_委任者_日付)
    Me.Panel_委任者.Controls.Add(Me.TextBox_委任者_住所)
    Me.Panel_委任者.Controls.Add(Me.TextBox_委任者_氏名)
    Me.Panel_委任者.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel_委任者.Location = New System.Drawing.Point(1, 380)
    Me.Panel_委任者.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel_委任者.Name = "Panel_委任者"
    Me.Panel_委任者.Size = New System.Drawing.Size(610, 130)
    Me.Panel_委任者.TabIndex = 7
    '
    'Label_委任者
    '
    Me.Label_委任者.AutoSize = True
    Me.Label_委任者.Location = New System.Drawing.Point(16, 6)
    Me.Label_委任者.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_委任者.Name = "Label_委任者"
    Me.Label_委任者.Size = New System.Drawing.Size(41, 12)
    Me.Label_委任者.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_委任者.TabIndex = 0
    Me.Label_委任者.Text = "委任者"
    Me.Label_委任者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_委任者_氏名
    '
    Me.Label_委任者_氏名.AutoSize = True
    Me.Label_委任者_氏名.Location = New System.Drawing.Point(40, 102)
    Me.Label_委任者_氏名.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_委任者_氏名.Name = "Label_委任者_氏名"
    Me.Label_委任者_氏名.Size = New System.Drawing.Size(29, 12)
    Me.Label_委任者_氏名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_委任者_氏名.TabIndex = 11
    Me.Label_委任者_氏名.Text = "氏名"
    Me.Label_委任者_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_委任者_住所
    '
    Me.Label_委任者_住所.AutoSize = True
    Me.Label_委任者_住所.Location = New System.Drawing.Point(40, 53)
    Me.Label_委任者_住所.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_委任者_住所.Name = "Label_委任者_住所"
    Me.Label_委任者_住所.Size = New System.Drawing.Size(29, 12)
    Me.Label_委任者_住所.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_委任者_住所.TabIndex = 10
    Me.Label_委任者_住所.Text = "住所"
    Me.Label_委任者_住所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'JapaneseCalendarControl_委任者_日付
    '
    Me.JapaneseCalendarControl_委任者_日付.Location = New System.Drawing.Point(180, 21)
    Me.JapaneseCalendarControl_委任者_日付.Name = "JapaneseCalendarControl_委任者_日付"
    Me.JapaneseCalendarControl_委任者_日付.Size = New System.Drawing.Size(253, 19)
    Me.JapaneseCalendarControl_委任者_日付.TabIndex = 0
    '
    'Label_委任者_日付
    '
    Me.Label_委任者_日付.AutoSize = True
    Me.Label_委任者_日付.Location = New System.Drawing.Point(40, 28)
    Me.Label_委任者_日付.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_委任者_日付.Name = "Label_委任者_日付"
    Me.Label_委任者_日付.Size = New System.Drawing.Size(29, 12)
    Me.Label_委任者_日付.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_委任者_日付.TabIndex = 0
    Me.Label_委任者_日付.Text = "日付"
    Me.Label_委任者_日付.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TextBox_委任者_住所
    '
    Me.TextBox_委任者_住所.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_委任者_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.TextBox_委任者_住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.TextBox_委任者_住所.Location = New System.Drawing.Point(180, 50)
    Me.TextBox_委任者_住所.MaxLength = 200
    Me.TextBox_委任者_住所.Multiline = True
    Me.TextBox_委任者_住所.MultiTextWidthB = 68
    Me.TextBox_委任者_住所.Name = "TextBox_委任者_住所"
    Me.TextBox_委任者_住所.Size = New System.Drawing.Size(418, 43)
    Me.TextBox_委任者_住所.TabIndex = 1
    '
    'TextBox_委任者_氏名
    '
    Me.TextBox_委任者_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_委任者_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.TextBox_委任者_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.TextBox_委任者_氏名.Location = New System.Drawing.Point(180, 99)
    Me.TextBox_委任者_氏名.MaxLength = 100
    Me.TextBox_委任者_氏名.MultiTextWidthB = 0
    Me.TextBox_委任者_氏名.Name = "TextBox_委任者_氏名"
    Me.TextBox_委任者_氏名.Size = New System.Drawing.Size(418, 19)
    Me.TextBox_委任者_氏名.TabIndex = 2
    '
    'Panel_委任先
    '
    Me.Panel_委任先.Controls.Add(Me.Label_委任先)
    Me.Panel_委任先.Controls.Add(Me.Label_委任先_氏名)
    Me.Panel_委任先.Controls.Add(Me.Label_委任先_住所)
    Me.Panel_委任先.Controls.Add(Me.Label_委任先_会社名)
    Me.Panel_委任先.Controls.Add(Me.TextBox_委任先_氏名)
    Me.Panel_委任先.Controls.Add(Me.TextBox_委任先_住所)
    Me.Panel_委任先.Controls.Add(Me.TextBox_委任先_会社名)
    Me.Panel_委任先.Location = New System.Drawing.Point(1, 229)
    Me.Panel_委任先.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel_委任先.Name = "Panel_委任先"
    Me.Panel_委任先.Size = New System.Drawing.Size(610, 148)
    Me.Panel_委任先.TabIndex = 5
    '
    'Label_委任先
    '
    Me.Label_委任先.AutoSize = True
    Me.Label_委任先.Location = New System.Drawing.Point(16, 6)
    Me.Label_委任先.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_委任先.Name = "Label_委任先"
    Me.Label_委任先.Size = New System.Drawing.Size(41, 12)
    Me.Label_委任先.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_委任先.TabIndex = 0
    Me.Label_委任先.Text = "委任先"
    Me.Label_委任先.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_委任先_氏名
    '
    Me.Label_委任先_氏名.AutoSize = True
    Me.Label_委任先_氏名.Location = New System.Drawing.Point(40, 28)
    Me.Label_委任先_氏名.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_委任先_氏名.Name = "Label_委任先_氏名"
    Me.Label_委任先_氏名.Size = New System.Drawing.Size(29, 12)
    Me.Label_委任先_氏名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_委任先_氏名.TabIndex = 9
    Me.Label_委任先_氏名.Text = "氏名"
    Me.Label_委任先_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_委任先_住所
    '
    Me.Label_委任先_住所.AutoSize = True
    Me.Label_委任先_住所.Location = New System.Drawing.Point(40, 78)
    Me.Label_委任先_住所.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_委任先_住所.Name = "Label_委任先_住所"
    Me.Label_委任先_住所.Size = New System.Drawing.Size(29, 12)
    Me.Label_委任先_住所.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_委任先_住所.TabIndex = 0
    Me.Label_委任先_住所.Text = "住所"
    Me.Label_委任先_住所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_委任先_会社名
    '
    Me.Label_委任先_会社名.AutoSize = True
    Me.Label_委任先_会社名.Location = New System.Drawing.Point(40, 53)
    Me.Label_委任先_会社名.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_委任先_会社名.Name = "Label_委任先_会社名"
    Me.Label_委任先_会社名.Size = New System.Drawing.Size(41, 12)
    Me.Label_委任先_会社名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_委任先_会社名.TabIndex = 0
    Me.Label_委任先_会社名.Text = "会社名"
    Me.Label_委任先_会社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TextBox_委任先_氏名
    '
    Me.TextBox_委任先_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_委任先_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.TextBox_委任先_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.TextBox_委任先_氏名.Location = New System.Drawing.Point(180, 25)
    Me.TextBox_委任先_氏名.MaxLength = 100
    Me.TextBox_委任先_氏名.MultiTextWidthB = 0
    Me.TextBox_委任先_氏名.Name = "TextBox_委任先_氏名"
    Me.TextBox_委任先_氏名.Size = New System.Drawing.Size(325, 19)
    Me.TextBox_委任先_氏名.TabIndex = 0
    '
    'TextBox_委任先_住所
    '
    Me.TextBox_委任先_住所.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_委任先_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.TextBox_委任先_住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.TextBox_委任先_住所.Location = New System.Drawing.Point(180, 75)
    Me.TextBox_委任先_住所.MaxLength = 200
    Me.TextBox_委任先_住所.Multiline = True
    Me.TextBox_委任先_住所.MultiTextWidthB = 52
    Me.TextBox_委任先_住所.Name = "TextBox_委任先_住所"
    Me.TextBox_委任先_住所.Size = New System.Drawing.Size(325, 67)
    Me.TextBox_委任先_住所.TabIndex = 2
    '
    'TextBox_委任先_会社名
    '
    Me.TextBox_委任先_会社名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_委任先_会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.TextBox_委任先_会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.TextBox_委任先_会社名.Location = New System.Drawing.Point(180, 50)
    Me.TextBox_委任先_会社名.MaxLength = 100
    Me.TextBox_委任先_会社名.MultiTextWidthB = 0
    Me.TextBox_委任先_会社名.Name = "TextBox_委任先_会社名"
    Me.TextBox_委任先_会社名.Size = New System.Drawing.Size(325, 19)
    Me.TextBox_委任先_会社名.TabIndex = 1
    '
    'Panel_申請書の代理者の内容をコピー
    '
    Me.Panel_申請書の代理者の内容をコピー.Controls.Add(Me.Button_申請書の代理者の内容をコピー)
    Me.Panel_申請書の代理者の内容をコピー.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel_申請書の代理者の内容をコピー.Location = New System.Drawing.Point(612, 229)
    Me.Panel_申請書の代理者の内容をコピー.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel_申請書の代理者の内容をコピー.Name = "Panel_申請書の代理者の内容をコピー"
    Me.Panel_申請書の代理者の内容をコピー.Size = New System.Drawing.Size(191, 150)
    Me.Panel_申請書の代理者の内容をコピー.TabIndex = 6
    '
    'Button_申請書の代理者の内容をコピー
    '
    Me.Button_申請書の代理者の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.Button_申請書の代理者の内容をコピー.Location = New System.Drawing.Point(21, 50)
    Me.Button_申請書の代理者の内容をコピー.Name = "Button_申請書の代理者の内容をコピー"
    Me.Button_申請書の代理者の内容をコピー.Size = New System.Drawing.Size(150, 40)
    Me.Button_申請書の代理者の内容をコピー.TabIndex = 0
    Me.Button_申請書の代理者の内容をコピー.Text = "申請書の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「代理者」の内容をコピー"
    Me.Button_申請書の代理者の内容をコピー.UseVisualStyleBackColor = True
    '
    'Panel_申請書の建築主等の内容をコピー
    '
    Me.Panel_申請書の建築主等の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.Panel_申請書の建築主等の内容をコピー.Controls.Add(Me.Button_申請書の建築主の内容をコピー)
    Me.Panel_申請書の建築主等の内容をコピー.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel_申請書の建築主等の内容をコピー.Location = New System.Drawing.Point(612, 380)
    Me.Panel_申請書の建築主等の内容をコピー.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel_申請書の建築主等の内容をコピー.Name = "Panel_申請書の建築主等の内容をコピー"
    Me.Panel_申請書の建築主等の内容をコピー.Size = New System.Drawing.Size(191, 130)
    Me.Panel_申請書の建築主等の内容をコピー.TabIndex = 8
    '
    'Button_申請書の建築主の内容をコピー
    '
    Me.Button_申請書の建築主の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.Button_申請書の建築主の内容をコピー.Location = New System.Drawing.Point(21, 50)
    Me.Button_申請書の建築主の内容をコピー.Name = "Button_申請書の建築主の内容をコピー"
    Me.Button_申請書の建築主の内容をコピー.Size = New System.Drawing.Size(150, 40)
    Me.Button_申請書の建築主の内容をコピー.TabIndex = 0
    Me.Button_申請書の建築主の内容をコピー.Text = "申請書の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「建築主」の内容をコピー"
    Me.Button_申請書の建築主の内容をコピー.UseVisualStyleBackColor = True
    '
    'Panel_申請書の建築物の名称をコピー
    '
    Me.Panel_申請書の建築物の名称をコピー.Controls.Add(Me.Button_申請書の建築物の名称をコピー)
    Me.Panel_申請書の建築物の名称をコピー.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel_申請書の建築物の名称をコピー.Location = New System.Drawing.Point(612, 92)
    Me.Panel_申請書の建築物の名称をコピー.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel_申請書の建築物の名称をコピー.Name = "Panel_申請書の建築物の名称をコピー"
    Me.Panel_申請書の建築物の名称をコピー.Size = New System.Drawing.Size(191, 60)
    Me.Panel_申請書の建築物の名称をコピー.TabIndex = 2
    '
    'Button_申請書の建築物の名称をコピー
    '
    Me.Button_申請書の建築物の名称をコピー.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Button_申請書の建築物の名称をコピー.Location = New System.Drawing.Point(21, 11)
    Me.Button_申請書の建築物の名称をコピー.Name = "Button_申請書の建築物の名称をコピー"
    Me.Button_申請書の建築物の名称をコピー.Size = New System.Drawing.Size(150, 40)
    Me.Button_申請書の建築物の名称をコピー.TabIndex = 2
    Me.Button_申請書の建築物の名称をコピー.Text = "申請書の「建築物の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "名称」をコピー"
    Me.Button_申請書の建築物の名称をコピー.UseVisualStyleBackColor = True
    '
    'Panel_申請書の地名地番の内容をコピー
    '
    Me.Panel_申請書の地名地番の内容をコピー.Controls.Add(Me.Button_申請書の地名地番の内容をコピー)
    Me.Panel_申請書の地名地番の内容をコピー.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel_申請書の地名地番の内容をコピー.Location = New System.Drawing.Point(612, 153)
    Me.Panel_申請書の地名地番の内容をコピー.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel_申請書の地名地番の内容をコピー.Name = "Panel_申請書の地名地番の内容をコピー"
    Me.Panel_申請書の地名地番の内容をコピー.Size = New System.Drawing.Size(191, 75)
    Me.Panel_申請書の地名地番の内容をコピー.TabIndex = 4
    '
    'Button_申請書の地名地番の内容をコピー
    '
    Me.Button_申請書の地名地番の内容をコピー.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Button_申請書の地名地番の内容をコピー.Location = New System.Drawing.Point(21, 16)
    Me.Button_申請書の地名地番の内容をコピー.Name = "Button_申請書の地名地番の内容をコピー"
    Me.Button_申請書の地名地番の内容をコピー.Size = New System.Drawing.Size(150, 40)
    Me.Button_申請書の地名地番の内容をコピー.TabIndex = 4
    Me.Button_申請書の地名地番の内容をコピー.Text = "申請書の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「地名地番」の内容をコピー"
    Me.Button_申請書の地名地番の内容をコピー.UseVisualStyleBackColor = True
    '
    'Panel_委任する業務
    '
    Me.TableLayoutPanel_委任状.SetColumnSpan(Me.Panel_委任する業務, 2)
    Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_その他)
    Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_軽微変更該当証明申請業務)
    Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて)
    Me.Panel_委任する業務.Controls.Add(Me.TextBox_委任する業務_その他)
    Me.Panel_委任する業務.Controls.Add(Me.Label_委任する業務)
    Me.Panel_委任する業務.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel_委任する業務.Location = New System.Drawing.Point(1, 1)
    Me.Panel_委任する業務.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel_委任する業務.Name = "Panel_委任する業務"
    Me.Panel_委任する業務.Size = New System.Drawing.Size(802, 90)
    Me.Panel_委任する業務.TabIndex = 0
    '
    'CheckBox_委任する業務_その他
    '
    Me.CheckBox_委任する業務_その他.AutoSize = True
    Me.CheckBox_委任する業務_その他.Location = New System.Drawing.Point(180, 62)
    Me.CheckBox_委任する業務_その他.Name = "CheckBox_委任する業務_その他"
    Me.CheckBox_委任する業務_その他.Size = New System.Drawing.Size(55, 16)
    Me.CheckBox_委任する業務_その他.TabIndex = 3
    Me.CheckBox_委任する業務_その他.Text = "その他"
    Me.CheckBox_委任する業務_その他.UseVisualStyleBackColor = True
    '
    'CheckBox_委任する業務_軽微変更該当証明申請業務
    '
    Me.CheckBox_委任する業務_軽微変更該当証明申請業務.AutoSize = True
    Me.CheckBox_委任する業務_軽微変更該当証明申請業務.Location = New System.Drawing.Point(180, 37)
    Me.CheckBox_委任する業務_軽微変更該当証明申請業務.Name = "CheckBox_委任する業務_軽微変更該当証明申請業務"
    Me.CheckBox_委任する業務_軽微変更該当証明申請業務.Size = New System.Drawing.Size(168, 16)
    Me.CheckBox_委任する業務_軽微変更該当証明申請業務.TabIndex = 2
    Me.CheckBox_委任する業務_軽微変更該当証明申請業務.Text = "軽微変更該当証明申請業務"
    Me.CheckBox_委任する業務_軽微変更該当証明申請業務.UseVisualStyleBackColor = True
    '
    'CheckBox_委任する業務_計画書に関する手続きその他業務すべて
    '
    Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.AutoSize = True
    Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.Location = New System.Drawing.Point(180, 12)
    Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.Name = "CheckBox_委任する業務_計画書に関する手続きその他業務すべて"
    Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.Size = New System.Drawing.Size(312, 16)
    Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.TabIndex = 1
    Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.Text = "計画書に関する手続きその他業務全て（変更計画書を含む）"
    Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.UseVisualStyleBackColor = True
    '
    'TextBox_委任する業務_その他
    '
    Me.TextBox_委任する業務_その他.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_委任する業務_その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.TextBox_委任する業務_その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.TextBox_委任する業務_その他.Location = New System.Drawing.Point(245, 60)
    Me.TextBox_委任する業務_その他.MaxLength = 100
    Me.TextBox_委任する業務_その他.MultiTextWidthB = 0
    Me.TextBox_委任する業務_その他.Name = "TextBox_委任する業務_その他"
    Me.TextBox_委任する業務_その他.Size = New System.Drawing.Size(355, 19)
    Me.TextBox_委任する業務_その他.TabIndex = 4
    '
    'Label_委任する業務
    '
    Me.Label_委任する業務.AutoSize = True
    Me.Label_委任する業務.Location = New System.Drawing.Point(16, 35)
    Me.Label_委任する業務.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_委任する業務.Name = "Label_委任する業務"
    Me.Label_委任する業務.Size = New System.Drawing.Size(72, 12)
    Me.Label_委任する業務.Style = JALMETRO.NormalLabel.EnumStyle.Normal
    Me.Label_委任する業務.TabIndex = 0
    Me.Label_委任する業務.Text = "委任する業務"
    Me.Label_委任する業務.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ClearButton
    '
    Me.ClearButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ClearButton.AutoSize = True
    Me.ClearButton.Location = New System.Drawing.Point(6, 0)
    Me.ClearButton.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
    Me.ClearButton.Name = "ClearButton"
    Me.ClearButton.Size = New System.Drawing.Size(70, 35)
    Me.ClearButton.TabIndex = 2
    Me.ClearButton.Text = "クリア"
    Me.ClearButton.UseVisualStyleBackColor = True
    '
    'FlowLayoutPanel_委任状
    '
    Me.FlowLayoutPanel_委任状.AutoSize = True
    Me.FlowLayoutPanel_委任状.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.FlowLayoutPanel_委任状.Controls.Add(Me.Panel_Button)
    Me.FlowLayoutPanel_委任状.Controls.Add(Me.InputPanel)
    Me.FlowLayoutPanel_委任状.Controls.Add(Me.Button_その他の委任者を入力)
    Me.FlowLayoutPanel_委任状.Dock = System.Windows.Forms.DockStyle.Fill
    Me.FlowLayoutPanel_委任状.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
    Me.FlowLayoutPanel_委任状.Location = New System.Drawing.Point(0, 0)
    Me.FlowLayoutPanel_委任状.Name = "FlowLayoutPanel_委任状"
    Me.FlowLayoutPanel_委任状.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
    Me.FlowLayoutPanel_委任状.Size = New System.Drawing.Size(813, 621)
    Me.FlowLayoutPanel_委任状.TabIndex = 5
    Me.FlowLayoutPanel_委任状.WrapContents = False
    '
    'Panel_Button
    '
    Me.Panel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Panel_Button.Controls.Add(Me.ClearButton)
    Me.Panel_Button.Location = New System.Drawing.Point(643, 10)
    Me.Panel_Button.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
    Me.Panel_Button.Name = "Panel_Button"
    Me.Panel_Button.Size = New System.Drawing.Size(167, 35)
    Me.Panel_Button.TabIndex = 3
    '
    'Button_その他の委任者を入力
    '
    Me.Button_その他の委任者を入力.AutoSize = True
    Me.Button_その他の委任者を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.Button_その他の委任者を入力.Location = New System.Drawing.Point(3, 579)
    Me.Button_その他の委任者を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
    Me.Button_その他の委任者を入力.Name = "Button_その他の委任者を入力"
    Me.Button_その他の委任者を入力.Size = New System.Drawing.Size(137, 22)
    Me.Button_その他の委任者を入力.TabIndex = 1
    Me.Button_その他の委任者を入力.Text = "「その他の委任者」を入力"
    Me.Button_その他の委任者を入力.UseVisualStyleBackColor = True
    '
    '入力フォーム_委任状
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoSize = True
    Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.Controls.Add(Me.FlowLayoutPanel_委任状)
    Me.Name = "入力フォーム_委任状"
    Me.Size = New System.Drawing.Size(813, 621)
    Me.InputPanel.ResumeLayout(False)
    Me.InputPanel.PerformLayout()
    Me.TableLayoutPanel_委任状.ResumeLayout(False)
    Me.Panel_敷地の地名地番.ResumeLayout(False)
    Me.Panel_敷地の地名地番.PerformLayout()
    Me.Panel_建築物等の名称.ResumeLayout(False)
    Me.Panel_建築物等の名称.PerformLayout()
    Me.Panel_委任者.ResumeLayout(False)
    Me.Panel_委任者.PerformLayout()
    Me.Panel_委任先.ResumeLayout(False)
    Me.Panel_委任先.PerformLayout()
    Me.Panel_申請書の代理者の内容をコピー.ResumeLayout(False)
    Me.Panel_申請書の建築主等の内容をコピー.ResumeLayout(False)
    Me.Panel_申請書の建築物の名称をコピー.ResumeLayout(False)
    Me.Panel_申請書の地名地番の内容をコピー.ResumeLayout(False)
    Me.Panel_委任する業務.ResumeLayout(False)
    Me.Panel_委任する業務.PerformLayout()
    Me.FlowLayoutPanel_委任状.ResumeLayout(False)
    Me.FlowLayoutPanel_委任状.PerformLayout()
    Me.Panel_Button.ResumeLayout(False)
    Me.Panel_Button.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents InputPanel As System.Windows.Forms.Panel
  Friend WithEvents TableLayoutPanel_委任状 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Label_建築物の名称 As JALMETRO.NormalLabel
  Friend WithEvents Label_委任先 As JALMETRO.NormalLabel
  Friend WithEvents Label_委任者 As JALMETRO.NormalLabel
  Friend WithEvents Label_委任先_会社名 As JALMETRO.NormalLabel
  Friend WithEvents Label_委任先_住所 As JALMETRO.NormalLabel
  Friend WithEvents Label_委任者_日付 As JALMETRO.NormalLabel
  Friend WithEvents ClearButton As JALMETRO.NormalButton
  Friend WithEvents FlowLayoutPanel_委任状 As System.Windows.Forms.FlowLayoutPanel
  Friend WithEvents Button_その他の委任者を入力 As JALMETRO.NormalButton
  Friend WithEvents Label_敷地の地名地番 As JALMETRO.NormalLabel
  Friend WithEvents Label_委任先_氏名 As JALMETRO.NormalLabel
  Friend WithEvents Label_委任者_住所 As JALMETRO.NormalLabel
  Friend WithEvents Button_申請書の建築物の名称をコピー As JALMETRO.NormalButton
  Friend WithEvents TextBox_建築物の名称 As JALMETRO.NormalTextBox
  Friend WithEvents TextBox_委任先_氏名 As JALMETRO.NormalTextBox
  Friend WithEvents TextBox_委任先_会社名 As JALMETRO.NormalTextBox
  Friend WithEvents TextBox_敷地の地名地番 As JALMETRO.NormalTextBox
  Friend WithEvents TextBox_委任先_住所 As JALMETRO.NormalTextBox
  Friend WithEvents TextBox_委任者_住所 As JALMETRO.NormalTextBox
  Friend WithEvents Button_申請書の地名地番の内容をコピー As JALMETRO.NormalButton
  Friend WithEvents Button_申請書の代理者の内容をコピー As JALMETRO.NormalButton
  Friend WithEvents Button_申請書の建築主の内容をコピー As JALMETRO.NormalButton
  Friend WithEvents JapaneseCalendarControl_委任者_日付 As JALMETRO.JapaneseCalendarControl
  Friend WithEvents Panel_申請書の建築主等の内容をコピー As System.Windows.Forms.Panel
  Friend WithEvents Panel_申請書の代理者の内容をコピー As System.Windows.Forms.Panel
  Friend WithEvents Label_委任者_氏名 As JALMETRO.NormalLabel
  Friend WithEvents TextBox_委任者_氏名 As JALMETRO.NormalTextBox
  Friend WithEvents Panel_委任先 As System.Windows.Forms.Panel
  Friend WithEvents Panel_委任者 As System.Windows.Forms.Panel
  Friend WithEvents Panel_建築物等の名称 As System.Windows.Forms.Panel
  Friend WithEvents Panel_敷地の地名地番 As System.Windows.Forms.Panel
  Friend WithEvents Panel_Button As System.Windows.Forms.Panel
  Friend WithEvents Panel_申請書の建築物の名称をコピー As System.Windows.Forms.Panel
  Friend WithEvents Panel_申請書の地名地番の内容をコピー As System.Windows.Forms.Panel
  Friend WithEvents Panel_委任する業務 As System.Windows.Forms.Panel
  Friend WithEvents Label_委任する業務 As JALMETRO.NormalLabel
  Friend WithEvents TextBox_委任する業務_その他 As JALMETRO.NormalTextBox
  Friend WithEvents CheckBox_委任する業務_その他 As JALMETRO.NormalCheckBox
  Friend WithEvents CheckBox_委任する業務_軽微変更該当証明申請業務 As JALMETRO.NormalCheckBox
  Friend WithEvents CheckBox_委任する業務_計画書に関する手続きその他業務すべて As JALMETRO.NormalCheckBox

End Class
