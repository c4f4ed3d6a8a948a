<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 物件検索画面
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SearchDataGridView = New JALMETRO.NormalDataGridView()
        Me.SearchButton = New JALMETRO.NormalButton()
        Me.TextBox_市区郡 = New JALMETRO.NormalTextBox()
        Me.Address2Label = New JALMETRO.NormalLabel()
        Me.Address1Label = New JALMETRO.NormalLabel()
        Me.ComboBox_都道府県 = New JALMETRO.NormalComboBox()
        Me.AddressLabel = New JALMETRO.NormalLabel()
        Me.TextBox_設計者名 = New JALMETRO.NormalTextBox()
        Me.DesignLabel = New JALMETRO.NormalLabel()
        Me.TextBox_代理者名 = New JALMETRO.NormalTextBox()
        Me.RepresentationNormalLabel = New JALMETRO.NormalLabel()
        Me.TextBox_建築主名 = New JALMETRO.NormalTextBox()
        Me.ConstructionLabel = New JALMETRO.NormalLabel()
        Me.TextBox_物件名 = New JALMETRO.NormalTextBox()
        Me.HousingLabel = New JALMETRO.NormalLabel()
        Me.TitleLabel = New JALMETRO.NormalLabel()
        Me.Label_RecentMessage = New JALMETRO.NormalLabel()
        Me.Column_物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_建築主名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_地名地番 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_更新日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_物件ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SearchDataGridView
        '
        Me.SearchDataGridView.AllowUserToAddRows = False
        Me.SearchDataGridView.AllowUserToDeleteRows = False
        Me.SearchDataGridView.AllowUserToResizeRows = False
        Me.SearchDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SearchDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SearchDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_物件名, Me.Column_建築主名, Me.Column_地名地番, Me.Column_更新日, Me.Column_物件ID, Me.Column_選択})
        Me.SearchDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.SearchDataGridView.Location = New System.Drawing.Point(20, 229)
        Me.SearchDataGridView.MultiSelect = False
        Me.SearchDataGridView.Name = "SearchDataGridView"
        Me.SearchDataGridView.ReadOnly = True
        Me.SearchDataGridView.RowHeadersVisible = False
        Me.SearchDataGridView.RowTemplate.Height = 21
        Me.SearchDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SearchDataGridView.Size = New System.Drawing.Size(810, 500)
        Me.SearchDataGridView.TabIndex = 14
        '
        'SearchButton
        '
        Me.SearchButton.Location = New System.Drawing.Point(470, 167)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(73, 37)
        Me.SearchButton.TabIndex = 13
        Me.SearchButton.Text = "検索"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'TextBox_市区郡
        '
        Me.TextBox_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_市区郡.Location = New System.Drawing.Point(182, 188)
        Me.TextBox_市区郡.MultiTextWidthB = 0
        Me.TextBox_市区郡.Name = "TextBox_市区郡"
        Me.TextBox_市区郡.Size = New System.Drawing.Size(213, 19)
        Me.TextBox_市区郡.TabIndex = 12
        '
        'Address2Label
        '
        Me.Address2Label.AutoSize = True
        Me.Address2Label.Location = New System.Drawing.Point(110, 191)
        Me.Address2Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Address2Label.Name = "Address2Label"
        Me.Address2Label.Size = New System.Drawing.Size(41, 12)
        Me.Address2Label.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Address2Label.TabIndex = 11
        Me.Address2Label.Text = "市区郡"
        '
        'Address1Label
        '
        Me.Address1Label.AutoSize = True
        Me.Address1Label.Location = New System.Drawing.Point(110, 166)
        Me.Address1Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Address1Label.Name = "Address1Label"
        Me.Address1Label.Size = New System.Drawing.Size(53, 12)
        Me.Address1Label.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Address1Label.TabIndex = 9
        Me.Address1Label.Text = "都道府県"
        '
        'ComboBox_都道府県
        '
        Me.ComboBox_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_都道府県.FormattingEnabled = True
        Me.ComboBox_都道府県.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_都道府県.Location = New System.Drawing.Point(182, 163)
        Me.ComboBox_都道府県.Name = "ComboBox_都道府県"
        Me.ComboBox_都道府県.Size = New System.Drawing.Size(213, 20)
        Me.ComboBox_都道府県.TabIndex = 10
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(32, 166)
        Me.AddressLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(29, 12)
        Me.AddressLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.AddressLabel.TabIndex = 8
        Me.AddressLabel.Text = "住所"
        '
        'TextBox_設計者名
        '
        Me.TextBox_設計者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設計者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設計者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設計者名.Location = New System.Drawing.Point(100, 138)
        Me.TextBox_設計者名.MultiTextWidthB = 0
        Me.TextBox_設計者名.Name = "TextBox_設計者名"
        Me.TextBox_設計者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_設計者名.TabIndex = 7
        '
        'DesignLabel
        '
        Me.DesignLabel.AutoSize = True
        Me.DesignLabel.Location = New System.Drawing.Point(32, 141)
        Me.DesignLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.DesignLabel.Name = "DesignLabel"
        Me.DesignLabel.Size = New System.Drawing.Size(53, 12)
        Me.DesignLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.DesignLabel.TabIndex = 6
        Me.DesignLabel.Text = "設計者名"
        '
        'TextBox_代理者名
        '
        Me.TextBox_代理者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_代理者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_代理者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_代理者名.Location = New System.Drawing.Point(100, 113)
        Me.TextBox_代理者名.MultiTextWidthB = 0
        Me.TextBox_代理者名.Name = "TextBox_代理者名"
        Me.TextBox_代理者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_代理者名.TabIndex = 5
        '
        'RepresentationNormalLabel
        '
        Me.RepresentationNormalLabel.AccessibleDescription = "Representation"
        Me.RepresentationNormalLabel.AutoSize = True
        Me.RepresentationNormalLabel.Location = New System.Drawing.Point(32, 116)
        Me.RepresentationNormalLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RepresentationNormalLabel.Name = "RepresentationNormalLabel"
        Me.RepresentationNormalLabel.Size = New System.Drawing.Size(53, 12)
        Me.RepresentationNormalLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.RepresentationNormalLabel.TabIndex = 4
        Me.RepresentationNormalLabel.Text = "代理者名"
        Me.RepresentationNormalLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_建築主名
        '
        Me.TextBox_建築主名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築主名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築主名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築主名.Location = New System.Drawing.Point(100, 88)
        Me.TextBox_建築主名.MultiTextWidthB = 0
        Me.TextBox_建築主名.Name = "TextBox_建築主名"
        Me.TextBox_建築主名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_建築主名.TabIndex = 3
        '
        'ConstructionLabel
        '
        Me.ConstructionLabel.AutoSize = True
        Me.ConstructionLabel.Location = New System.Drawing.Point(32, 91)
        Me.ConstructionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ConstructionLabel.Name = "ConstructionLabel"
        Me.ConstructionLabel.Size = New System.Drawing.Size(53, 12)
        Me.ConstructionLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.ConstructionLabel.TabIndex = 2
        Me.ConstructionLabel.Text = "建築主名"
        '
        'TextBox_物件名
        '
        Me.TextBox_物件名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_物件名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_物件名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_物件名.Location = New System.Drawing.Point(100, 63)
        Me.TextBox_物件名.MultiTextWidthB = 0
        Me.TextBox_物件名.Name = "TextBox_物件名"
        Me.TextBox_物件名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_物件名.TabIndex = 1
        '
        'HousingLabel
        '
        Me.HousingLabel.AutoSize = True
        Me.HousingLabel.Location = New System.Drawing.Point(32, 66)
        Me.HousingLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.HousingLabel.Name = "HousingLabel"
        Me.HousingLabel.Size = New System.Drawing.Size(41, 12)
        Me.HousingLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.HousingLabel.TabIndex = 0
        Me.HousingLabel.Text = "物件名"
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
        Me.TitleLabel.TabIndex = 15
        Me.TitleLabel.Text = "物件検索"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_RecentMessage
        '
        Me.Label_RecentMessage.AutoSize = True
        Me.Label_RecentMessage.Location = New System.Drawing.Point(625, 214)
        Me.Label_RecentMessage.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_RecentMessage.Name = "Label_RecentMessage"
        Me.Label_RecentMessage.Size = New System.Drawing.Size(205, 12)
        Me.Label_RecentMessage.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_RecentMessage.TabIndex = 16
        Me.Label_RecentMessage.Text = "※最近更新された物件を表示しています。"
        '
        'Column_物件名
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.Column_物件名.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_物件名.HeaderText = "物件名"
        Me.Column_物件名.Name = "Column_物件名"
        Me.Column_物件名.ReadOnly = True
        Me.Column_物件名.Width = 300
        '
        'Column_建築主名
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_建築主名.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column_建築主名.HeaderText = "建築主名"
        Me.Column_建築主名.Name = "Column_建築主名"
        Me.Column_建築主名.ReadOnly = True
        Me.Column_建築主名.Width = 160
        '
        'Column_地名地番
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.Column_地名地番.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column_地名地番.HeaderText = "地名地番"
        Me.Column_地名地番.Name = "Column_地名地番"
        Me.Column_地名地番.ReadOnly = True
        Me.Column_地名地番.Width = 280
        '
        'Column_更新日
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.Column_更新日.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column_更新日.HeaderText = "更新日"
        Me.Column_更新日.Name = "Column_更新日"
        Me.Column_更新日.ReadOnly = True
        Me.Column_更新日.Visible = False
        '
        'Column_物件ID
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.Column_物件ID.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column_物件ID.HeaderText = "物件ID"
        Me.Column_物件ID.Name = "Column_物件ID"
        Me.Column_物件ID.ReadOnly = True
        Me.Column_物件ID.Visible = False
        '
        'Column_選択
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_選択.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column_選択.HeaderText = ""
        Me.Column_選択.Name = "Column_選択"
        Me.Column_選択.ReadOnly = True
        Me.Column_選択.Text = "選択"
        Me.Column_選択.Width = 50
        '
        '物件検索画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label_RecentMessage)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.SearchDataGridView)
        Me.Controls.Add(Me.SearchButton)
        Me.Controls.Add(Me.TextBox_市区郡)
        Me.Controls.Add(Me.Address2Label)
        Me.Controls.Add(Me.Address1Label)
        Me.Controls.Add(Me.ComboBox_都道府県)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.TextBox_設計者名)
        Me.Controls.Add(Me.DesignLabel)
        Me.Controls.Add(Me.TextBox_代理者名)
        Me.Controls.Add(Me.RepresentationNormalLabel)
        Me.Controls.Add(Me.TextBox_建築主名)
        Me.Controls.Add(Me.ConstructionLabel)
        Me.Controls.Add(Me.TextBox_物件名)
        Me.Controls.Add(Me.HousingLabel)
        Me.Name = "物件検索画面"
        Me.Padding = New System.Windows.Forms.Padding(20, 10, 20, 20)
        Me.Size = New System.Drawing.Size(850, 750)
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HousingLabel As JALMETRO.NormalLabel
    Friend WithEvents TextBox_物件名 As JALMETRO.NormalTextBox
    Friend WithEvents TextBox_建築主名 As JALMETRO.NormalTextBox
    Friend WithEvents ConstructionLabel As JALMETRO.NormalLabel
    Friend WithEvents TextBox_代理者名 As JALMETRO.NormalTextBox
    Friend WithEvents RepresentationNormalLabel As JALMETRO.NormalLabel
    Friend WithEvents TextBox_設計者名 As JALMETRO.NormalTextBox
    Friend WithEvents DesignLabel As JALMETRO.NormalLabel
    Friend WithEvents AddressLabel As JALMETRO.NormalLabel
    Friend WithEvents ComboBox_都道府県 As JALMETRO.NormalComboBox
    Friend WithEvents Address1Label As JALMETRO.NormalLabel
    Friend WithEvents Address2Label As JALMETRO.NormalLabel
    Friend WithEvents TextBox_市区郡 As JALMETRO.NormalTextBox
    Friend WithEvents SearchButton As JALMETRO.NormalButton
    Friend WithEvents TitleLabel As JALMETRO.NormalLabel
    Friend WithEvents Label_RecentMessage As JALMETRO.NormalLabel
    Friend WithEvents SearchDataGridView As JALMETRO.NormalDataGridView
    Friend WithEvents Column_物件名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_建築主名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_地名地番 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_更新日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_物件ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_選択 As System.Windows.Forms.DataGridViewButtonColumn
End Class
