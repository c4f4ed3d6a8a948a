<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書一覧画面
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RequestDataGridView = New JALMETRO.NormalDataGridView()
        Me.ReturnButton = New JALMETRO.NormalButton()
        Me.NewRequestButton = New JALMETRO.NormalButton()
        Me.Label_物件名 = New JALMETRO.NormalLabel()
        Me.TitleLabel = New JALMETRO.NormalLabel()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.ExportButton = New JALMETRO.NormalButton()
        Me.EstateNameLabel = New JALMETRO.NormalLabel()
        Me.NameChangeButton = New JALMETRO.NormalButton()
        Me.ExportToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Column_区分 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_申請書 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_申請日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_備考 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column_申請書ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_申請書種別 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_判定区分 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.RequestDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RequestDataGridView
        '
        Me.RequestDataGridView.AllowUserToAddRows = False
        Me.RequestDataGridView.AllowUserToDeleteRows = False
        Me.RequestDataGridView.AllowUserToResizeColumns = False
        Me.RequestDataGridView.AllowUserToResizeRows = False
        Me.RequestDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RequestDataGridView.ColumnHeadersVisible = False
        Me.RequestDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_区分, Me.Column_申請書, Me.Column_申請日, Me.Column_備考, Me.Column_選択, Me.Column_申請書ID, Me.Column_申請書種別, Me.Column_判定区分})
        Me.RequestDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.RequestDataGridView.Location = New System.Drawing.Point(20, 95)
        Me.RequestDataGridView.MultiSelect = False
        Me.RequestDataGridView.Name = "RequestDataGridView"
        Me.RequestDataGridView.ReadOnly = True
        Me.RequestDataGridView.RowHeadersVisible = False
        Me.RequestDataGridView.RowTemplate.Height = 21
        Me.RequestDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RequestDataGridView.ShowCellToolTips = False
        Me.RequestDataGridView.Size = New System.Drawing.Size(810, 540)
        Me.RequestDataGridView.TabIndex = 6
        '
        'ReturnButton
        '
        Me.ReturnButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReturnButton.Location = New System.Drawing.Point(725, 50)
        Me.ReturnButton.Name = "ReturnButton"
        Me.ReturnButton.Size = New System.Drawing.Size(100, 36)
        Me.ReturnButton.TabIndex = 5
        Me.ReturnButton.Text = "物件検索に戻る"
        Me.ReturnButton.UseVisualStyleBackColor = True
        '
        'NewRequestButton
        '
        Me.NewRequestButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NewRequestButton.Location = New System.Drawing.Point(513, 50)
        Me.NewRequestButton.Name = "NewRequestButton"
        Me.NewRequestButton.Size = New System.Drawing.Size(100, 36)
        Me.NewRequestButton.TabIndex = 3
        Me.NewRequestButton.Text = "申請書作成"
        Me.NewRequestButton.UseVisualStyleBackColor = True
        '
        'Label_物件名
        '
        Me.Label_物件名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_物件名.Location = New System.Drawing.Point(80, 59)
        Me.Label_物件名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件名.Name = "Label_物件名"
        Me.Label_物件名.Size = New System.Drawing.Size(420, 33)
        Me.Label_物件名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_物件名.TabIndex = 2
        Me.Label_物件名.Text = "[物件名称]"
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(20, 10)
        Me.TitleLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(810, 30)
        Me.TitleLabel.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "申請書一覧"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BottomPanel
        '
        Me.BottomPanel.Controls.Add(Me.ExportButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(20, 645)
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Size = New System.Drawing.Size(810, 35)
        Me.BottomPanel.TabIndex = 7
        '
        'ExportButton
        '
        Me.ExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExportButton.Location = New System.Drawing.Point(0, 0)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(110, 35)
        Me.ExportButton.TabIndex = 1
        Me.ExportButton.Text = "申請書エクスポート"
        Me.ExportButton.UseVisualStyleBackColor = True
        '
        'EstateNameLabel
        '
        Me.EstateNameLabel.AutoSize = True
        Me.EstateNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EstateNameLabel.Location = New System.Drawing.Point(20, 59)
        Me.EstateNameLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.EstateNameLabel.Name = "EstateNameLabel"
        Me.EstateNameLabel.Size = New System.Drawing.Size(64, 16)
        Me.EstateNameLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.EstateNameLabel.TabIndex = 1
        Me.EstateNameLabel.Text = "物件名："
        '
        'NameChangeButton
        '
        Me.NameChangeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameChangeButton.Location = New System.Drawing.Point(619, 50)
        Me.NameChangeButton.Name = "NameChangeButton"
        Me.NameChangeButton.Size = New System.Drawing.Size(100, 36)
        Me.NameChangeButton.TabIndex = 4
        Me.NameChangeButton.Text = "物件名変更"
        Me.NameChangeButton.UseVisualStyleBackColor = True
        '
        'Column_区分
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.Column_区分.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column_区分.HeaderText = "区分"
        Me.Column_区分.Name = "Column_区分"
        Me.Column_区分.ReadOnly = True
        Me.Column_区分.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_区分.Width = 30
        '
        'Column_申請書
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.Column_申請書.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column_申請書.HeaderText = "申請書"
        Me.Column_申請書.Name = "Column_申請書"
        Me.Column_申請書.ReadOnly = True
        Me.Column_申請書.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_申請書.Width = 320
        '
        'Column_申請日
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.Column_申請日.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_申請日.HeaderText = "申請日"
        Me.Column_申請日.Name = "Column_申請日"
        Me.Column_申請日.ReadOnly = True
        Me.Column_申請日.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column_備考
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.Column_備考.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column_備考.HeaderText = "備考"
        Me.Column_備考.Name = "Column_備考"
        Me.Column_備考.ReadOnly = True
        Me.Column_備考.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_備考.Width = 290
        '
        'Column_選択
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_選択.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column_選択.HeaderText = "選択"
        Me.Column_選択.Name = "Column_選択"
        Me.Column_選択.ReadOnly = True
        Me.Column_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_選択.Width = 50
        '
        'Column_申請書ID
        '
        Me.Column_申請書ID.HeaderText = "申請書ID"
        Me.Column_申請書ID.Name = "Column_申請書ID"
        Me.Column_申請書ID.ReadOnly = True
        Me.Column_申請書ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_申請書ID.Visible = False
        '
        'Column_申請書種別
        '
        Me.Column_申請書種別.HeaderText = "申請書種別"
        Me.Column_申請書種別.Name = "Column_申請書種別"
        Me.Column_申請書種別.ReadOnly = True
        Me.Column_申請書種別.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_申請書種別.Visible = False
        '
        'Column_判定区分
        '
        Me.Column_判定区分.HeaderText = "判定区分"
        Me.Column_判定区分.Name = "Column_判定区分"
        Me.Column_判定区分.ReadOnly = True
        Me.Column_判定区分.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_判定区分.Visible = False
        '
        '申請書一覧画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.NameChangeButton)
        Me.Controls.Add(Me.BottomPanel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.RequestDataGridView)
        Me.Controls.Add(Me.ReturnButton)
        Me.Controls.Add(Me.NewRequestButton)
        Me.Controls.Add(Me.Label_物件名)
        Me.Controls.Add(Me.EstateNameLabel)
        Me.Name = "申請書一覧画面"
        Me.Padding = New System.Windows.Forms.Padding(20, 10, 20, 20)
        Me.Size = New System.Drawing.Size(850, 700)
        CType(Me.RequestDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_物件名 As JALMETRO.NormalLabel
    Friend WithEvents NewRequestButton As JALMETRO.NormalButton
    Friend WithEvents ReturnButton As JALMETRO.NormalButton
    Friend WithEvents RequestDataGridView As JALMETRO.NormalDataGridView
    Friend WithEvents TitleLabel As JALMETRO.NormalLabel
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents EstateNameLabel As JALMETRO.NormalLabel
    Friend WithEvents NameChangeButton As JALMETRO.NormalButton
    Friend WithEvents ExportButton As JALMETRO.NormalButton
    Friend WithEvents ExportToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Column_区分 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_申請書 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_申請日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_備考 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column_申請書ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_申請書種別 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_判定区分 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
