<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタ設定画面
    Inherits JALMETRO.MasterUserControl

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BuildingMasterTab = New System.Windows.Forms.TabControl()
        Me.BuildingOwnerTabPage = New System.Windows.Forms.TabPage()
        Me.BuildingOwnerDataGridView = New JALMETRO.CustomMasterDataGridView()
        Me.建築主_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.建築主_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.建築主_氏名 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_氏名フリガナ = New JALMETRO.NormalDataGridView.CustomTextBoxColumnKatakanaHalf()
        Me.建築主_会社名 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_会社名フリガナ = New JALMETRO.NormalDataGridView.CustomTextBoxColumnKatakanaHalf()
        Me.建築主_郵便番号 = New JALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.建築主_住所_都道府県 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.建築主_住所_市区郡 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_住所_区町村 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_住所_番地 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_電話番号 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.建築主_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BottomPanel1 = New System.Windows.Forms.Panel()
        Me.BuildingOwnerImportButton = New JALMETRO.NormalButton()
        Me.BuildingOwnerExportButton = New JALMETRO.NormalButton()
        Me.BuildingOwnerSaveButton = New JALMETRO.NormalButton()
        Me.BuildingAgentTabPage = New System.Windows.Forms.TabPage()
        Me.BuildingAgentDataGridView = New JALMETRO.CustomMasterDataGridView()
        Me.BottomPanel2 = New System.Windows.Forms.Panel()
        Me.BuildingAgentImportButton = New JALMETRO.NormalButton()
        Me.BuildingAgentExportButton = New JALMETRO.NormalButton()
        Me.BuildingAgentSaveButton = New JALMETRO.NormalButton()
        Me.TitleLabel = New JALMETRO.NormalLabel()
        Me.代理者_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.代理者_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.代理者_氏名 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_資格_種別 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_資格_登録先 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_資格_登録番号 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_建築士事務所名_種別 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_建築士事務所名_登録先 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_建築士事務所名_登録番号 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_建築士事務所名_事務所名 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_郵便番号 = New JALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.代理者_所在地_都道府県 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_所在地_市区郡 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_所在地_区町村 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_所在地_番地 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_電話番号 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.代理者_作成した設計図書 = New JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BuildingMasterTab.SuspendLayout()
        Me.BuildingOwnerTabPage.SuspendLayout()
        CType(Me.BuildingOwnerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel1.SuspendLayout()
        Me.BuildingAgentTabPage.SuspendLayout()
        CType(Me.BuildingAgentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BuildingMasterTab
        '
        Me.BuildingMasterTab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BuildingMasterTab.Controls.Add(Me.BuildingOwnerTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.BuildingAgentTabPage)
        Me.BuildingMasterTab.Location = New System.Drawing.Point(22, 50)
        Me.BuildingMasterTab.Name = "BuildingMasterTab"
        Me.BuildingMasterTab.SelectedIndex = 0
        Me.BuildingMasterTab.Size = New System.Drawing.Size(810, 640)
        Me.BuildingMasterTab.TabIndex = 1
        '
        'BuildingOwnerTabPage
        '
        Me.BuildingOwnerTabPage.Controls.Add(Me.BuildingOwnerDataGridView)
        Me.BuildingOwnerTabPage.Controls.Add(Me.BottomPanel1)
        Me.BuildingOwnerTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BuildingOwnerTabPage.Name = "BuildingOwnerTabPage"
        Me.BuildingOwnerTabPage.Size = New System.Drawing.Size(802, 614)
        Me.BuildingOwnerTabPage.TabIndex = 0
        Me.BuildingOwnerTabPage.Text = "建築主"
        Me.BuildingOwnerTabPage.UseVisualStyleBackColor = True
        '
        'BuildingOwnerDataGridView
        '
        Me.BuildingOwnerDataGridView.AllowUserToDeleteRows = False
        Me.BuildingOwnerDataGridView.AllowUserToResizeRows = False
        Me.BuildingOwnerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuildingOwnerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.建築主_選択, Me.建築主_削除, Me.建築主_氏名, Me.建築主_氏名フリガナ, Me.建築主_会社名, Me.建築主_会社名フリガナ, Me.建築主_郵便番号, Me.建築主_住所_都道府県, Me.建築主_住所_市区郡, Me.建築主_住所_区町村, Me.建築主_住所_番地, Me.建築主_電話番号, Me.建築主_状態フラグ})
        Me.BuildingOwnerDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BuildingOwnerDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.BuildingOwnerDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BuildingOwnerDataGridView.MultiSelect = False
        Me.BuildingOwnerDataGridView.Name = "BuildingOwnerDataGridView"
        Me.BuildingOwnerDataGridView.RowHeadersVisible = False
        Me.BuildingOwnerDataGridView.RowTemplate.Height = 21
        Me.BuildingOwnerDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.BuildingOwnerDataGridView.TabIndex = 0
        '
        '建築主_選択
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.建築主_選択.DefaultCellStyle = DataGridViewCellStyle1
        Me.建築主_選択.Frozen = True
        Me.建築主_選択.HeaderText = ""
        Me.建築主_選択.Name = "建築主_選択"
        Me.建築主_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築主_選択.Text = "選択"
        Me.建築主_選択.UseColumnTextForButtonValue = True
        Me.建築主_選択.Width = 50
        '
        '建築主_削除
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.建築主_削除.DefaultCellStyle = DataGridViewCellStyle2
        Me.建築主_削除.Frozen = True
        Me.建築主_削除.HeaderText = ""
        Me.建築主_削除.Name = "建築主_削除"
        Me.建築主_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築主_削除.Text = "削除"
        Me.建築主_削除.UseColumnTextForButtonValue = True
        Me.建築主_削除.Width = 50
        '
        '建築主_氏名
        '
        Me.建築主_氏名.DataPropertyName = "氏名"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_氏名.DefaultCellStyle = DataGridViewCellStyle3
        Me.建築主_氏名.HeaderText = "氏名"
        Me.建築主_氏名.MaxInputLength = 100
        Me.建築主_氏名.Name = "建築主_氏名"
        Me.建築主_氏名.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_氏名.Width = 120
        '
        '建築主_氏名フリガナ
        '
        Me.建築主_氏名フリガナ.DataPropertyName = "氏名のフリガナ"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_氏名フリガナ.DefaultCellStyle = DataGridViewCellStyle4
        Me.建築主_氏名フリガナ.HeaderText = "氏名のフリガナ"
        Me.建築主_氏名フリガナ.MaxInputLength = 100
        Me.建築主_氏名フリガナ.Name = "建築主_氏名フリガナ"
        Me.建築主_氏名フリガナ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_氏名フリガナ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_氏名フリガナ.Width = 150
        '
        '建築主_会社名
        '
        Me.建築主_会社名.DataPropertyName = "会社名"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_会社名.DefaultCellStyle = DataGridViewCellStyle5
        Me.建築主_会社名.HeaderText = "会社名"
        Me.建築主_会社名.MaxInputLength = 100
        Me.建築主_会社名.Name = "建築主_会社名"
        Me.建築主_会社名.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_会社名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_会社名.Width = 120
        '
        '建築主_会社名フリガナ
        '
        Me.建築主_会社名フリガナ.DataPropertyName = "会社名のフリガナ"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_会社名フリガナ.DefaultCellStyle = DataGridViewCellStyle6
        Me.建築主_会社名フリガナ.HeaderText = "会社名のフリガナ"
        Me.建築主_会社名フリガナ.MaxInputLength = 100
        Me.建築主_会社名フリガナ.Name = "建築主_会社名フリガナ"
        Me.建築主_会社名フリガナ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_会社名フリガナ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_会社名フリガナ.Width = 150
        '
        '建築主_郵便番号
        '
        Me.建築主_郵便番号.DataPropertyName = "郵便番号"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_郵便番号.DefaultCellStyle = DataGridViewCellStyle7
        Me.建築主_郵便番号.HeaderText = "郵便番号"
        Me.建築主_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.建築主_郵便番号.Mask = "000-0000"
        Me.建築主_郵便番号.Name = "建築主_郵便番号"
        Me.建築主_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        '建築主_住所_都道府県
        '
        Me.建築主_住所_都道府県.DataPropertyName = "住所_都道府県"
        DataGridViewCellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_住所_都道府県.DefaultCellStyle = DataGridViewCellStyle8
        Me.建築主_住所_都道府県.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.建築主_住所_都道府県.HeaderText = "住所（都道府県）"
        Me.建築主_住所_都道府県.Name = "建築主_住所_都道府県"
        Me.建築主_住所_都道府県.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_住所_都道府県.Width = 120
        '
        '建築主_住所_市区郡
        '
        Me.建築主_住所_市区郡.DataPropertyName = "住所_市区郡"
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_住所_市区郡.DefaultCellStyle = DataGridViewCellStyle9
        Me.建築主_住所_市区郡.HeaderText = "住所（市区郡）"
        Me.建築主_住所_市区郡.MaxInputLength = 16
        Me.建築主_住所_市区郡.Name = "建築主_住所_市区郡"
        Me.建築主_住所_市区郡.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_住所_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_住所_市区郡.Width = 110
        '
        '建築主_住所_区町村
        '
        Me.建築主_住所_区町村.DataPropertyName = "住所_区町村"
        DataGridViewCellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_住所_区町村.DefaultCellStyle = DataGridViewCellStyle10
        Me.建築主_住所_区町村.HeaderText = "住所（区町村）"
        Me.建築主_住所_区町村.MaxInputLength = 40
        Me.建築主_住所_区町村.Name = "建築主_住所_区町村"
        Me.建築主_住所_区町村.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_住所_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_住所_区町村.Width = 120
        '
        '建築主_住所_番地
        '
        Me.建築主_住所_番地.DataPropertyName = "住所_番地"
        DataGridViewCellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_住所_番地.DefaultCellStyle = DataGridViewCellStyle11
        Me.建築主_住所_番地.HeaderText = "住所（番地）"
        Me.建築主_住所_番地.MaxInputLength = 100
        Me.建築主_住所_番地.Name = "建築主_住所_番地"
        Me.建築主_住所_番地.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_住所_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '建築主_電話番号
        '
        Me.建築主_電話番号.DataPropertyName = "電話番号"
        DataGridViewCellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_電話番号.DefaultCellStyle = DataGridViewCellStyle12
        Me.建築主_電話番号.HeaderText = "電話番号"
        Me.建築主_電話番号.MaxInputLength = 20
        Me.建築主_電話番号.Name = "建築主_電話番号"
        Me.建築主_電話番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_電話番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '建築主_状態フラグ
        '
        DataGridViewCellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_状態フラグ.DefaultCellStyle = DataGridViewCellStyle13
        Me.建築主_状態フラグ.HeaderText = "状態フラグ"
        Me.建築主_状態フラグ.Name = "建築主_状態フラグ"
        Me.建築主_状態フラグ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_状態フラグ.Visible = False
        '
        'BottomPanel1
        '
        Me.BottomPanel1.Controls.Add(Me.BuildingOwnerImportButton)
        Me.BottomPanel1.Controls.Add(Me.BuildingOwnerExportButton)
        Me.BottomPanel1.Controls.Add(Me.BuildingOwnerSaveButton)
        Me.BottomPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel1.Location = New System.Drawing.Point(0, 564)
        Me.BottomPanel1.Name = "BottomPanel1"
        Me.BottomPanel1.Size = New System.Drawing.Size(802, 50)
        Me.BottomPanel1.TabIndex = 2
        '
        'BuildingOwnerImportButton
        '
        Me.BuildingOwnerImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingOwnerImportButton.Location = New System.Drawing.Point(130, 8)
        Me.BuildingOwnerImportButton.Name = "BuildingOwnerImportButton"
        Me.BuildingOwnerImportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingOwnerImportButton.TabIndex = 2
        Me.BuildingOwnerImportButton.Text = "マスタインポート"
        Me.BuildingOwnerImportButton.UseVisualStyleBackColor = True
        '
        'BuildingOwnerExportButton
        '
        Me.BuildingOwnerExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingOwnerExportButton.Location = New System.Drawing.Point(15, 8)
        Me.BuildingOwnerExportButton.Name = "BuildingOwnerExportButton"
        Me.BuildingOwnerExportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingOwnerExportButton.TabIndex = 1
        Me.BuildingOwnerExportButton.Text = "マスタエクスポート"
        Me.BuildingOwnerExportButton.UseVisualStyleBackColor = True
        '
        'BuildingOwnerSaveButton
        '
        Me.BuildingOwnerSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BuildingOwnerSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.BuildingOwnerSaveButton.Name = "BuildingOwnerSaveButton"
        Me.BuildingOwnerSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.BuildingOwnerSaveButton.TabIndex = 3
        Me.BuildingOwnerSaveButton.Text = "保存"
        Me.BuildingOwnerSaveButton.UseVisualStyleBackColor = True
        '
        'BuildingAgentTabPage
        '
        Me.BuildingAgentTabPage.Controls.Add(Me.BuildingAgentDataGridView)
        Me.BuildingAgentTabPage.Controls.Add(Me.BottomPanel2)
        Me.BuildingAgentTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BuildingAgentTabPage.Name = "BuildingAgentTabPage"
        Me.BuildingAgentTabPage.Size = New System.Drawing.Size(802, 614)
        Me.BuildingAgentTabPage.TabIndex = 1
        Me.BuildingAgentTabPage.Text = "代理者、設計者"
        Me.BuildingAgentTabPage.UseVisualStyleBackColor = True
        '
        'BuildingAgentDataGridView
        '
        Me.BuildingAgentDataGridView.AllowUserToDeleteRows = False
        Me.BuildingAgentDataGridView.AllowUserToResizeRows = False
        Me.BuildingAgentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuildingAgentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.代理者_選択, Me.代理者_削除, Me.代理者_氏名, Me.代理者_資格_種別, Me.代理者_資格_登録先, Me.代理者_資格_登録番号, Me.代理者_建築士事務所名_種別, Me.代理者_建築士事務所名_登録先, Me.代理者_建築士事務所名_登録番号, Me.代理者_建築士事務所名_事務所名, Me.代理者_郵便番号, Me.代理者_所在地_都道府県, Me.代理者_所在地_市区郡, Me.代理者_所在地_区町村, Me.代理者_所在地_番地, Me.代理者_電話番号, Me.代理者_作成した設計図書, Me.代理者_状態フラグ})
        Me.BuildingAgentDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BuildingAgentDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.BuildingAgentDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BuildingAgentDataGridView.MultiSelect = False
        Me.BuildingAgentDataGridView.Name = "BuildingAgentDataGridView"
        Me.BuildingAgentDataGridView.RowHeadersVisible = False
        Me.BuildingAgentDataGridView.RowTemplate.Height = 21
        Me.BuildingAgentDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.BuildingAgentDataGridView.TabIndex = 2
        '
        'BottomPanel2
        '
        Me.BottomPanel2.Controls.Add(Me.BuildingAgentImportButton)
        Me.BottomPanel2.Controls.Add(Me.BuildingAgentExportButton)
        Me.BottomPanel2.Controls.Add(Me.BuildingAgentSaveButton)
        Me.BottomPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel2.Location = New System.Drawing.Point(0, 564)
        Me.BottomPanel2.Name = "BottomPanel2"
        Me.BottomPanel2.Size = New System.Drawing.Size(802, 50)
        Me.BottomPanel2.TabIndex = 4
        '
        'BuildingAgentImportButton
        '
        Me.BuildingAgentImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingAgentImportButton.Location = New System.Drawing.Point(130, 8)
        Me.BuildingAgentImportButton.Name = "BuildingAgentImportButton"
        Me.BuildingAgentImportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingAgentImportButton.TabIndex = 2
        Me.BuildingAgentImportButton.Text = "マスタインポート"
        Me.BuildingAgentImportButton.UseVisualStyleBackColor = True
        '
        'BuildingAgentExportButton
        '
        Me.BuildingAgentExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingAgentExportButton.Location = New System.Drawing.Point(15, 8)
        Me.BuildingAgentExportButton.Name = "BuildingAgentExportButton"
        Me.BuildingAgentExportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingAgentExportButton.TabIndex = 1
        Me.BuildingAgentExportButton.Text = "マスタエクスポート"
        Me.BuildingAgentExportButton.UseVisualStyleBackColor = True
        '
        'BuildingAgentSaveButton
        '
        Me.BuildingAgentSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BuildingAgentSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.BuildingAgentSaveButton.Name = "BuildingAgentSaveButton"
        Me.BuildingAgentSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.BuildingAgentSaveButton.TabIndex = 3
        Me.BuildingAgentSaveButton.Text = "保存"
        Me.BuildingAgentSaveButton.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.SlateBlue
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(20, 10)
        Me.TitleLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(810, 30)
        Me.TitleLabel.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.TitleLabel.TabIndex = 17
        Me.TitleLabel.Text = "マスタ設定"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理者_選択
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.代理者_選択.DefaultCellStyle = DataGridViewCellStyle14
        Me.代理者_選択.Frozen = True
        Me.代理者_選択.HeaderText = ""
        Me.代理者_選択.Name = "代理者_選択"
        Me.代理者_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.代理者_選択.Text = "選択"
        Me.代理者_選択.UseColumnTextForButtonValue = True
        Me.代理者_選択.Width = 50
        '
        '代理者_削除
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.代理者_削除.DefaultCellStyle = DataGridViewCellStyle15
        Me.代理者_削除.Frozen = True
        Me.代理者_削除.HeaderText = ""
        Me.代理者_削除.Name = "代理者_削除"
        Me.代理者_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.代理者_削除.Text = "削除"
        Me.代理者_削除.UseColumnTextForButtonValue = True
        Me.代理者_削除.Width = 50
        '
        '代理者_氏名
        '
        Me.代理者_氏名.DataPropertyName = "氏名"
        DataGridViewCellStyle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_氏名.DefaultCellStyle = DataGridViewCellStyle16
        Me.代理者_氏名.HeaderText = "氏名"
        Me.代理者_氏名.MaxInputLength = 100
        Me.代理者_氏名.Name = "代理者_氏名"
        Me.代理者_氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_氏名.Width = 120
        '
        '代理者_資格_種別
        '
        Me.代理者_資格_種別.DataPropertyName = "資格_種別"
        DataGridViewCellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_資格_種別.DefaultCellStyle = DataGridViewCellStyle17
        Me.代理者_資格_種別.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_資格_種別.HeaderText = "資格（種別）"
        Me.代理者_資格_種別.Name = "代理者_資格_種別"
        Me.代理者_資格_種別.Width = 120
        '
        '代理者_資格_登録先
        '
        Me.代理者_資格_登録先.DataPropertyName = "資格_登録先"
        DataGridViewCellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_資格_登録先.DefaultCellStyle = DataGridViewCellStyle18
        Me.代理者_資格_登録先.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_資格_登録先.HeaderText = "資格（登録先）"
        Me.代理者_資格_登録先.Name = "代理者_資格_登録先"
        Me.代理者_資格_登録先.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_資格_登録先.Width = 130
        '
        '代理者_資格_登録番号
        '
        Me.代理者_資格_登録番号.DataPropertyName = "資格_登録番号"
        DataGridViewCellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_資格_登録番号.DefaultCellStyle = DataGridViewCellStyle19
        Me.代理者_資格_登録番号.HeaderText = "資格（登録番号）"
        Me.代理者_資格_登録番号.MaxInputLength = 20
        Me.代理者_資格_登録番号.Name = "代理者_資格_登録番号"
        Me.代理者_資格_登録番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_資格_登録番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_資格_登録番号.Width = 120
        '
        '代理者_建築士事務所名_種別
        '
        Me.代理者_建築士事務所名_種別.DataPropertyName = "建築士事務所名_種別"
        DataGridViewCellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_建築士事務所名_種別.DefaultCellStyle = DataGridViewCellStyle20
        Me.代理者_建築士事務所名_種別.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_建築士事務所名_種別.HeaderText = "建築士事務所名（種別）"
        Me.代理者_建築士事務所名_種別.Name = "代理者_建築士事務所名_種別"
        Me.代理者_建築士事務所名_種別.Width = 150
        '
        '代理者_建築士事務所名_登録先
        '
        Me.代理者_建築士事務所名_登録先.DataPropertyName = "建築士事務所名_登録先"
        DataGridViewCellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_建築士事務所名_登録先.DefaultCellStyle = DataGridViewCellStyle21
        Me.代理者_建築士事務所名_登録先.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_建築士事務所名_登録先.HeaderText = "建築士事務所名（登録先）"
        Me.代理者_建築士事務所名_登録先.Name = "代理者_建築士事務所名_登録先"
        Me.代理者_建築士事務所名_登録先.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_建築士事務所名_登録先.Width = 200
        '
        '代理者_建築士事務所名_登録番号
        '
        Me.代理者_建築士事務所名_登録番号.DataPropertyName = "建築士事務所名_登録番号"
        DataGridViewCellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_建築士事務所名_登録番号.DefaultCellStyle = DataGridViewCellStyle22
        Me.代理者_建築士事務所名_登録番号.HeaderText = "建築士事務所名（登録番号）"
        Me.代理者_建築士事務所名_登録番号.MaxInputLength = 20
        Me.代理者_建築士事務所名_登録番号.Name = "代理者_建築士事務所名_登録番号"
        Me.代理者_建築士事務所名_登録番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_建築士事務所名_登録番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_建築士事務所名_登録番号.Width = 180
        '
        '代理者_建築士事務所名_事務所名
        '
        Me.代理者_建築士事務所名_事務所名.DataPropertyName = "建築士事務所名_事務所名"
        DataGridViewCellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_建築士事務所名_事務所名.DefaultCellStyle = DataGridViewCellStyle23
        Me.代理者_建築士事務所名_事務所名.HeaderText = "建築士事務所名（事務所名）"
        Me.代理者_建築士事務所名_事務所名.MaxInputLength = 100
        Me.代理者_建築士事務所名_事務所名.Name = "代理者_建築士事務所名_事務所名"
        Me.代理者_建築士事務所名_事務所名.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_建築士事務所名_事務所名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_建築士事務所名_事務所名.Width = 180
        '
        '代理者_郵便番号
        '
        Me.代理者_郵便番号.DataPropertyName = "郵便番号"
        DataGridViewCellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_郵便番号.DefaultCellStyle = DataGridViewCellStyle24
        Me.代理者_郵便番号.HeaderText = "郵便番号"
        Me.代理者_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.代理者_郵便番号.Mask = "000-0000"
        Me.代理者_郵便番号.Name = "代理者_郵便番号"
        Me.代理者_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        '代理者_所在地_都道府県
        '
        Me.代理者_所在地_都道府県.DataPropertyName = "所在地_都道府県"
        DataGridViewCellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_所在地_都道府県.DefaultCellStyle = DataGridViewCellStyle25
        Me.代理者_所在地_都道府県.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_所在地_都道府県.HeaderText = "所在地（都道府県）"
        Me.代理者_所在地_都道府県.Name = "代理者_所在地_都道府県"
        Me.代理者_所在地_都道府県.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_所在地_都道府県.Width = 130
        '
        '代理者_所在地_市区郡
        '
        Me.代理者_所在地_市区郡.DataPropertyName = "所在地_市区郡"
        DataGridViewCellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_所在地_市区郡.DefaultCellStyle = DataGridViewCellStyle26
        Me.代理者_所在地_市区郡.HeaderText = "所在地（市区郡）"
        Me.代理者_所在地_市区郡.MaxInputLength = 16
        Me.代理者_所在地_市区郡.Name = "代理者_所在地_市区郡"
        Me.代理者_所在地_市区郡.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_所在地_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_所在地_市区郡.Width = 120
        '
        '代理者_所在地_区町村
        '
        Me.代理者_所在地_区町村.DataPropertyName = "所在地_区町村"
        DataGridViewCellStyle27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_所在地_区町村.DefaultCellStyle = DataGridViewCellStyle27
        Me.代理者_所在地_区町村.HeaderText = "所在地（区町村）"
        Me.代理者_所在地_区町村.MaxInputLength = 40
        Me.代理者_所在地_区町村.Name = "代理者_所在地_区町村"
        Me.代理者_所在地_区町村.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_所在地_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_所在地_区町村.Width = 120
        '
        '代理者_所在地_番地
        '
        Me.代理者_所在地_番地.DataPropertyName = "所在地_番地"
        DataGridViewCellStyle28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_所在地_番地.DefaultCellStyle = DataGridViewCellStyle28
        Me.代理者_所在地_番地.HeaderText = "所在地（番地）"
        Me.代理者_所在地_番地.MaxInputLength = 100
        Me.代理者_所在地_番地.Name = "代理者_所在地_番地"
        Me.代理者_所在地_番地.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_所在地_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_所在地_番地.Width = 110
        '
        '代理者_電話番号
        '
        Me.代理者_電話番号.DataPropertyName = "電話番号"
        DataGridViewCellStyle29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_電話番号.DefaultCellStyle = DataGridViewCellStyle29
        Me.代理者_電話番号.HeaderText = "電話番号"
        Me.代理者_電話番号.MaxInputLength = 20
        Me.代理者_電話番号.Name = "代理者_電話番号"
        Me.代理者_電話番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_電話番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '代理者_作成した設計図書
        '
        Me.代理者_作成した設計図書.DataPropertyName = "作成した設計図書"
        DataGridViewCellStyle30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_作成した設計図書.DefaultCellStyle = DataGridViewCellStyle30
        Me.代理者_作成した設計図書.HeaderText = "作成した設計図書"
        Me.代理者_作成した設計図書.MaxInputLength = 100
        Me.代理者_作成した設計図書.Name = "代理者_作成した設計図書"
        Me.代理者_作成した設計図書.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_作成した設計図書.Width = 200
        '
        '代理者_状態フラグ
        '
        DataGridViewCellStyle31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_状態フラグ.DefaultCellStyle = DataGridViewCellStyle31
        Me.代理者_状態フラグ.HeaderText = "状態フラグ"
        Me.代理者_状態フラグ.Name = "代理者_状態フラグ"
        Me.代理者_状態フラグ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_状態フラグ.Visible = False
        '
        'マスタ設定画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.BuildingMasterTab)
        Me.Name = "マスタ設定画面"
        Me.Padding = New System.Windows.Forms.Padding(20, 10, 20, 20)
        Me.Size = New System.Drawing.Size(850, 700)
        Me.BuildingMasterTab.ResumeLayout(False)
        Me.BuildingOwnerTabPage.ResumeLayout(False)
        CType(Me.BuildingOwnerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel1.ResumeLayout(False)
        Me.BuildingAgentTabPage.ResumeLayout(False)
        CType(Me.BuildingAgentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BuildingMasterTab As System.Windows.Forms.TabControl
    Friend WithEvents BuildingOwnerTabPage As System.Windows.Forms.TabPage
    Friend WithEvents BuildingAgentTabPage As System.Windows.Forms.TabPage
    Friend WithEvents BuildingOwnerDataGridView As JALMETRO.CustomMasterDataGridView
    Friend WithEvents BuildingOwnerSaveButton As JALMETRO.NormalButton
    Friend WithEvents BuildingAgentSaveButton As JALMETRO.NormalButton
    Friend WithEvents BuildingAgentDataGridView As JALMETRO.CustomMasterDataGridView
    Friend WithEvents TitleLabel As JALMETRO.NormalLabel
    Friend WithEvents BottomPanel1 As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel2 As System.Windows.Forms.Panel
    Friend WithEvents BuildingOwnerExportButton As JALMETRO.NormalButton
    Friend WithEvents BuildingOwnerImportButton As JALMETRO.NormalButton
    Friend WithEvents BuildingAgentImportButton As JALMETRO.NormalButton
    Friend WithEvents BuildingAgentExportButton As JALMETRO.NormalButton
    Friend WithEvents 建築主_選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 建築主_削除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend 建築主_氏名 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_氏名フリガナ As JALMETRO.NormalDataGridView.CustomTextBoxColumnKatakanaHalf
    Friend 建築主_会社名 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_会社名フリガナ As JALMETRO.NormalDataGridView.CustomTextBoxColumnKatakanaHalf
    Friend 建築主_郵便番号 As JALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn
    Friend WithEvents 建築主_住所_都道府県 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend 建築主_住所_市区郡 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_住所_区町村 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_住所_番地 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_電話番号 As JALMETRO.NormalDataGridView.CustomTextBoxColumnDisable
    Friend WithEvents 建築主_状態フラグ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 代理者_選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 代理者_削除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend 代理者_氏名 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend WithEvents 代理者_資格_種別 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 代理者_資格_登録先 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend 代理者_資格_登録番号 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend WithEvents 代理者_建築士事務所名_種別 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 代理者_建築士事務所名_登録先 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend 代理者_建築士事務所名_登録番号 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_建築士事務所名_事務所名 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_郵便番号 As JALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn
    Friend WithEvents 代理者_所在地_都道府県 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend 代理者_所在地_市区郡 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_所在地_区町村 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_所在地_番地 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_電話番号 As JALMETRO.NormalDataGridView.CustomTextBoxColumnDisable
    Friend 代理者_作成した設計図書 As JALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend WithEvents 代理者_状態フラグ As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
