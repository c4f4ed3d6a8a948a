<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタ登録ダイアログ_建築主
    Inherits JALMETRO.MasterDialog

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
        Me.HeadLinePanel = New System.Windows.Forms.Panel()
        Me.Label_建築主 = New JALMETRO.NormalLabel()
        Me.GridViewPanel = New System.Windows.Forms.Panel()
        Me.RegisteredDataGridView = New JALMETRO.NormalDataGridView()
        Me.番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.会社名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.InscriptionButton = New JALMETRO.NormalButton()
        Me.CloseButton = New JALMETRO.NormalButton()
        Me.SaveButton = New JALMETRO.NormalButton()
        Me.入力フォーム_建築主 = New JALMETRO.入力フォーム_建築主()
        Me.HeadLinePanel.SuspendLayout()
        Me.GridViewPanel.SuspendLayout()
        CType(Me.RegisteredDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'HeadLinePanel
        '
        Me.HeadLinePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HeadLinePanel.Controls.Add(Me.Label_建築主)
        Me.HeadLinePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeadLinePanel.Location = New System.Drawing.Point(0, 0)
        Me.HeadLinePanel.Name = "HeadLinePanel"
        Me.HeadLinePanel.Size = New System.Drawing.Size(1016, 27)
        Me.HeadLinePanel.TabIndex = 19
        '
        'Label_建築主
        '
        Me.Label_建築主.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築主.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築主.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築主.ForeColor = System.Drawing.Color.White
        Me.Label_建築主.Location = New System.Drawing.Point(0, 0)
        Me.Label_建築主.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築主.Name = "Label_建築主"
        Me.Label_建築主.Size = New System.Drawing.Size(1012, 25)
        Me.Label_建築主.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築主.TabIndex = 1
        Me.Label_建築主.Text = "　建築主"
        Me.Label_建築主.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridViewPanel
        '
        Me.GridViewPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewPanel.Controls.Add(Me.RegisteredDataGridView)
        Me.GridViewPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridViewPanel.Location = New System.Drawing.Point(0, 27)
        Me.GridViewPanel.Name = "GridViewPanel"
        Me.GridViewPanel.Size = New System.Drawing.Size(301, 381)
        Me.GridViewPanel.TabIndex = 20
        '
        'RegisteredDataGridView
        '
        Me.RegisteredDataGridView.AllowUserToAddRows = False
        Me.RegisteredDataGridView.AllowUserToDeleteRows = False
        Me.RegisteredDataGridView.AllowUserToResizeRows = False
        Me.RegisteredDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.RegisteredDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RegisteredDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.番号, Me.氏名, Me.会社名})
        Me.RegisteredDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RegisteredDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.RegisteredDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.RegisteredDataGridView.MultiSelect = False
        Me.RegisteredDataGridView.Name = "RegisteredDataGridView"
        Me.RegisteredDataGridView.ReadOnly = True
        Me.RegisteredDataGridView.RowHeadersVisible = False
        Me.RegisteredDataGridView.RowTemplate.Height = 21
        Me.RegisteredDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RegisteredDataGridView.Size = New System.Drawing.Size(297, 377)
        Me.RegisteredDataGridView.TabIndex = 0
        Me.RegisteredDataGridView.TabStop = False
        '
        '番号
        '
        Me.番号.HeaderText = "No."
        Me.番号.Name = "番号"
        Me.番号.ReadOnly = True
        Me.番号.Width = 27
        '
        '氏名
        '
        Me.氏名.HeaderText = "氏名"
        Me.氏名.Name = "氏名"
        Me.氏名.ReadOnly = True
        '
        '会社名
        '
        Me.会社名.HeaderText = "会社名"
        Me.会社名.Name = "会社名"
        Me.会社名.ReadOnly = True
        Me.会社名.Width = 150
        '
        'InputPanel
        '
        Me.InputPanel.BackColor = System.Drawing.SystemColors.Control
        Me.InputPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputPanel.Controls.Add(Me.InscriptionButton)
        Me.InputPanel.Controls.Add(Me.CloseButton)
        Me.InputPanel.Controls.Add(Me.SaveButton)
        Me.InputPanel.Controls.Add(Me.入力フォーム_建築主)
        Me.InputPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputPanel.Location = New System.Drawing.Point(301, 27)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(715, 381)
        Me.InputPanel.TabIndex = 19
        '
        'InscriptionButton
        '
        Me.InscriptionButton.Location = New System.Drawing.Point(479, 332)
        Me.InscriptionButton.Name = "InscriptionButton"
        Me.InscriptionButton.Size = New System.Drawing.Size(70, 35)
        Me.InscriptionButton.TabIndex = 1
        Me.InscriptionButton.Text = "上書保存"
        Me.InscriptionButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(631, 332)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(70, 35)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(555, 332)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(70, 35)
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "新規保存"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        '入力フォーム_建築主
        '
        Me.入力フォーム_建築主.AutoSize = True
        Me.入力フォーム_建築主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築主.InputInfo = False
        Me.入力フォーム_建築主.Location = New System.Drawing.Point(-1, -40)
        Me.入力フォーム_建築主.Name = "入力フォーム_建築主"
        Me.入力フォーム_建築主.Size = New System.Drawing.Size(717, 383)
        Me.入力フォーム_建築主.TabIndex = 0
        Me.入力フォーム_建築主.番号 = Nothing
        Me.入力フォーム_建築主.種別 = JALMETRO.入力フォーム_建築主.Enum_種別.マスタ_建築主
        '
        'マスタ登録ダイアログ_建築主
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(1016, 408)
        Me.Controls.Add(Me.InputPanel)
        Me.Controls.Add(Me.GridViewPanel)
        Me.Controls.Add(Me.HeadLinePanel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "マスタ登録ダイアログ_建築主"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "マスタ登録"
        Me.HeadLinePanel.ResumeLayout(False)
        Me.GridViewPanel.ResumeLayout(False)
        CType(Me.RegisteredDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveButton As JALMETRO.NormalButton
    Friend WithEvents CloseButton As JALMETRO.NormalButton
    Friend WithEvents RegisteredDataGridView As JALMETRO.NormalDataGridView
    Friend WithEvents HeadLinePanel As System.Windows.Forms.Panel
    Friend WithEvents GridViewPanel As System.Windows.Forms.Panel
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents 入力フォーム_建築主 As JALMETRO.入力フォーム_建築主
    Friend WithEvents Label_建築主 As JALMETRO.NormalLabel
    Friend WithEvents InscriptionButton As JALMETRO.NormalButton
    Friend WithEvents 番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 氏名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 会社名 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
