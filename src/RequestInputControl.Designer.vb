<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RequestInputControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RequestInputControl))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AppMenuPanel = New System.Windows.Forms.Panel()
        Me.Label_物件名 = New JALMETRO.NormalLabel()
        Me.Button_申請書データ削除 = New JALMETRO.NormalButton()
        Me.Button_一覧に戻る = New JALMETRO.NormalButton()
        Me.Button_申請書データ読込 = New JALMETRO.NormalButton()
        Me.Button_申請ファイル作成 = New JALMETRO.NormalButton()
        Me.Button_整合性チェック = New JALMETRO.NormalButton()
        Me.Button_印刷 = New JALMETRO.NormalButton()
        Me.Button_保存 = New JALMETRO.NormalButton()
        Me.Button_メインメニューへ = New JALMETRO.NormalButton()
        Me.ControlMenuPanel = New System.Windows.Forms.Panel()
        Me.GridFramePanel = New System.Windows.Forms.Panel()
        Me.MenuDataGridView = New JALMETRO.NormalDataGridView()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.Column_タイトル = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_ボタン = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column_イベントコード = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AppMenuPanel.SuspendLayout()
        Me.ControlMenuPanel.SuspendLayout()
        Me.GridFramePanel.SuspendLayout()
        CType(Me.MenuDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AppMenuPanel
        '
        Me.AppMenuPanel.Controls.Add(Me.Label_物件名)
        Me.AppMenuPanel.Controls.Add(Me.Button_申請書データ削除)
        Me.AppMenuPanel.Controls.Add(Me.Button_一覧に戻る)
        Me.AppMenuPanel.Controls.Add(Me.Button_申請書データ読込)
        Me.AppMenuPanel.Controls.Add(Me.Button_申請ファイル作成)
        Me.AppMenuPanel.Controls.Add(Me.Button_整合性チェック)
        Me.AppMenuPanel.Controls.Add(Me.Button_印刷)
        Me.AppMenuPanel.Controls.Add(Me.Button_保存)
        Me.AppMenuPanel.Controls.Add(Me.Button_メインメニューへ)
        Me.AppMenuPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AppMenuPanel.Location = New System.Drawing.Point(0, 0)
        Me.AppMenuPanel.Name = "AppMenuPanel"
        Me.AppMenuPanel.Padding = New System.Windows.Forms.Padding(15, 0, 10, 10)
        Me.AppMenuPanel.Size = New System.Drawing.Size(1015, 90)
        Me.AppMenuPanel.TabIndex = 0
        '
        'Label_物件名
        '
        Me.Label_物件名.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_物件名.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label_物件名.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_物件名.ForeColor = System.Drawing.Color.White
        Me.Label_物件名.Location = New System.Drawing.Point(15, 55)
        Me.Label_物件名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件名.Name = "Label_物件名"
        Me.Label_物件名.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label_物件名.Size = New System.Drawing.Size(990, 25)
        Me.Label_物件名.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_物件名.TabIndex = 8
        Me.Label_物件名.Text = "物件名"
        Me.Label_物件名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_申請書データ削除
        '
        Me.Button_申請書データ削除.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_申請書データ削除.Image = CType(resources.GetObject("Button_申請書データ削除.Image"), System.Drawing.Image)
        Me.Button_申請書データ削除.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_申請書データ削除.Location = New System.Drawing.Point(900, 12)
        Me.Button_申請書データ削除.Name = "Button_申請書データ削除"
        Me.Button_申請書データ削除.Size = New System.Drawing.Size(105, 35)
        Me.Button_申請書データ削除.TabIndex = 7
        Me.Button_申請書データ削除.Text = "申請書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "データ削除"
        Me.Button_申請書データ削除.UseVisualStyleBackColor = True
        '
        'Button_一覧に戻る
        '
        Me.Button_一覧に戻る.Image = CType(resources.GetObject("Button_一覧に戻る.Image"), System.Drawing.Image)
        Me.Button_一覧に戻る.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_一覧に戻る.Location = New System.Drawing.Point(651, 12)
        Me.Button_一覧に戻る.Name = "Button_一覧に戻る"
        Me.Button_一覧に戻る.Size = New System.Drawing.Size(105, 35)
        Me.Button_一覧に戻る.TabIndex = 6
        Me.Button_一覧に戻る.Text = "一覧に戻る"
        Me.Button_一覧に戻る.UseVisualStyleBackColor = True
        '
        'Button_申請書データ読込
        '
        Me.Button_申請書データ読込.Image = CType(resources.GetObject("Button_申請書データ読込.Image"), System.Drawing.Image)
        Me.Button_申請書データ読込.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_申請書データ読込.Location = New System.Drawing.Point(545, 12)
        Me.Button_申請書データ読込.Name = "Button_申請書データ読込"
        Me.Button_申請書データ読込.Size = New System.Drawing.Size(105, 35)
        Me.Button_申請書データ読込.TabIndex = 5
        Me.Button_申請書データ読込.Text = "申請書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "データ読込"
        Me.Button_申請書データ読込.UseVisualStyleBackColor = True
        '
        'Button_申請ファイル作成
        '
        Me.Button_申請ファイル作成.Image = CType(resources.GetObject("Button_申請ファイル作成.Image"), System.Drawing.Image)
        Me.Button_申請ファイル作成.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_申請ファイル作成.Location = New System.Drawing.Point(439, 12)
        Me.Button_申請ファイル作成.Name = "Button_申請ファイル作成"
        Me.Button_申請ファイル作成.Size = New System.Drawing.Size(105, 35)
        Me.Button_申請ファイル作成.TabIndex = 4
        Me.Button_申請ファイル作成.Text = "申請ファイル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作成"
        Me.Button_申請ファイル作成.UseVisualStyleBackColor = True
        '
        'Button_整合性チェック
        '
        Me.Button_整合性チェック.Image = CType(resources.GetObject("Button_整合性チェック.Image"), System.Drawing.Image)
        Me.Button_整合性チェック.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_整合性チェック.Location = New System.Drawing.Point(227, 12)
        Me.Button_整合性チェック.Name = "Button_整合性チェック"
        Me.Button_整合性チェック.Size = New System.Drawing.Size(105, 35)
        Me.Button_整合性チェック.TabIndex = 2
        Me.Button_整合性チェック.Text = "整合性" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "チェック"
        Me.Button_整合性チェック.UseVisualStyleBackColor = True
        '
        'Button_印刷
        '
        Me.Button_印刷.Image = CType(resources.GetObject("Button_印刷.Image"), System.Drawing.Image)
        Me.Button_印刷.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_印刷.Location = New System.Drawing.Point(333, 12)
        Me.Button_印刷.Name = "Button_印刷"
        Me.Button_印刷.Size = New System.Drawing.Size(105, 35)
        Me.Button_印刷.TabIndex = 3
        Me.Button_印刷.Text = "印刷"
        Me.Button_印刷.UseVisualStyleBackColor = True
        '
        'Button_保存
        '
        Me.Button_保存.Image = CType(resources.GetObject("Button_保存.Image"), System.Drawing.Image)
        Me.Button_保存.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_保存.Location = New System.Drawing.Point(121, 12)
        Me.Button_保存.Name = "Button_保存"
        Me.Button_保存.Size = New System.Drawing.Size(105, 35)
        Me.Button_保存.TabIndex = 1
        Me.Button_保存.Text = "保存"
        Me.Button_保存.UseVisualStyleBackColor = True
        '
        'Button_メインメニューへ
        '
        Me.Button_メインメニューへ.Image = CType(resources.GetObject("Button_メインメニューへ.Image"), System.Drawing.Image)
        Me.Button_メインメニューへ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_メインメニューへ.Location = New System.Drawing.Point(15, 12)
        Me.Button_メインメニューへ.Name = "Button_メインメニューへ"
        Me.Button_メインメニューへ.Size = New System.Drawing.Size(105, 35)
        Me.Button_メインメニューへ.TabIndex = 0
        Me.Button_メインメニューへ.Text = "メインメニューへ"
        Me.Button_メインメニューへ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_メインメニューへ.UseVisualStyleBackColor = True
        '
        'ControlMenuPanel
        '
        Me.ControlMenuPanel.Controls.Add(Me.GridFramePanel)
        Me.ControlMenuPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ControlMenuPanel.Location = New System.Drawing.Point(0, 90)
        Me.ControlMenuPanel.Name = "ControlMenuPanel"
        Me.ControlMenuPanel.Size = New System.Drawing.Size(165, 610)
        Me.ControlMenuPanel.TabIndex = 1
        '
        'GridFramePanel
        '
        Me.GridFramePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridFramePanel.Controls.Add(Me.MenuDataGridView)
        Me.GridFramePanel.Location = New System.Drawing.Point(15, 0)
        Me.GridFramePanel.Name = "GridFramePanel"
        Me.GridFramePanel.Size = New System.Drawing.Size(148, 600)
        Me.GridFramePanel.TabIndex = 1
        '
        'MenuDataGridView
        '
        Me.MenuDataGridView.AllowUserToAddRows = False
        Me.MenuDataGridView.AllowUserToDeleteRows = False
        Me.MenuDataGridView.AllowUserToResizeColumns = False
        Me.MenuDataGridView.AllowUserToResizeRows = False
        Me.MenuDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.MenuDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MenuDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MenuDataGridView.ColumnHeadersVisible = False
        Me.MenuDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_タイトル, Me.Column_ボタン, Me.Column_イベントコード})
        Me.MenuDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.MenuDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.MenuDataGridView.MultiSelect = False
        Me.MenuDataGridView.Name = "MenuDataGridView"
        Me.MenuDataGridView.ReadOnly = True
        Me.MenuDataGridView.RowHeadersVisible = False
        Me.MenuDataGridView.RowTemplate.Height = 21
        Me.MenuDataGridView.ShowCellToolTips = False
        Me.MenuDataGridView.Size = New System.Drawing.Size(148, 598)
        Me.MenuDataGridView.TabIndex = 0
        Me.MenuDataGridView.TabStop = False
        '
        'InputPanel
        '
        Me.InputPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputPanel.Location = New System.Drawing.Point(165, 90)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.InputPanel.Size = New System.Drawing.Size(850, 610)
        Me.InputPanel.TabIndex = 2
        '
        'Column_タイトル
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        Me.Column_タイトル.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column_タイトル.HeaderText = ""
        Me.Column_タイトル.Name = "Column_タイトル"
        Me.Column_タイトル.ReadOnly = True
        Me.Column_タイトル.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_タイトル.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_タイトル.Width = 20
        '
        'Column_ボタン
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_ボタン.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column_ボタン.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Column_ボタン.HeaderText = ""
        Me.Column_ボタン.Name = "Column_ボタン"
        Me.Column_ボタン.ReadOnly = True
        Me.Column_ボタン.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_ボタン.Width = 127
        '
        'Column_イベントコード
        '
        Me.Column_イベントコード.HeaderText = ""
        Me.Column_イベントコード.Name = "Column_イベントコード"
        Me.Column_イベントコード.ReadOnly = True
        Me.Column_イベントコード.Visible = False
        '
        'RequestInputControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.InputPanel)
        Me.Controls.Add(Me.ControlMenuPanel)
        Me.Controls.Add(Me.AppMenuPanel)
        Me.Name = "RequestInputControl"
        Me.Size = New System.Drawing.Size(1015, 700)
        Me.AppMenuPanel.ResumeLayout(False)
        Me.ControlMenuPanel.ResumeLayout(False)
        Me.GridFramePanel.ResumeLayout(False)
        CType(Me.MenuDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AppMenuPanel As System.Windows.Forms.Panel
    Friend WithEvents ControlMenuPanel As System.Windows.Forms.Panel
    Friend WithEvents Button_メインメニューへ As NormalButton
    Friend WithEvents Button_一覧に戻る As NormalButton
    Friend WithEvents MenuDataGridView As NormalDataGridView
    Friend WithEvents GridFramePanel As System.Windows.Forms.Panel
    Protected WithEvents Button_保存 As NormalButton
    Protected WithEvents InputPanel As System.Windows.Forms.Panel
    Protected WithEvents Button_申請ファイル作成 As NormalButton
    Protected WithEvents Button_整合性チェック As NormalButton
    Protected WithEvents Button_印刷 As NormalButton
    Protected WithEvents Button_申請書データ削除 As NormalButton
    Protected WithEvents Button_申請書データ読込 As NormalButton
    Friend WithEvents Label_物件名 As NormalLabel
    Friend WithEvents Column_タイトル As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_ボタン As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column_イベントコード As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
