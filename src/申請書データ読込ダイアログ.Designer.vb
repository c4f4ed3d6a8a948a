<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書データ読込ダイアログ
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_他物件選択 = New System.Windows.Forms.TabPage()
        Me.SearchDataGridView = New JALMETRO.NormalDataGridView()
        Me.Column_物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_建築主名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_地名地番 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_更新日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_物件ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SerchButton = New JALMETRO.NormalButton()
        Me.TextBox_市区郡 = New JALMETRO.NormalTextBox()
        Me.Label_物件名 = New JALMETRO.NormalLabel()
        Me.Label_市区郡 = New JALMETRO.NormalLabel()
        Me.TextBox_物件名 = New JALMETRO.NormalTextBox()
        Me.Label_都道府県 = New JALMETRO.NormalLabel()
        Me.Label_建築主名 = New JALMETRO.NormalLabel()
        Me.ComboBox_都道府県 = New JALMETRO.NormalComboBox()
        Me.TextBox_建築主名 = New JALMETRO.NormalTextBox()
        Me.Label_住所 = New JALMETRO.NormalLabel()
        Me.Label_代理者名 = New JALMETRO.NormalLabel()
        Me.TextBox_設計者名 = New JALMETRO.NormalTextBox()
        Me.TextBox_代理者名 = New JALMETRO.NormalTextBox()
        Me.Label_設計者名 = New JALMETRO.NormalLabel()
        Me.TabPage_建築確認申請書物件選択 = New System.Windows.Forms.TabPage()
        Me.DataGridView_建築確認申請書物件選択_物件選択 = New JALMETRO.NormalDataGridView()
        Me.Column_建築確認申請書物件選択_物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_建築確認申請書物件選択_建築主名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_建築確認申請書物件選択_地名地番 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_建築確認申請書物件選択_更新日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_建築確認申請書物件選択_物件ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_建築確認申請書物件選択_申請書ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_建築確認申請書物件選択_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button_建築確認申請書物件選択_検索 = New JALMETRO.NormalButton()
        Me.TextBox_建築確認申請書物件選択_市区郡 = New JALMETRO.NormalTextBox()
        Me.Label_建築確認申請書物件選択_物件名 = New JALMETRO.NormalLabel()
        Me.Label_建築確認申請書物件選択_市区郡 = New JALMETRO.NormalLabel()
        Me.TextBox_建築確認申請書物件選択_物件名 = New JALMETRO.NormalTextBox()
        Me.Label_建築確認申請書物件選択_都道府県 = New JALMETRO.NormalLabel()
        Me.Label_建築確認申請書物件選択_建築主名 = New JALMETRO.NormalLabel()
        Me.ComboBox_建築確認申請書物件選択_都道府県 = New JALMETRO.NormalComboBox()
        Me.TextBox_建築確認申請書物件選択_建築主名 = New JALMETRO.NormalTextBox()
        Me.Label_建築確認申請書物件選択_住所 = New JALMETRO.NormalLabel()
        Me.Label_建築確認申請書物件選択_代理者名 = New JALMETRO.NormalLabel()
        Me.TextBox_建築確認申請書物件選択_設計者名 = New JALMETRO.NormalTextBox()
        Me.TextBox_建築確認申請書物件選択_代理者名 = New JALMETRO.NormalTextBox()
        Me.Label_建築確認申請書物件選択_設計者名 = New JALMETRO.NormalLabel()
        Me.TabPage_申請ファイル読込 = New System.Windows.Forms.TabPage()
        Me.TakingButton_申請ファイル読込 = New JALMETRO.NormalButton()
        Me.TextBox_申請ファイル読込 = New JALMETRO.NormalTextBox()
        Me.FileOpenButton_申請ファイル読込 = New JALMETRO.FileOpenButton()
        Me.Label_申請ファイル読込 = New JALMETRO.NormalLabel()
        Me.TabPage_エクスポートファイル読込 = New System.Windows.Forms.TabPage()
        Me.TakingButton_エクスポートファイル読込 = New JALMETRO.NormalButton()
        Me.TextBox_エクスポートファイル読込 = New JALMETRO.NormalTextBox()
        Me.FileOpenButton_エクスポートファイル読込 = New JALMETRO.FileOpenButton()
        Me.Label_エクスポートファイル読込 = New JALMETRO.NormalLabel()
        Me.CloseButton = New JALMETRO.NormalButton()
        Me.TableLayoutPanel_申請書情報 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_申請書種別 = New JALMETRO.NormalLabel()
        Me.Label_申請書種別_表示 = New JALMETRO.NormalLabel()
        Me.Label_建築確認申請書物件選択_説明 = New JALMETRO.NormalLabel()
        Me.TabControl.SuspendLayout()
        Me.TabPage_他物件選択.SuspendLayout()
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_建築確認申請書物件選択.SuspendLayout()
        CType(Me.DataGridView_建築確認申請書物件選択_物件選択, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_申請ファイル読込.SuspendLayout()
        Me.TabPage_エクスポートファイル読込.SuspendLayout()
        Me.TableLayoutPanel_申請書情報.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_他物件選択)
        Me.TabControl.Controls.Add(Me.TabPage_建築確認申請書物件選択)
        Me.TabControl.Controls.Add(Me.TabPage_申請ファイル読込)
        Me.TabControl.Controls.Add(Me.TabPage_エクスポートファイル読込)
        Me.TabControl.Location = New System.Drawing.Point(12, 45)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(520, 400)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_他物件選択
        '
        Me.TabPage_他物件選択.BackColor = System.Drawing.Color.Transparent
        Me.TabPage_他物件選択.Controls.Add(Me.SearchDataGridView)
        Me.TabPage_他物件選択.Controls.Add(Me.SerchButton)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_市区郡)
        Me.TabPage_他物件選択.Controls.Add(Me.Label_物件名)
        Me.TabPage_他物件選択.Controls.Add(Me.Label_市区郡)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_物件名)
        Me.TabPage_他物件選択.Controls.Add(Me.Label_都道府県)
        Me.TabPage_他物件選択.Controls.Add(Me.Label_建築主名)
        Me.TabPage_他物件選択.Controls.Add(Me.ComboBox_都道府県)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_建築主名)
        Me.TabPage_他物件選択.Controls.Add(Me.Label_住所)
        Me.TabPage_他物件選択.Controls.Add(Me.Label_代理者名)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_設計者名)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_代理者名)
        Me.TabPage_他物件選択.Controls.Add(Me.Label_設計者名)
        Me.TabPage_他物件選択.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_他物件選択.Name = "TabPage_他物件選択"
        Me.TabPage_他物件選択.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_他物件選択.Size = New System.Drawing.Size(512, 374)
        Me.TabPage_他物件選択.TabIndex = 0
        Me.TabPage_他物件選択.Text = "他物件選択"
        Me.TabPage_他物件選択.UseVisualStyleBackColor = True
        '
        'SearchDataGridView
        '
        Me.SearchDataGridView.AllowUserToAddRows = False
        Me.SearchDataGridView.AllowUserToDeleteRows = False
        Me.SearchDataGridView.AllowUserToResizeRows = False
        Me.SearchDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.SearchDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SearchDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_物件名, Me.Column_建築主名, Me.Column_地名地番, Me.Column_更新日, Me.Column_物件ID, Me.Column_選択})
        Me.SearchDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.SearchDataGridView.Location = New System.Drawing.Point(16, 170)
        Me.SearchDataGridView.MultiSelect = False
        Me.SearchDataGridView.Name = "SearchDataGridView"
        Me.SearchDataGridView.ReadOnly = True
        Me.SearchDataGridView.RowHeadersVisible = False
        Me.SearchDataGridView.RowTemplate.Height = 21
        Me.SearchDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SearchDataGridView.Size = New System.Drawing.Size(480, 190)
        Me.SearchDataGridView.TabIndex = 7
        '
        'Column_物件名
        '
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        Me.Column_物件名.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column_物件名.HeaderText = "物件名"
        Me.Column_物件名.Name = "Column_物件名"
        Me.Column_物件名.ReadOnly = True
        Me.Column_物件名.Width = 150
        '
        'Column_建築主名
        '
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        Me.Column_建築主名.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column_建築主名.HeaderText = "建築主名"
        Me.Column_建築主名.Name = "Column_建築主名"
        Me.Column_建築主名.ReadOnly = True
        Me.Column_建築主名.Width = 130
        '
        'Column_地名地番
        '
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        Me.Column_地名地番.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column_地名地番.HeaderText = "地名地番"
        Me.Column_地名地番.Name = "Column_地名地番"
        Me.Column_地名地番.ReadOnly = True
        Me.Column_地名地番.Width = 130
        '
        'Column_更新日
        '
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.Column_更新日.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column_更新日.HeaderText = "更新日"
        Me.Column_更新日.Name = "Column_更新日"
        Me.Column_更新日.ReadOnly = True
        Me.Column_更新日.Visible = False
        '
        'Column_物件ID
        '
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        Me.Column_物件ID.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column_物件ID.HeaderText = "物件ID"
        Me.Column_物件ID.Name = "Column_物件ID"
        Me.Column_物件ID.ReadOnly = True
        Me.Column_物件ID.Visible = False
        '
        'Column_選択
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_選択.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column_選択.HeaderText = ""
        Me.Column_選択.Name = "Column_選択"
        Me.Column_選択.ReadOnly = True
        Me.Column_選択.Text = "選択"
        Me.Column_選択.Width = 50
        '
        'SerchButton
        '
        Me.SerchButton.Location = New System.Drawing.Point(418, 136)
        Me.SerchButton.Name = "SerchButton"
        Me.SerchButton.Size = New System.Drawing.Size(75, 23)
        Me.SerchButton.TabIndex = 6
        Me.SerchButton.Text = "検索"
        Me.SerchButton.UseVisualStyleBackColor = True
        '
        'TextBox_市区郡
        '
        Me.TextBox_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_市区郡.Location = New System.Drawing.Point(188, 139)
        Me.TextBox_市区郡.MultiTextWidthB = 0
        Me.TextBox_市区郡.Name = "TextBox_市区郡"
        Me.TextBox_市区郡.Size = New System.Drawing.Size(213, 19)
        Me.TextBox_市区郡.TabIndex = 5
        '
        'Label_物件名
        '
        Me.Label_物件名.AutoSize = True
        Me.Label_物件名.Location = New System.Drawing.Point(18, 17)
        Me.Label_物件名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件名.Name = "Label_物件名"
        Me.Label_物件名.Size = New System.Drawing.Size(41, 12)
        Me.Label_物件名.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_物件名.TabIndex = 0
        Me.Label_物件名.Text = "物件名"
        '
        'Label_市区郡
        '
        Me.Label_市区郡.AutoSize = True
        Me.Label_市区郡.Location = New System.Drawing.Point(108, 142)
        Me.Label_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_市区郡.Name = "Label_市区郡"
        Me.Label_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_市区郡.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_市区郡.TabIndex = 11
        Me.Label_市区郡.Text = "市区郡"
        '
        'TextBox_物件名
        '
        Me.TextBox_物件名.BackColor = System.Drawing.Color.White
        Me.TextBox_物件名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_物件名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_物件名.Location = New System.Drawing.Point(106, 14)
        Me.TextBox_物件名.MultiTextWidthB = 0
        Me.TextBox_物件名.Name = "TextBox_物件名"
        Me.TextBox_物件名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_物件名.TabIndex = 0
        '
        'Label_都道府県
        '
        Me.Label_都道府県.AutoSize = True
        Me.Label_都道府県.Location = New System.Drawing.Point(108, 117)
        Me.Label_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_都道府県.Name = "Label_都道府県"
        Me.Label_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_都道府県.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_都道府県.TabIndex = 9
        Me.Label_都道府県.Text = "都道府県"
        '
        'Label_建築主名
        '
        Me.Label_建築主名.AutoSize = True
        Me.Label_建築主名.Location = New System.Drawing.Point(18, 42)
        Me.Label_建築主名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築主名.Name = "Label_建築主名"
        Me.Label_建築主名.Size = New System.Drawing.Size(53, 12)
        Me.Label_建築主名.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_建築主名.TabIndex = 2
        Me.Label_建築主名.Text = "建築主名"
        '
        'ComboBox_都道府県
        '
        Me.ComboBox_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_都道府県.FormattingEnabled = True
        Me.ComboBox_都道府県.ListStyle = JALMETRO.NormalComboBox.EnumStyle.[Normal]
        Me.ComboBox_都道府県.Location = New System.Drawing.Point(188, 114)
        Me.ComboBox_都道府県.Name = "ComboBox_都道府県"
        Me.ComboBox_都道府県.Size = New System.Drawing.Size(213, 20)
        Me.ComboBox_都道府県.TabIndex = 4
        '
        'TextBox_建築主名
        '
        Me.TextBox_建築主名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築主名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築主名.Location = New System.Drawing.Point(106, 39)
        Me.TextBox_建築主名.MultiTextWidthB = 0
        Me.TextBox_建築主名.Name = "TextBox_建築主名"
        Me.TextBox_建築主名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_建築主名.TabIndex = 1
        '
        'Label_住所
        '
        Me.Label_住所.AutoSize = True
        Me.Label_住所.Location = New System.Drawing.Point(18, 117)
        Me.Label_住所.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住所.Name = "Label_住所"
        Me.Label_住所.Size = New System.Drawing.Size(29, 12)
        Me.Label_住所.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_住所.TabIndex = 8
        Me.Label_住所.Text = "住所"
        '
        'Label_代理者名
        '
        Me.Label_代理者名.AccessibleDescription = ""
        Me.Label_代理者名.AutoSize = True
        Me.Label_代理者名.Location = New System.Drawing.Point(18, 67)
        Me.Label_代理者名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_代理者名.Name = "Label_代理者名"
        Me.Label_代理者名.Size = New System.Drawing.Size(53, 12)
        Me.Label_代理者名.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_代理者名.TabIndex = 4
        Me.Label_代理者名.Text = "代理者名"
        Me.Label_代理者名.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_設計者名
        '
        Me.TextBox_設計者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設計者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設計者名.Location = New System.Drawing.Point(106, 89)
        Me.TextBox_設計者名.MultiTextWidthB = 0
        Me.TextBox_設計者名.Name = "TextBox_設計者名"
        Me.TextBox_設計者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_設計者名.TabIndex = 3
        '
        'TextBox_代理者名
        '
        Me.TextBox_代理者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_代理者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_代理者名.Location = New System.Drawing.Point(106, 64)
        Me.TextBox_代理者名.MultiTextWidthB = 0
        Me.TextBox_代理者名.Name = "TextBox_代理者名"
        Me.TextBox_代理者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_代理者名.TabIndex = 2
        '
        'Label_設計者名
        '
        Me.Label_設計者名.AutoSize = True
        Me.Label_設計者名.Location = New System.Drawing.Point(18, 92)
        Me.Label_設計者名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設計者名.Name = "Label_設計者名"
        Me.Label_設計者名.Size = New System.Drawing.Size(53, 12)
        Me.Label_設計者名.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_設計者名.TabIndex = 6
        Me.Label_設計者名.Text = "設計者名"
        '
        'TabPage_建築確認申請書物件選択
        '
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.Label_建築確認申請書物件選択_説明)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.DataGridView_建築確認申請書物件選択_物件選択)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.Button_建築確認申請書物件選択_検索)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.TextBox_建築確認申請書物件選択_市区郡)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.Label_建築確認申請書物件選択_物件名)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.Label_建築確認申請書物件選択_市区郡)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.TextBox_建築確認申請書物件選択_物件名)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.Label_建築確認申請書物件選択_都道府県)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.Label_建築確認申請書物件選択_建築主名)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.ComboBox_建築確認申請書物件選択_都道府県)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.TextBox_建築確認申請書物件選択_建築主名)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.Label_建築確認申請書物件選択_住所)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.Label_建築確認申請書物件選択_代理者名)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.TextBox_建築確認申請書物件選択_設計者名)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.TextBox_建築確認申請書物件選択_代理者名)
        Me.TabPage_建築確認申請書物件選択.Controls.Add(Me.Label_建築確認申請書物件選択_設計者名)
        Me.TabPage_建築確認申請書物件選択.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_建築確認申請書物件選択.Name = "TabPage_建築確認申請書物件選択"
        Me.TabPage_建築確認申請書物件選択.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_建築確認申請書物件選択.Size = New System.Drawing.Size(512, 374)
        Me.TabPage_建築確認申請書物件選択.TabIndex = 5
        Me.TabPage_建築確認申請書物件選択.Text = "建築確認申請書物件選択"
        Me.TabPage_建築確認申請書物件選択.UseVisualStyleBackColor = True
        '
        'DataGridView_建築確認申請書物件選択_物件選択
        '
        Me.DataGridView_建築確認申請書物件選択_物件選択.AllowUserToAddRows = False
        Me.DataGridView_建築確認申請書物件選択_物件選択.AllowUserToDeleteRows = False
        Me.DataGridView_建築確認申請書物件選択_物件選択.AllowUserToResizeRows = False
        Me.DataGridView_建築確認申請書物件選択_物件選択.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_建築確認申請書物件選択_物件選択.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView_建築確認申請書物件選択_物件選択.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_建築確認申請書物件選択_物件選択.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_建築確認申請書物件選択_物件名, Me.Column_建築確認申請書物件選択_建築主名, Me.Column_建築確認申請書物件選択_地名地番, Me.Column_建築確認申請書物件選択_更新日, Me.Column_建築確認申請書物件選択_物件ID, Me.Column_建築確認申請書物件選択_申請書ID, Me.Column_建築確認申請書物件選択_選択})
        Me.DataGridView_建築確認申請書物件選択_物件選択.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_建築確認申請書物件選択_物件選択.Location = New System.Drawing.Point(16, 195)
        Me.DataGridView_建築確認申請書物件選択_物件選択.MultiSelect = False
        Me.DataGridView_建築確認申請書物件選択_物件選択.Name = "DataGridView_建築確認申請書物件選択_物件選択"
        Me.DataGridView_建築確認申請書物件選択_物件選択.ReadOnly = True
        Me.DataGridView_建築確認申請書物件選択_物件選択.RowHeadersVisible = False
        Me.DataGridView_建築確認申請書物件選択_物件選択.RowTemplate.Height = 21
        Me.DataGridView_建築確認申請書物件選択_物件選択.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_建築確認申請書物件選択_物件選択.Size = New System.Drawing.Size(480, 165)
        Me.DataGridView_建築確認申請書物件選択_物件選択.TabIndex = 23
        '
        'Column_建築確認申請書物件選択_物件名
        '
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        Me.Column_建築確認申請書物件選択_物件名.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column_建築確認申請書物件選択_物件名.HeaderText = "物件名"
        Me.Column_建築確認申請書物件選択_物件名.Name = "Column_建築確認申請書物件選択_物件名"
        Me.Column_建築確認申請書物件選択_物件名.ReadOnly = True
        Me.Column_建築確認申請書物件選択_物件名.Width = 150
        '
        'Column_建築確認申請書物件選択_建築主名
        '
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        Me.Column_建築確認申請書物件選択_建築主名.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column_建築確認申請書物件選択_建築主名.HeaderText = "建築主名"
        Me.Column_建築確認申請書物件選択_建築主名.Name = "Column_建築確認申請書物件選択_建築主名"
        Me.Column_建築確認申請書物件選択_建築主名.ReadOnly = True
        Me.Column_建築確認申請書物件選択_建築主名.Width = 130
        '
        'Column_建築確認申請書物件選択_地名地番
        '
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        Me.Column_建築確認申請書物件選択_地名地番.DefaultCellStyle = DataGridViewCellStyle27
        Me.Column_建築確認申請書物件選択_地名地番.HeaderText = "地名地番"
        Me.Column_建築確認申請書物件選択_地名地番.Name = "Column_建築確認申請書物件選択_地名地番"
        Me.Column_建築確認申請書物件選択_地名地番.ReadOnly = True
        Me.Column_建築確認申請書物件選択_地名地番.Width = 130
        '
        'Column_建築確認申請書物件選択_更新日
        '
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        Me.Column_建築確認申請書物件選択_更新日.DefaultCellStyle = DataGridViewCellStyle28
        Me.Column_建築確認申請書物件選択_更新日.HeaderText = "更新日"
        Me.Column_建築確認申請書物件選択_更新日.Name = "Column_建築確認申請書物件選択_更新日"
        Me.Column_建築確認申請書物件選択_更新日.ReadOnly = True
        Me.Column_建築確認申請書物件選択_更新日.Visible = False
        '
        'Column_建築確認申請書物件選択_物件ID
        '
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        Me.Column_建築確認申請書物件選択_物件ID.DefaultCellStyle = DataGridViewCellStyle29
        Me.Column_建築確認申請書物件選択_物件ID.HeaderText = "物件ID"
        Me.Column_建築確認申請書物件選択_物件ID.Name = "Column_建築確認申請書物件選択_物件ID"
        Me.Column_建築確認申請書物件選択_物件ID.ReadOnly = True
        Me.Column_建築確認申請書物件選択_物件ID.Visible = False
        '
        'Column_建築確認申請書物件選択_申請書ID
        '
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        Me.Column_建築確認申請書物件選択_申請書ID.DefaultCellStyle = DataGridViewCellStyle30
        Me.Column_建築確認申請書物件選択_申請書ID.HeaderText = "申請書ID"
        Me.Column_建築確認申請書物件選択_申請書ID.Name = "Column_建築確認申請書物件選択_申請書ID"
        Me.Column_建築確認申請書物件選択_申請書ID.ReadOnly = True
        Me.Column_建築確認申請書物件選択_申請書ID.Visible = False
        '
        'Column_建築確認申請書物件選択_選択
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_建築確認申請書物件選択_選択.DefaultCellStyle = DataGridViewCellStyle31
        Me.Column_建築確認申請書物件選択_選択.HeaderText = ""
        Me.Column_建築確認申請書物件選択_選択.Name = "Column_建築確認申請書物件選択_選択"
        Me.Column_建築確認申請書物件選択_選択.ReadOnly = True
        Me.Column_建築確認申請書物件選択_選択.Text = "選択"
        Me.Column_建築確認申請書物件選択_選択.Width = 50
        '
        'Button_建築確認申請書物件選択_検索
        '
        Me.Button_建築確認申請書物件選択_検索.Location = New System.Drawing.Point(418, 160)
        Me.Button_建築確認申請書物件選択_検索.Name = "Button_建築確認申請書物件選択_検索"
        Me.Button_建築確認申請書物件選択_検索.Size = New System.Drawing.Size(75, 23)
        Me.Button_建築確認申請書物件選択_検索.TabIndex = 21
        Me.Button_建築確認申請書物件選択_検索.Text = "検索"
        Me.Button_建築確認申請書物件選択_検索.UseVisualStyleBackColor = True
        '
        'TextBox_建築確認申請書物件選択_市区郡
        '
        Me.TextBox_建築確認申請書物件選択_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築確認申請書物件選択_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築確認申請書物件選択_市区郡.Location = New System.Drawing.Point(188, 163)
        Me.TextBox_建築確認申請書物件選択_市区郡.MultiTextWidthB = 0
        Me.TextBox_建築確認申請書物件選択_市区郡.Name = "TextBox_建築確認申請書物件選択_市区郡"
        Me.TextBox_建築確認申請書物件選択_市区郡.Size = New System.Drawing.Size(213, 19)
        Me.TextBox_建築確認申請書物件選択_市区郡.TabIndex = 20
        '
        'Label_建築確認申請書物件選択_物件名
        '
        Me.Label_建築確認申請書物件選択_物件名.AutoSize = True
        Me.Label_建築確認申請書物件選択_物件名.Location = New System.Drawing.Point(18, 41)
        Me.Label_建築確認申請書物件選択_物件名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認申請書物件選択_物件名.Name = "Label_建築確認申請書物件選択_物件名"
        Me.Label_建築確認申請書物件選択_物件名.Size = New System.Drawing.Size(41, 12)
        Me.Label_建築確認申請書物件選択_物件名.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_建築確認申請書物件選択_物件名.TabIndex = 12
        Me.Label_建築確認申請書物件選択_物件名.Text = "物件名"
        '
        'Label_建築確認申請書物件選択_市区郡
        '
        Me.Label_建築確認申請書物件選択_市区郡.AutoSize = True
        Me.Label_建築確認申請書物件選択_市区郡.Location = New System.Drawing.Point(108, 166)
        Me.Label_建築確認申請書物件選択_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認申請書物件選択_市区郡.Name = "Label_建築確認申請書物件選択_市区郡"
        Me.Label_建築確認申請書物件選択_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_建築確認申請書物件選択_市区郡.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_建築確認申請書物件選択_市区郡.TabIndex = 26
        Me.Label_建築確認申請書物件選択_市区郡.Text = "市区郡"
        '
        'TextBox_建築確認申請書物件選択_物件名
        '
        Me.TextBox_建築確認申請書物件選択_物件名.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築確認申請書物件選択_物件名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築確認申請書物件選択_物件名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築確認申請書物件選択_物件名.Location = New System.Drawing.Point(106, 38)
        Me.TextBox_建築確認申請書物件選択_物件名.MultiTextWidthB = 0
        Me.TextBox_建築確認申請書物件選択_物件名.Name = "TextBox_建築確認申請書物件選択_物件名"
        Me.TextBox_建築確認申請書物件選択_物件名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_建築確認申請書物件選択_物件名.TabIndex = 13
        '
        'Label_建築確認申請書物件選択_都道府県
        '
        Me.Label_建築確認申請書物件選択_都道府県.AutoSize = True
        Me.Label_建築確認申請書物件選択_都道府県.Location = New System.Drawing.Point(108, 141)
        Me.Label_建築確認申請書物件選択_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認申請書物件選択_都道府県.Name = "Label_建築確認申請書物件選択_都道府県"
        Me.Label_建築確認申請書物件選択_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_建築確認申請書物件選択_都道府県.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_建築確認申請書物件選択_都道府県.TabIndex = 25
        Me.Label_建築確認申請書物件選択_都道府県.Text = "都道府県"
        '
        'Label_建築確認申請書物件選択_建築主名
        '
        Me.Label_建築確認申請書物件選択_建築主名.AutoSize = True
        Me.Label_建築確認申請書物件選択_建築主名.Location = New System.Drawing.Point(18, 66)
        Me.Label_建築確認申請書物件選択_建築主名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認申請書物件選択_建築主名.Name = "Label_建築確認申請書物件選択_建築主名"
        Me.Label_建築確認申請書物件選択_建築主名.Size = New System.Drawing.Size(53, 12)
        Me.Label_建築確認申請書物件選択_建築主名.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_建築確認申請書物件選択_建築主名.TabIndex = 15
        Me.Label_建築確認申請書物件選択_建築主名.Text = "建築主名"
        '
        'ComboBox_建築確認申請書物件選択_都道府県
        '
        Me.ComboBox_建築確認申請書物件選択_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_建築確認申請書物件選択_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_建築確認申請書物件選択_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_建築確認申請書物件選択_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_建築確認申請書物件選択_都道府県.FormattingEnabled = True
        Me.ComboBox_建築確認申請書物件選択_都道府県.ListStyle = JALMETRO.NormalComboBox.EnumStyle.[Normal]
        Me.ComboBox_建築確認申請書物件選択_都道府県.Location = New System.Drawing.Point(188, 138)
        Me.ComboBox_建築確認申請書物件選択_都道府県.Name = "ComboBox_建築確認申請書物件選択_都道府県"
        Me.ComboBox_建築確認申請書物件選択_都道府県.Size = New System.Drawing.Size(213, 20)
        Me.ComboBox_建築確認申請書物件選択_都道府県.TabIndex = 18
        '
        'TextBox_建築確認申請書物件選択_建築主名
        '
        Me.TextBox_建築確認申請書物件選択_建築主名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築確認申請書物件選択_建築主名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築確認申請書物件選択_建築主名.Location = New System.Drawing.Point(106, 63)
        Me.TextBox_建築確認申請書物件選択_建築主名.MultiTextWidthB = 0
        Me.TextBox_建築確認申請書物件選択_建築主名.Name = "TextBox_建築確認申請書物件選択_建築主名"
        Me.TextBox_建築確認申請書物件選択_建築主名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_建築確認申請書物件選択_建築主名.TabIndex = 14
        '
        'Label_建築確認申請書物件選択_住所
        '
        Me.Label_建築確認申請書物件選択_住所.AutoSize = True
        Me.Label_建築確認申請書物件選択_住所.Location = New System.Drawing.Point(18, 141)
        Me.Label_建築確認申請書物件選択_住所.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認申請書物件選択_住所.Name = "Label_建築確認申請書物件選択_住所"
        Me.Label_建築確認申請書物件選択_住所.Size = New System.Drawing.Size(29, 12)
        Me.Label_建築確認申請書物件選択_住所.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_建築確認申請書物件選択_住所.TabIndex = 24
        Me.Label_建築確認申請書物件選択_住所.Text = "住所"
        '
        'Label_建築確認申請書物件選択_代理者名
        '
        Me.Label_建築確認申請書物件選択_代理者名.AccessibleDescription = ""
        Me.Label_建築確認申請書物件選択_代理者名.AutoSize = True
        Me.Label_建築確認申請書物件選択_代理者名.Location = New System.Drawing.Point(18, 91)
        Me.Label_建築確認申請書物件選択_代理者名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認申請書物件選択_代理者名.Name = "Label_建築確認申請書物件選択_代理者名"
        Me.Label_建築確認申請書物件選択_代理者名.Size = New System.Drawing.Size(53, 12)
        Me.Label_建築確認申請書物件選択_代理者名.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_建築確認申請書物件選択_代理者名.TabIndex = 19
        Me.Label_建築確認申請書物件選択_代理者名.Text = "代理者名"
        Me.Label_建築確認申請書物件選択_代理者名.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_建築確認申請書物件選択_設計者名
        '
        Me.TextBox_建築確認申請書物件選択_設計者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築確認申請書物件選択_設計者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築確認申請書物件選択_設計者名.Location = New System.Drawing.Point(106, 113)
        Me.TextBox_建築確認申請書物件選択_設計者名.MultiTextWidthB = 0
        Me.TextBox_建築確認申請書物件選択_設計者名.Name = "TextBox_建築確認申請書物件選択_設計者名"
        Me.TextBox_建築確認申請書物件選択_設計者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_建築確認申請書物件選択_設計者名.TabIndex = 17
        '
        'TextBox_建築確認申請書物件選択_代理者名
        '
        Me.TextBox_建築確認申請書物件選択_代理者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築確認申請書物件選択_代理者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築確認申請書物件選択_代理者名.Location = New System.Drawing.Point(106, 88)
        Me.TextBox_建築確認申請書物件選択_代理者名.MultiTextWidthB = 0
        Me.TextBox_建築確認申請書物件選択_代理者名.Name = "TextBox_建築確認申請書物件選択_代理者名"
        Me.TextBox_建築確認申請書物件選択_代理者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_建築確認申請書物件選択_代理者名.TabIndex = 16
        '
        'Label_建築確認申請書物件選択_設計者名
        '
        Me.Label_建築確認申請書物件選択_設計者名.AutoSize = True
        Me.Label_建築確認申請書物件選択_設計者名.Location = New System.Drawing.Point(18, 116)
        Me.Label_建築確認申請書物件選択_設計者名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認申請書物件選択_設計者名.Name = "Label_建築確認申請書物件選択_設計者名"
        Me.Label_建築確認申請書物件選択_設計者名.Size = New System.Drawing.Size(53, 12)
        Me.Label_建築確認申請書物件選択_設計者名.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_建築確認申請書物件選択_設計者名.TabIndex = 22
        Me.Label_建築確認申請書物件選択_設計者名.Text = "設計者名"
        '
        'TabPage_申請ファイル読込
        '
        Me.TabPage_申請ファイル読込.BackColor = System.Drawing.Color.Transparent
        Me.TabPage_申請ファイル読込.Controls.Add(Me.TakingButton_申請ファイル読込)
        Me.TabPage_申請ファイル読込.Controls.Add(Me.TextBox_申請ファイル読込)
        Me.TabPage_申請ファイル読込.Controls.Add(Me.FileOpenButton_申請ファイル読込)
        Me.TabPage_申請ファイル読込.Controls.Add(Me.Label_申請ファイル読込)
        Me.TabPage_申請ファイル読込.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_申請ファイル読込.Name = "TabPage_申請ファイル読込"
        Me.TabPage_申請ファイル読込.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_申請ファイル読込.Size = New System.Drawing.Size(512, 374)
        Me.TabPage_申請ファイル読込.TabIndex = 3
        Me.TabPage_申請ファイル読込.Text = "申請ファイル読込"
        Me.TabPage_申請ファイル読込.UseVisualStyleBackColor = True
        '
        'TakingButton_申請ファイル読込
        '
        Me.TakingButton_申請ファイル読込.Location = New System.Drawing.Point(418, 92)
        Me.TakingButton_申請ファイル読込.Name = "TakingButton_申請ファイル読込"
        Me.TakingButton_申請ファイル読込.Size = New System.Drawing.Size(75, 23)
        Me.TakingButton_申請ファイル読込.TabIndex = 2
        Me.TakingButton_申請ファイル読込.Tag = ""
        Me.TakingButton_申請ファイル読込.Text = "取込"
        Me.TakingButton_申請ファイル読込.UseVisualStyleBackColor = True
        '
        'TextBox_申請ファイル読込
        '
        Me.TextBox_申請ファイル読込.BackColor = System.Drawing.Color.White
        Me.TextBox_申請ファイル読込.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_申請ファイル読込.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_申請ファイル読込.Location = New System.Drawing.Point(19, 52)
        Me.TextBox_申請ファイル読込.MultiTextWidthB = 0
        Me.TextBox_申請ファイル読込.Name = "TextBox_申請ファイル読込"
        Me.TextBox_申請ファイル読込.Size = New System.Drawing.Size(385, 19)
        Me.TextBox_申請ファイル読込.TabIndex = 0
        Me.TextBox_申請ファイル読込.Tag = ""
        '
        'FileOpenButton_申請ファイル読込
        '
        Me.FileOpenButton_申請ファイル読込.Filter = Nothing
        Me.FileOpenButton_申請ファイル読込.Location = New System.Drawing.Point(418, 50)
        Me.FileOpenButton_申請ファイル読込.Name = "FileOpenButton_申請ファイル読込"
        Me.FileOpenButton_申請ファイル読込.Size = New System.Drawing.Size(75, 23)
        Me.FileOpenButton_申請ファイル読込.TabIndex = 1
        Me.FileOpenButton_申請ファイル読込.Tag = ""
        Me.FileOpenButton_申請ファイル読込.Text = "参照"
        Me.FileOpenButton_申請ファイル読込.Title = Nothing
        Me.FileOpenButton_申請ファイル読込.UseVisualStyleBackColor = True
        '
        'Label_申請ファイル読込
        '
        Me.Label_申請ファイル読込.AutoSize = True
        Me.Label_申請ファイル読込.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申請ファイル読込.Location = New System.Drawing.Point(17, 19)
        Me.Label_申請ファイル読込.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請ファイル読込.Name = "Label_申請ファイル読込"
        Me.Label_申請ファイル読込.Size = New System.Drawing.Size(87, 12)
        Me.Label_申請ファイル読込.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_申請ファイル読込.TabIndex = 0
        Me.Label_申請ファイル読込.Tag = ""
        Me.Label_申請ファイル読込.Text = "申請ファイル読込"
        '
        'TabPage_エクスポートファイル読込
        '
        Me.TabPage_エクスポートファイル読込.Controls.Add(Me.TakingButton_エクスポートファイル読込)
        Me.TabPage_エクスポートファイル読込.Controls.Add(Me.TextBox_エクスポートファイル読込)
        Me.TabPage_エクスポートファイル読込.Controls.Add(Me.FileOpenButton_エクスポートファイル読込)
        Me.TabPage_エクスポートファイル読込.Controls.Add(Me.Label_エクスポートファイル読込)
        Me.TabPage_エクスポートファイル読込.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_エクスポートファイル読込.Name = "TabPage_エクスポートファイル読込"
        Me.TabPage_エクスポートファイル読込.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_エクスポートファイル読込.Size = New System.Drawing.Size(512, 374)
        Me.TabPage_エクスポートファイル読込.TabIndex = 4
        Me.TabPage_エクスポートファイル読込.Text = "エクスポートファイル読込"
        Me.TabPage_エクスポートファイル読込.UseVisualStyleBackColor = True
        '
        'TakingButton_エクスポートファイル読込
        '
        Me.TakingButton_エクスポートファイル読込.Location = New System.Drawing.Point(418, 92)
        Me.TakingButton_エクスポートファイル読込.Name = "TakingButton_エクスポートファイル読込"
        Me.TakingButton_エクスポートファイル読込.Size = New System.Drawing.Size(75, 23)
        Me.TakingButton_エクスポートファイル読込.TabIndex = 3
        Me.TakingButton_エクスポートファイル読込.Tag = ""
        Me.TakingButton_エクスポートファイル読込.Text = "取込"
        Me.TakingButton_エクスポートファイル読込.UseVisualStyleBackColor = True
        '
        'TextBox_エクスポートファイル読込
        '
        Me.TextBox_エクスポートファイル読込.BackColor = System.Drawing.Color.White
        Me.TextBox_エクスポートファイル読込.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_エクスポートファイル読込.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_エクスポートファイル読込.Location = New System.Drawing.Point(19, 52)
        Me.TextBox_エクスポートファイル読込.MultiTextWidthB = 0
        Me.TextBox_エクスポートファイル読込.Name = "TextBox_エクスポートファイル読込"
        Me.TextBox_エクスポートファイル読込.Size = New System.Drawing.Size(385, 19)
        Me.TextBox_エクスポートファイル読込.TabIndex = 1
        Me.TextBox_エクスポートファイル読込.Tag = ""
        '
        'FileOpenButton_エクスポートファイル読込
        '
        Me.FileOpenButton_エクスポートファイル読込.Filter = Nothing
        Me.FileOpenButton_エクスポートファイル読込.Location = New System.Drawing.Point(418, 50)
        Me.FileOpenButton_エクスポートファイル読込.Name = "FileOpenButton_エクスポートファイル読込"
        Me.FileOpenButton_エクスポートファイル読込.Size = New System.Drawing.Size(75, 23)
        Me.FileOpenButton_エクスポートファイル読込.TabIndex = 2
        Me.FileOpenButton_エクスポートファイル読込.Tag = ""
        Me.FileOpenButton_エクスポートファイル読込.Text = "参照"
        Me.FileOpenButton_エクスポートファイル読込.Title = Nothing
        Me.FileOpenButton_エクスポートファイル読込.UseVisualStyleBackColor = True
        '
        'Label_エクスポートファイル読込
        '
        Me.Label_エクスポートファイル読込.AutoSize = True
        Me.Label_エクスポートファイル読込.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_エクスポートファイル読込.Location = New System.Drawing.Point(17, 19)
        Me.Label_エクスポートファイル読込.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_エクスポートファイル読込.Name = "Label_エクスポートファイル読込"
        Me.Label_エクスポートファイル読込.Size = New System.Drawing.Size(117, 12)
        Me.Label_エクスポートファイル読込.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_エクスポートファイル読込.TabIndex = 0
        Me.Label_エクスポートファイル読込.Tag = ""
        Me.Label_エクスポートファイル読込.Text = "エクスポートファイル読込"
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(435, 455)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_申請書情報
        '
        Me.TableLayoutPanel_申請書情報.ColumnCount = 2
        Me.TableLayoutPanel_申請書情報.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.24806!))
        Me.TableLayoutPanel_申請書情報.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 82.75194!))
        Me.TableLayoutPanel_申請書情報.Controls.Add(Me.Label_申請書種別, 0, 0)
        Me.TableLayoutPanel_申請書情報.Controls.Add(Me.Label_申請書種別_表示, 1, 0)
        Me.TableLayoutPanel_申請書情報.Location = New System.Drawing.Point(12, 9)
        Me.TableLayoutPanel_申請書情報.Name = "TableLayoutPanel_申請書情報"
        Me.TableLayoutPanel_申請書情報.RowCount = 1
        Me.TableLayoutPanel_申請書情報.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_申請書情報.Size = New System.Drawing.Size(516, 25)
        Me.TableLayoutPanel_申請書情報.TabIndex = 0
        '
        'Label_申請書種別
        '
        Me.Label_申請書種別.AutoSize = True
        Me.Label_申請書種別.BackColor = System.Drawing.Color.Green
        Me.Label_申請書種別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_申請書種別.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申請書種別.ForeColor = System.Drawing.Color.White
        Me.Label_申請書種別.Location = New System.Drawing.Point(0, 0)
        Me.Label_申請書種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請書種別.Name = "Label_申請書種別"
        Me.Label_申請書種別.Size = New System.Drawing.Size(88, 25)
        Me.Label_申請書種別.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_申請書種別.TabIndex = 2
        Me.Label_申請書種別.Text = "  申請書種別"
        Me.Label_申請書種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_申請書種別_表示
        '
        Me.Label_申請書種別_表示.AutoSize = True
        Me.Label_申請書種別_表示.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_申請書種別_表示.Location = New System.Drawing.Point(88, 0)
        Me.Label_申請書種別_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請書種別_表示.Name = "Label_申請書種別_表示"
        Me.Label_申請書種別_表示.Size = New System.Drawing.Size(428, 25)
        Me.Label_申請書種別_表示.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_申請書種別_表示.TabIndex = 3
        Me.Label_申請書種別_表示.Text = "申請書種別の表示"
        Me.Label_申請書種別_表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築確認申請書物件選択_説明
        '
        Me.Label_建築確認申請書物件選択_説明.AutoSize = True
        Me.Label_建築確認申請書物件選択_説明.Location = New System.Drawing.Point(18, 13)
        Me.Label_建築確認申請書物件選択_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認申請書物件選択_説明.Name = "Label_建築確認申請書物件選択_説明"
        Me.Label_建築確認申請書物件選択_説明.Size = New System.Drawing.Size(435, 12)
        Me.Label_建築確認申請書物件選択_説明.Style = JALMETRO.NormalLabel.EnumStyle.[Normal]
        Me.Label_建築確認申請書物件選択_説明.TabIndex = 27
        Me.Label_建築確認申請書物件選択_説明.Text = "お使いのPC内に保存されている建築確認申請書作成ツールの物件データを読み込みます。"
        '
        '申請書データ読込ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(544, 491)
        Me.Controls.Add(Me.TableLayoutPanel_申請書情報)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "申請書データ読込ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "申請書データ読込"
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_他物件選択.ResumeLayout(False)
        Me.TabPage_他物件選択.PerformLayout()
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_建築確認申請書物件選択.ResumeLayout(False)
        Me.TabPage_建築確認申請書物件選択.PerformLayout()
        CType(Me.DataGridView_建築確認申請書物件選択_物件選択, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_申請ファイル読込.ResumeLayout(False)
        Me.TabPage_申請ファイル読込.PerformLayout()
        Me.TabPage_エクスポートファイル読込.ResumeLayout(False)
        Me.TabPage_エクスポートファイル読込.PerformLayout()
        Me.TableLayoutPanel_申請書情報.ResumeLayout(False)
        Me.TableLayoutPanel_申請書情報.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_他物件選択 As System.Windows.Forms.TabPage
    Friend WithEvents CloseButton As NormalButton
    Friend WithEvents TextBox_市区郡 As NormalTextBox
    Friend WithEvents Label_物件名 As NormalLabel
    Friend WithEvents Label_市区郡 As NormalLabel
    Friend WithEvents TextBox_物件名 As NormalTextBox
    Friend WithEvents Label_都道府県 As NormalLabel
    Friend WithEvents Label_建築主名 As NormalLabel
    Friend WithEvents ComboBox_都道府県 As NormalComboBox
    Friend WithEvents TextBox_建築主名 As NormalTextBox
    Friend WithEvents Label_住所 As NormalLabel
    Friend WithEvents Label_代理者名 As NormalLabel
    Friend WithEvents TextBox_設計者名 As NormalTextBox
    Friend WithEvents TextBox_代理者名 As NormalTextBox
    Friend WithEvents Label_設計者名 As NormalLabel
    Friend WithEvents SerchButton As NormalButton
    Friend WithEvents SearchDataGridView As NormalDataGridView
    Friend WithEvents TabPage_申請ファイル読込 As System.Windows.Forms.TabPage
    Friend WithEvents TakingButton_申請ファイル読込 As NormalButton
    Friend WithEvents TextBox_申請ファイル読込 As NormalTextBox
    Friend WithEvents FileOpenButton_申請ファイル読込 As FileOpenButton
    Friend WithEvents Label_申請ファイル読込 As NormalLabel
    Friend WithEvents TableLayoutPanel_申請書情報 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabPage_エクスポートファイル読込 As System.Windows.Forms.TabPage
    Friend WithEvents TakingButton_エクスポートファイル読込 As NormalButton
    Friend WithEvents TextBox_エクスポートファイル読込 As NormalTextBox
    Friend WithEvents FileOpenButton_エクスポートファイル読込 As FileOpenButton
    Friend WithEvents Label_エクスポートファイル読込 As NormalLabel
    Friend WithEvents Label_申請書種別 As NormalLabel
    Friend WithEvents Label_申請書種別_表示 As NormalLabel
    Friend WithEvents TabPage_建築確認申請書物件選択 As TabPage
    Friend WithEvents DataGridView_建築確認申請書物件選択_物件選択 As NormalDataGridView
    Friend WithEvents Button_建築確認申請書物件選択_検索 As NormalButton
    Friend WithEvents TextBox_建築確認申請書物件選択_市区郡 As NormalTextBox
    Friend WithEvents Label_建築確認申請書物件選択_物件名 As NormalLabel
    Friend WithEvents Label_建築確認申請書物件選択_市区郡 As NormalLabel
    Friend WithEvents TextBox_建築確認申請書物件選択_物件名 As NormalTextBox
    Friend WithEvents Label_建築確認申請書物件選択_都道府県 As NormalLabel
    Friend WithEvents Label_建築確認申請書物件選択_建築主名 As NormalLabel
    Friend WithEvents ComboBox_建築確認申請書物件選択_都道府県 As NormalComboBox
    Friend WithEvents TextBox_建築確認申請書物件選択_建築主名 As NormalTextBox
    Friend WithEvents Label_建築確認申請書物件選択_住所 As NormalLabel
    Friend WithEvents Label_建築確認申請書物件選択_代理者名 As NormalLabel
    Friend WithEvents TextBox_建築確認申請書物件選択_設計者名 As NormalTextBox
    Friend WithEvents TextBox_建築確認申請書物件選択_代理者名 As NormalTextBox
    Friend WithEvents Label_建築確認申請書物件選択_設計者名 As NormalLabel
    Friend WithEvents Column_物件名 As DataGridViewTextBoxColumn
    Friend WithEvents Column_建築主名 As DataGridViewTextBoxColumn
    Friend WithEvents Column_地名地番 As DataGridViewTextBoxColumn
    Friend WithEvents Column_更新日 As DataGridViewTextBoxColumn
    Friend WithEvents Column_物件ID As DataGridViewTextBoxColumn
    Friend WithEvents Column_選択 As DataGridViewButtonColumn
    Friend WithEvents Column_建築確認申請書物件選択_物件名 As DataGridViewTextBoxColumn
    Friend WithEvents Column_建築確認申請書物件選択_建築主名 As DataGridViewTextBoxColumn
    Friend WithEvents Column_建築確認申請書物件選択_地名地番 As DataGridViewTextBoxColumn
    Friend WithEvents Column_建築確認申請書物件選択_更新日 As DataGridViewTextBoxColumn
    Friend WithEvents Column_建築確認申請書物件選択_物件ID As DataGridViewTextBoxColumn
    Friend WithEvents Column_建築確認申請書物件選択_申請書ID As DataGridViewTextBoxColumn
    Friend WithEvents Column_建築確認申請書物件選択_選択 As DataGridViewButtonColumn
    Friend WithEvents Label_建築確認申請書物件選択_説明 As NormalLabel
End Class
