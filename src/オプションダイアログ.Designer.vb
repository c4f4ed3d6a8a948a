<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class オプションダイアログ
    Inherits MasterDialog

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OptionTab = New System.Windows.Forms.TabControl()
        Me.TabPage_物件データ保存先 = New System.Windows.Forms.TabPage()
        Me.InformationLabel1 = New JALMETRO.NormalLabel()
        Me.InformationLabel2 = New JALMETRO.NormalLabel()
        Me.Label_物件データ保存先 = New JALMETRO.NormalLabel()
        Me.Button_物件データ保存先_保存 = New JALMETRO.NormalButton()
        Me.TextBox_物件データ保存先 = New JALMETRO.NormalTextBox()
        Me.Button_物件データ保存先_参照 = New JALMETRO.FolderSearchButton()
        Me.TabPage_申請ファイル出力先 = New System.Windows.Forms.TabPage()
        Me.Label_申請ファイル出力先 = New JALMETRO.NormalLabel()
        Me.Button_申請ファイル出力先_保存 = New JALMETRO.NormalButton()
        Me.TextBox_申請用ファイル出力先 = New JALMETRO.NormalTextBox()
        Me.Button_申請ファイル出力先_参照 = New JALMETRO.FolderSearchButton()
        Me.TabPage_検査機関 = New System.Windows.Forms.TabPage()
        Me.TextBox_代表者名 = New JALMETRO.NormalTextBox()
        Me.TextBox_機関名 = New JALMETRO.NormalTextBox()
        Me.Label_代表者名 = New JALMETRO.NormalLabel()
        Me.Label_機関名 = New JALMETRO.NormalLabel()
        Me.Button_検査機関_保存 = New JALMETRO.NormalButton()
        Me.TabPage_郵便番号データ取込 = New System.Windows.Forms.TabPage()
        Me.Label_郵便番号CSVダウンロード = New JALMETRO.NormalLabel()
        Me.LinkLabe_郵便番号CSVダウンロードリンク = New System.Windows.Forms.LinkLabel()
        Me.Label_郵便番号CSVファイル = New JALMETRO.NormalLabel()
        Me.Button_郵便番号データ取込 = New JALMETRO.NormalButton()
        Me.TextBox_郵便番号CSVファイル = New JALMETRO.NormalTextBox()
        Me.Button_郵便番号CSVファイル_参照 = New JALMETRO.FileOpenButton()
        Me.TabPage_物件ロック解除 = New System.Windows.Forms.TabPage()
        Me.DataGridView_ロック解除_物件 = New JALMETRO.NormalDataGridView()
        Me.Column_ロック解除_物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_ロック解除_物件ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_ロック解除_解除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button_ロック解除_再表示 = New JALMETRO.NormalButton()
        Me.Label_ロック解除 = New JALMETRO.NormalLabel()
        Me.LinkLabel_物件データ保存先_移行手順 = New System.Windows.Forms.LinkLabel()
        Me.Label_物件データ保存先_移行手順 = New JALMETRO.NormalLabel()
        Me.Button_物件データ保存先_標準設定に戻す = New JALMETRO.NormalButton()
        Me.Button_物件データ保存先_物件データエクスポート = New JALMETRO.NormalButton()
        Me.Button_物件データ保存先_物件データインポート = New JALMETRO.NormalButton()
        Me.OptionTab.SuspendLayout()
        Me.TabPage_物件データ保存先.SuspendLayout()
        Me.TabPage_申請ファイル出力先.SuspendLayout()
        Me.TabPage_検査機関.SuspendLayout()
        Me.TabPage_郵便番号データ取込.SuspendLayout()
        Me.TabPage_物件ロック解除.SuspendLayout()
        CType(Me.DataGridView_ロック解除_物件, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OptionTab
        '
        Me.OptionTab.Controls.Add(Me.TabPage_物件データ保存先)
        Me.OptionTab.Controls.Add(Me.TabPage_申請ファイル出力先)
        Me.OptionTab.Controls.Add(Me.TabPage_検査機関)
        Me.OptionTab.Controls.Add(Me.TabPage_郵便番号データ取込)
        Me.OptionTab.Controls.Add(Me.TabPage_物件ロック解除)
        Me.OptionTab.Location = New System.Drawing.Point(10, 10)
        Me.OptionTab.Name = "OptionTab"
        Me.OptionTab.SelectedIndex = 0
        Me.OptionTab.Size = New System.Drawing.Size(640, 195)
        Me.OptionTab.TabIndex = 0
        '
        'TabPage_物件データ保存先
        '
        Me.TabPage_物件データ保存先.Controls.Add(Me.LinkLabel_物件データ保存先_移行手順)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_物件データインポート)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_物件データエクスポート)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_標準設定に戻す)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Label_物件データ保存先_移行手順)
        Me.TabPage_物件データ保存先.Controls.Add(Me.InformationLabel1)
        Me.TabPage_物件データ保存先.Controls.Add(Me.InformationLabel2)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Label_物件データ保存先)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_保存)
        Me.TabPage_物件データ保存先.Controls.Add(Me.TextBox_物件データ保存先)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_参照)
        Me.TabPage_物件データ保存先.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_物件データ保存先.Name = "TabPage_物件データ保存先"
        Me.TabPage_物件データ保存先.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_物件データ保存先.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_物件データ保存先.TabIndex = 4
        Me.TabPage_物件データ保存先.Text = "物件データ保存先"
        Me.TabPage_物件データ保存先.UseVisualStyleBackColor = True
        '
        'InformationLabel1
        '
        Me.InformationLabel1.AutoSize = True
        Me.InformationLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InformationLabel1.ForeColor = System.Drawing.Color.Black
        Me.InformationLabel1.Location = New System.Drawing.Point(28, 87)
        Me.InformationLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.InformationLabel1.Name = "InformationLabel1"
        Me.InformationLabel1.Size = New System.Drawing.Size(552, 12)
        Me.InformationLabel1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.InformationLabel1.TabIndex = 5
        Me.InformationLabel1.Text = "※ 複数名や複数PCで物件データを共有されたい場合はネットワークサーバ、外付けハードディスク" & _
            "等をご指定下さい。"
        '
        'InformationLabel2
        '
        Me.InformationLabel2.AutoSize = True
        Me.InformationLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InformationLabel2.ForeColor = System.Drawing.Color.Black
        Me.InformationLabel2.Location = New System.Drawing.Point(28, 107)
        Me.InformationLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.InformationLabel2.Name = "InformationLabel2"
        Me.InformationLabel2.Size = New System.Drawing.Size(476, 12)
        Me.InformationLabel2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.InformationLabel2.TabIndex = 4
        Me.InformationLabel2.Text = "※ フォルダを変更すると、物件データの再読込を行い、メインメニュー画面に戻ります。" & _
            "ご注意ください。"
        '
        'Label_物件データ保存先
        '
        Me.Label_物件データ保存先.AutoSize = True
        Me.Label_物件データ保存先.Location = New System.Drawing.Point(30, 30)
        Me.Label_物件データ保存先.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件データ保存先.Name = "Label_物件データ保存先"
        Me.Label_物件データ保存先.Size = New System.Drawing.Size(128, 12)
        Me.Label_物件データ保存先.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_物件データ保存先.TabIndex = 0
        Me.Label_物件データ保存先.Text = "物件データ保存先フォルダ"
        '
        'Button_物件データ保存先_保存
        '
        Me.Button_物件データ保存先_保存.Location = New System.Drawing.Point(550, 123)
        Me.Button_物件データ保存先_保存.Name = "Button_物件データ保存先_保存"
        Me.Button_物件データ保存先_保存.Size = New System.Drawing.Size(70, 35)
        Me.Button_物件データ保存先_保存.TabIndex = 6
        Me.Button_物件データ保存先_保存.Text = "保存"
        Me.Button_物件データ保存先_保存.UseVisualStyleBackColor = True
        '
        'TextBox_物件データ保存先
        '
        Me.TextBox_物件データ保存先.BackColor = System.Drawing.Color.White
        Me.TextBox_物件データ保存先.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_物件データ保存先.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_物件データ保存先.Location = New System.Drawing.Point(30, 55)
        Me.TextBox_物件データ保存先.MultiTextWidthB = 0
        Me.TextBox_物件データ保存先.Name = "TextBox_物件データ保存先"
        Me.TextBox_物件データ保存先.Size = New System.Drawing.Size(510, 19)
        Me.TextBox_物件データ保存先.TabIndex = 1
        '
        'Button_物件データ保存先_参照
        '
        Me.Button_物件データ保存先_参照.Description = "物件データ保存先フォルダ"
        Me.Button_物件データ保存先_参照.Location = New System.Drawing.Point(550, 52)
        Me.Button_物件データ保存先_参照.Name = "Button_物件データ保存先_参照"
        Me.Button_物件データ保存先_参照.Size = New System.Drawing.Size(50, 25)
        Me.Button_物件データ保存先_参照.TabIndex = 2
        Me.Button_物件データ保存先_参照.Text = "参照"
        Me.Button_物件データ保存先_参照.UseVisualStyleBackColor = True
        '
        'TabPage_申請ファイル出力先
        '
        Me.TabPage_申請ファイル出力先.Controls.Add(Me.Label_申請ファイル出力先)
        Me.TabPage_申請ファイル出力先.Controls.Add(Me.Button_申請ファイル出力先_保存)
        Me.TabPage_申請ファイル出力先.Controls.Add(Me.TextBox_申請用ファイル出力先)
        Me.TabPage_申請ファイル出力先.Controls.Add(Me.Button_申請ファイル出力先_参照)
        Me.TabPage_申請ファイル出力先.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_申請ファイル出力先.Name = "TabPage_申請ファイル出力先"
        Me.TabPage_申請ファイル出力先.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_申請ファイル出力先.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_申請ファイル出力先.TabIndex = 0
        Me.TabPage_申請ファイル出力先.Text = "申請ファイル出力先"
        Me.TabPage_申請ファイル出力先.UseVisualStyleBackColor = True
        '
        'Label_申請ファイル出力先
        '
        Me.Label_申請ファイル出力先.AutoSize = True
        Me.Label_申請ファイル出力先.Location = New System.Drawing.Point(30, 30)
        Me.Label_申請ファイル出力先.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請ファイル出力先.Name = "Label_申請ファイル出力先"
        Me.Label_申請ファイル出力先.Size = New System.Drawing.Size(134, 12)
        Me.Label_申請ファイル出力先.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_申請ファイル出力先.TabIndex = 0
        Me.Label_申請ファイル出力先.Text = "申請ファイル出力先フォルダ"
        '
        'Button_申請ファイル出力先_保存
        '
        Me.Button_申請ファイル出力先_保存.Location = New System.Drawing.Point(550, 123)
        Me.Button_申請ファイル出力先_保存.Name = "Button_申請ファイル出力先_保存"
        Me.Button_申請ファイル出力先_保存.Size = New System.Drawing.Size(70, 35)
        Me.Button_申請ファイル出力先_保存.TabIndex = 3
        Me.Button_申請ファイル出力先_保存.Text = "保存"
        Me.Button_申請ファイル出力先_保存.UseVisualStyleBackColor = True
        '
        'TextBox_申請用ファイル出力先
        '
        Me.TextBox_申請用ファイル出力先.BackColor = System.Drawing.Color.White
        Me.TextBox_申請用ファイル出力先.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_申請用ファイル出力先.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_申請用ファイル出力先.Location = New System.Drawing.Point(30, 55)
        Me.TextBox_申請用ファイル出力先.MultiTextWidthB = 0
        Me.TextBox_申請用ファイル出力先.Name = "TextBox_申請用ファイル出力先"
        Me.TextBox_申請用ファイル出力先.Size = New System.Drawing.Size(510, 19)
        Me.TextBox_申請用ファイル出力先.TabIndex = 1
        '
        'Button_申請ファイル出力先_参照
        '
        Me.Button_申請ファイル出力先_参照.Description = "申請ファイル出力先フォルダ"
        Me.Button_申請ファイル出力先_参照.Location = New System.Drawing.Point(550, 52)
        Me.Button_申請ファイル出力先_参照.Name = "Button_申請ファイル出力先_参照"
        Me.Button_申請ファイル出力先_参照.Size = New System.Drawing.Size(50, 25)
        Me.Button_申請ファイル出力先_参照.TabIndex = 2
        Me.Button_申請ファイル出力先_参照.Text = "参照"
        Me.Button_申請ファイル出力先_参照.UseVisualStyleBackColor = True
        '
        'TabPage_検査機関
        '
        Me.TabPage_検査機関.Controls.Add(Me.TextBox_代表者名)
        Me.TabPage_検査機関.Controls.Add(Me.TextBox_機関名)
        Me.TabPage_検査機関.Controls.Add(Me.Label_代表者名)
        Me.TabPage_検査機関.Controls.Add(Me.Label_機関名)
        Me.TabPage_検査機関.Controls.Add(Me.Button_検査機関_保存)
        Me.TabPage_検査機関.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_検査機関.Name = "TabPage_検査機関"
        Me.TabPage_検査機関.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_検査機関.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_検査機関.TabIndex = 3
        Me.TabPage_検査機関.Text = "検査機関"
        Me.TabPage_検査機関.UseVisualStyleBackColor = True
        '
        'TextBox_代表者名
        '
        Me.TextBox_代表者名.BackColor = System.Drawing.Color.White
        Me.TextBox_代表者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_代表者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_代表者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_代表者名.Location = New System.Drawing.Point(110, 84)
        Me.TextBox_代表者名.MaxLength = 100
        Me.TextBox_代表者名.MultiTextWidthB = 0
        Me.TextBox_代表者名.Name = "TextBox_代表者名"
        Me.TextBox_代表者名.Size = New System.Drawing.Size(482, 19)
        Me.TextBox_代表者名.TabIndex = 3
        '
        'TextBox_機関名
        '
        Me.TextBox_機関名.BackColor = System.Drawing.Color.White
        Me.TextBox_機関名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_機関名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_機関名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_機関名.Location = New System.Drawing.Point(110, 36)
        Me.TextBox_機関名.MaxLength = 100
        Me.TextBox_機関名.MultiTextWidthB = 0
        Me.TextBox_機関名.Name = "TextBox_機関名"
        Me.TextBox_機関名.Size = New System.Drawing.Size(482, 19)
        Me.TextBox_機関名.TabIndex = 1
        '
        'Label_代表者名
        '
        Me.Label_代表者名.AutoSize = True
        Me.Label_代表者名.Location = New System.Drawing.Point(30, 87)
        Me.Label_代表者名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_代表者名.Name = "Label_代表者名"
        Me.Label_代表者名.Size = New System.Drawing.Size(53, 12)
        Me.Label_代表者名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_代表者名.TabIndex = 2
        Me.Label_代表者名.Text = "代表者名"
        '
        'Label_機関名
        '
        Me.Label_機関名.AutoSize = True
        Me.Label_機関名.Location = New System.Drawing.Point(30, 39)
        Me.Label_機関名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_機関名.Name = "Label_機関名"
        Me.Label_機関名.Size = New System.Drawing.Size(41, 12)
        Me.Label_機関名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_機関名.TabIndex = 0
        Me.Label_機関名.Text = "機関名"
        '
        'Button_検査機関_保存
        '
        Me.Button_検査機関_保存.Location = New System.Drawing.Point(550, 122)
        Me.Button_検査機関_保存.Name = "Button_検査機関_保存"
        Me.Button_検査機関_保存.Size = New System.Drawing.Size(70, 35)
        Me.Button_検査機関_保存.TabIndex = 4
        Me.Button_検査機関_保存.Text = "保存"
        Me.Button_検査機関_保存.UseVisualStyleBackColor = True
        '
        'TabPage_郵便番号データ取込
        '
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.Label_郵便番号CSVダウンロード)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.LinkLabe_郵便番号CSVダウンロードリンク)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.Label_郵便番号CSVファイル)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.Button_郵便番号データ取込)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.TextBox_郵便番号CSVファイル)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.Button_郵便番号CSVファイル_参照)
        Me.TabPage_郵便番号データ取込.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_郵便番号データ取込.Name = "TabPage_郵便番号データ取込"
        Me.TabPage_郵便番号データ取込.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_郵便番号データ取込.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_郵便番号データ取込.TabIndex = 1
        Me.TabPage_郵便番号データ取込.Text = "郵便番号データ取込"
        Me.TabPage_郵便番号データ取込.UseVisualStyleBackColor = True
        '
        'Label_郵便番号CSVダウンロード
        '
        Me.Label_郵便番号CSVダウンロード.AutoSize = True
        Me.Label_郵便番号CSVダウンロード.Location = New System.Drawing.Point(30, 105)
        Me.Label_郵便番号CSVダウンロード.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_郵便番号CSVダウンロード.Name = "Label_郵便番号CSVダウンロード"
        Me.Label_郵便番号CSVダウンロード.Size = New System.Drawing.Size(153, 12)
        Me.Label_郵便番号CSVダウンロード.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_郵便番号CSVダウンロード.TabIndex = 3
        Me.Label_郵便番号CSVダウンロード.Text = "郵便番号CSVダウンロードURL"
        '
        'LinkLabe_郵便番号CSVダウンロードリンク
        '
        Me.LinkLabe_郵便番号CSVダウンロードリンク.AutoSize = True
        Me.LinkLabe_郵便番号CSVダウンロードリンク.Location = New System.Drawing.Point(30, 125)
        Me.LinkLabe_郵便番号CSVダウンロードリンク.Name = "LinkLabe_郵便番号CSVダウンロードリンク"
        Me.LinkLabe_郵便番号CSVダウンロードリンク.Size = New System.Drawing.Size(39, 12)
        Me.LinkLabe_郵便番号CSVダウンロードリンク.TabIndex = 4
        Me.LinkLabe_郵便番号CSVダウンロードリンク.TabStop = True
        Me.LinkLabe_郵便番号CSVダウンロードリンク.Text = "http://"
        '
        'Label_郵便番号CSVファイル
        '
        Me.Label_郵便番号CSVファイル.AutoSize = True
        Me.Label_郵便番号CSVファイル.Location = New System.Drawing.Point(30, 30)
        Me.Label_郵便番号CSVファイル.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_郵便番号CSVファイル.Name = "Label_郵便番号CSVファイル"
        Me.Label_郵便番号CSVファイル.Size = New System.Drawing.Size(110, 12)
        Me.Label_郵便番号CSVファイル.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_郵便番号CSVファイル.TabIndex = 0
        Me.Label_郵便番号CSVファイル.Text = "郵便番号CSVファイル"
        '
        'Button_郵便番号データ取込
        '
        Me.Button_郵便番号データ取込.Location = New System.Drawing.Point(550, 123)
        Me.Button_郵便番号データ取込.Name = "Button_郵便番号データ取込"
        Me.Button_郵便番号データ取込.Size = New System.Drawing.Size(70, 35)
        Me.Button_郵便番号データ取込.TabIndex = 5
        Me.Button_郵便番号データ取込.Text = "取込"
        Me.Button_郵便番号データ取込.UseVisualStyleBackColor = True
        '
        'TextBox_郵便番号CSVファイル
        '
        Me.TextBox_郵便番号CSVファイル.BackColor = System.Drawing.Color.White
        Me.TextBox_郵便番号CSVファイル.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_郵便番号CSVファイル.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_郵便番号CSVファイル.Location = New System.Drawing.Point(30, 55)
        Me.TextBox_郵便番号CSVファイル.MultiTextWidthB = 0
        Me.TextBox_郵便番号CSVファイル.Name = "TextBox_郵便番号CSVファイル"
        Me.TextBox_郵便番号CSVファイル.Size = New System.Drawing.Size(510, 19)
        Me.TextBox_郵便番号CSVファイル.TabIndex = 1
        '
        'Button_郵便番号CSVファイル_参照
        '
        Me.Button_郵便番号CSVファイル_参照.Filter = "CSV ファイル|*.csv"
        Me.Button_郵便番号CSVファイル_参照.Location = New System.Drawing.Point(550, 52)
        Me.Button_郵便番号CSVファイル_参照.Name = "Button_郵便番号CSVファイル_参照"
        Me.Button_郵便番号CSVファイル_参照.Size = New System.Drawing.Size(50, 25)
        Me.Button_郵便番号CSVファイル_参照.TabIndex = 2
        Me.Button_郵便番号CSVファイル_参照.Text = "参照"
        Me.Button_郵便番号CSVファイル_参照.Title = "郵便番号CSVファイル"
        Me.Button_郵便番号CSVファイル_参照.UseVisualStyleBackColor = True
        '
        'TabPage_物件ロック解除
        '
        Me.TabPage_物件ロック解除.Controls.Add(Me.DataGridView_ロック解除_物件)
        Me.TabPage_物件ロック解除.Controls.Add(Me.Button_ロック解除_再表示)
        Me.TabPage_物件ロック解除.Controls.Add(Me.Label_ロック解除)
        Me.TabPage_物件ロック解除.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_物件ロック解除.Name = "TabPage_物件ロック解除"
        Me.TabPage_物件ロック解除.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_物件ロック解除.TabIndex = 5
        Me.TabPage_物件ロック解除.Text = "物件ロック解除"
        Me.TabPage_物件ロック解除.UseVisualStyleBackColor = True
        '
        'DataGridView_ロック解除_物件
        '
        Me.DataGridView_ロック解除_物件.AllowUserToAddRows = False
        Me.DataGridView_ロック解除_物件.AllowUserToDeleteRows = False
        Me.DataGridView_ロック解除_物件.AllowUserToResizeColumns = False
        Me.DataGridView_ロック解除_物件.AllowUserToResizeRows = False
        Me.DataGridView_ロック解除_物件.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView_ロック解除_物件.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_ロック解除_物件.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_ロック解除_物件名, Me.Column_ロック解除_物件ID, Me.Column_ロック解除_解除})
        Me.DataGridView_ロック解除_物件.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_ロック解除_物件.Location = New System.Drawing.Point(20, 55)
        Me.DataGridView_ロック解除_物件.MultiSelect = False
        Me.DataGridView_ロック解除_物件.Name = "DataGridView_ロック解除_物件"
        Me.DataGridView_ロック解除_物件.ReadOnly = True
        Me.DataGridView_ロック解除_物件.RowHeadersVisible = False
        Me.DataGridView_ロック解除_物件.RowTemplate.Height = 21
        Me.DataGridView_ロック解除_物件.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_ロック解除_物件.Size = New System.Drawing.Size(480, 100)
        Me.DataGridView_ロック解除_物件.TabIndex = 5
        '
        'Column_ロック解除_物件名
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.Column_ロック解除_物件名.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column_ロック解除_物件名.HeaderText = "物件名"
        Me.Column_ロック解除_物件名.Name = "Column_ロック解除_物件名"
        Me.Column_ロック解除_物件名.ReadOnly = True
        Me.Column_ロック解除_物件名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_ロック解除_物件名.Width = 400
        '
        'Column_ロック解除_物件ID
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.Column_ロック解除_物件ID.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column_ロック解除_物件ID.HeaderText = "物件ID"
        Me.Column_ロック解除_物件ID.Name = "Column_ロック解除_物件ID"
        Me.Column_ロック解除_物件ID.ReadOnly = True
        Me.Column_ロック解除_物件ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_ロック解除_物件ID.Visible = False
        '
        'Column_ロック解除_解除
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_ロック解除_解除.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_ロック解除_解除.HeaderText = ""
        Me.Column_ロック解除_解除.Name = "Column_ロック解除_解除"
        Me.Column_ロック解除_解除.ReadOnly = True
        Me.Column_ロック解除_解除.Width = 50
        '
        'Button_ロック解除_再表示
        '
        Me.Button_ロック解除_再表示.Location = New System.Drawing.Point(415, 14)
        Me.Button_ロック解除_再表示.Name = "Button_ロック解除_再表示"
        Me.Button_ロック解除_再表示.Size = New System.Drawing.Size(60, 25)
        Me.Button_ロック解除_再表示.TabIndex = 4
        Me.Button_ロック解除_再表示.Text = "再表示"
        Me.Button_ロック解除_再表示.UseVisualStyleBackColor = True
        '
        'Label_ロック解除
        '
        Me.Label_ロック解除.AutoSize = True
        Me.Label_ロック解除.Location = New System.Drawing.Point(20, 20)
        Me.Label_ロック解除.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_ロック解除.Name = "Label_ロック解除"
        Me.Label_ロック解除.Size = New System.Drawing.Size(377, 12)
        Me.Label_ロック解除.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_ロック解除.TabIndex = 1
        Me.Label_ロック解除.Text = "現在編集中の物件のロックを解除して、他のユーザーが編集できるようにします。"
        '
        'LinkLabel_物件データ保存先_移行手順
        '
        Me.LinkLabel_物件データ保存先_移行手順.AutoSize = True
        Me.LinkLabel_物件データ保存先_移行手順.Location = New System.Drawing.Point(552, 15)
        Me.LinkLabel_物件データ保存先_移行手順.Name = "LinkLabel_物件データ保存先_移行手順"
        Me.LinkLabel_物件データ保存先_移行手順.Size = New System.Drawing.Size(30, 12)
        Me.LinkLabel_物件データ保存先_移行手順.TabIndex = 7
        Me.LinkLabel_物件データ保存先_移行手順.TabStop = True
        Me.LinkLabel_物件データ保存先_移行手順.Text = "こちら"
        '
        'Label_物件データ保存先_移行手順
        '
        Me.Label_物件データ保存先_移行手順.AutoSize = True
        Me.Label_物件データ保存先_移行手順.Location = New System.Drawing.Point(380, 15)
        Me.Label_物件データ保存先_移行手順.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件データ保存先_移行手順.Name = "Label_物件データ保存先_移行手順"
        Me.Label_物件データ保存先_移行手順.Size = New System.Drawing.Size(175, 12)
        Me.Label_物件データ保存先_移行手順.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_物件データ保存先_移行手順.TabIndex = 0
        Me.Label_物件データ保存先_移行手順.Text = "※これまでの物件データ移行手順は"
        '
        'Button_物件データ保存先_標準設定に戻す
        '
        Me.Button_物件データ保存先_標準設定に戻す.Location = New System.Drawing.Point(30, 133)
        Me.Button_物件データ保存先_標準設定に戻す.Name = "Button_物件データ保存先_標準設定に戻す"
        Me.Button_物件データ保存先_標準設定に戻す.Size = New System.Drawing.Size(100, 25)
        Me.Button_物件データ保存先_標準設定に戻す.TabIndex = 3
        Me.Button_物件データ保存先_標準設定に戻す.Text = "標準設定に戻す"
        Me.Button_物件データ保存先_標準設定に戻す.UseVisualStyleBackColor = True
        '
        'Button_物件データ保存先_物件データエクスポート
        '
        Me.Button_物件データ保存先_物件データエクスポート.Location = New System.Drawing.Point(180, 133)
        Me.Button_物件データ保存先_物件データエクスポート.Name = "Button_物件データ保存先_物件データエクスポート"
        Me.Button_物件データ保存先_物件データエクスポート.Size = New System.Drawing.Size(120, 25)
        Me.Button_物件データ保存先_物件データエクスポート.TabIndex = 4
        Me.Button_物件データ保存先_物件データエクスポート.Text = "物件データエクスポート"
        Me.Button_物件データ保存先_物件データエクスポート.UseVisualStyleBackColor = True
        '
        'Button_物件データ保存先_物件データインポート
        '
        Me.Button_物件データ保存先_物件データインポート.Location = New System.Drawing.Point(323, 133)
        Me.Button_物件データ保存先_物件データインポート.Name = "Button_物件データ保存先_物件データインポート"
        Me.Button_物件データ保存先_物件データインポート.Size = New System.Drawing.Size(120, 25)
        Me.Button_物件データ保存先_物件データインポート.TabIndex = 5
        Me.Button_物件データ保存先_物件データインポート.Text = "物件データインポート"
        Me.Button_物件データ保存先_物件データインポート.UseVisualStyleBackColor = True
        '
        'オプションダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 215)
        Me.Controls.Add(Me.OptionTab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "オプションダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "オプション"
        Me.OptionTab.ResumeLayout(False)
        Me.TabPage_物件データ保存先.ResumeLayout(False)
        Me.TabPage_物件データ保存先.PerformLayout()
        Me.TabPage_申請ファイル出力先.ResumeLayout(False)
        Me.TabPage_申請ファイル出力先.PerformLayout()
        Me.TabPage_検査機関.ResumeLayout(False)
        Me.TabPage_検査機関.PerformLayout()
        Me.TabPage_郵便番号データ取込.ResumeLayout(False)
        Me.TabPage_郵便番号データ取込.PerformLayout()
        Me.TabPage_物件ロック解除.ResumeLayout(False)
        Me.TabPage_物件ロック解除.PerformLayout()
        CType(Me.DataGridView_ロック解除_物件, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OptionTab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_申請ファイル出力先 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_郵便番号データ取込 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox_申請用ファイル出力先 As JALMETRO.NormalTextBox
    Friend WithEvents Button_申請ファイル出力先_参照 As JALMETRO.FolderSearchButton
    Friend WithEvents Button_申請ファイル出力先_保存 As JALMETRO.NormalButton
    Friend WithEvents Button_郵便番号データ取込 As JALMETRO.NormalButton
    Friend WithEvents TextBox_郵便番号CSVファイル As JALMETRO.NormalTextBox
    Friend WithEvents Button_郵便番号CSVファイル_参照 As JALMETRO.FileOpenButton
    Friend WithEvents Label_申請ファイル出力先 As JALMETRO.NormalLabel
    Friend WithEvents Label_郵便番号CSVファイル As JALMETRO.NormalLabel
    Friend WithEvents LinkLabe_郵便番号CSVダウンロードリンク As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_郵便番号CSVダウンロード As JALMETRO.NormalLabel
    Friend WithEvents TabPage_検査機関 As System.Windows.Forms.TabPage
    Friend WithEvents Label_代表者名 As JALMETRO.NormalLabel
    Friend WithEvents Label_機関名 As JALMETRO.NormalLabel
    Friend WithEvents Button_検査機関_保存 As JALMETRO.NormalButton
    Friend WithEvents TextBox_代表者名 As JALMETRO.NormalTextBox
    Friend WithEvents TextBox_機関名 As JALMETRO.NormalTextBox
    Friend WithEvents TabPage_物件データ保存先 As System.Windows.Forms.TabPage
    Friend WithEvents Label_物件データ保存先 As JALMETRO.NormalLabel
    Friend WithEvents Button_物件データ保存先_保存 As JALMETRO.NormalButton
    Friend WithEvents TextBox_物件データ保存先 As JALMETRO.NormalTextBox
    Friend WithEvents Button_物件データ保存先_参照 As JALMETRO.FolderSearchButton
    Friend WithEvents InformationLabel2 As JALMETRO.NormalLabel
    Friend WithEvents TabPage_物件ロック解除 As System.Windows.Forms.TabPage
    Friend WithEvents Button_ロック解除_再表示 As JALMETRO.NormalButton
    Friend WithEvents Label_ロック解除 As JALMETRO.NormalLabel
    Friend WithEvents InformationLabel1 As JALMETRO.NormalLabel
    Friend WithEvents DataGridView_ロック解除_物件 As JALMETRO.NormalDataGridView
    Friend WithEvents Column_ロック解除_物件名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_ロック解除_物件ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_ロック解除_解除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LinkLabel_物件データ保存先_移行手順 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button_物件データ保存先_物件データインポート As JALMETRO.NormalButton
    Friend WithEvents Button_物件データ保存先_物件データエクスポート As JALMETRO.NormalButton
    Friend WithEvents Button_物件データ保存先_標準設定に戻す As JALMETRO.NormalButton
    Friend WithEvents Label_物件データ保存先_移行手順 As JALMETRO.NormalLabel
End Class
