<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 整合性チェックダイアログ
  Inherits System.Windows.Forms.Form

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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(整合性チェックダイアログ))
    Me.ErrorMessageTextBox = New System.Windows.Forms.TextBox()
    Me.WarningMessageTextBox = New System.Windows.Forms.TextBox()
    Me.OutputPanel = New System.Windows.Forms.Panel()
    Me.SplitContainer = New System.Windows.Forms.SplitContainer()
    Me.ErrorNamePanel = New System.Windows.Forms.Panel()
    Me.ErrorNameLabel = New JALMETRO.NormalLabel()
    Me.WarningNamePanel = New System.Windows.Forms.Panel()
    Me.WarningNameLabel = New JALMETRO.NormalLabel()
    Me.OutputPanel.SuspendLayout()
    CType(Me.SplitContainer,System.ComponentModel.ISupportInitialize).BeginInit
    Me.SplitContainer.Panel1.SuspendLayout()
    Me.SplitContainer.Panel2.SuspendLayout()
    Me.SplitContainer.SuspendLayout()
    Me.ErrorNamePanel.SuspendLayout()
    Me.WarningNamePanel.SuspendLayout()
    Me.SuspendLayout()
    '
    'ErrorMessageTextBox
    '
    Me.ErrorMessageTextBox.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ErrorMessageTextBox.Location = New System.Drawing.Point(0, 20)
    Me.ErrorMessageTextBox.Multiline = true
    Me.ErrorMessageTextBox.Name = "ErrorMessageTextBox"
    Me.ErrorMessageTextBox.ReadOnly = true
    Me.ErrorMessageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.ErrorMessageTextBox.Size = New System.Drawing.Size(490, 280)
    Me.ErrorMessageTextBox.TabIndex = 1
    '
    'WarningMessageTextBox
    '
    Me.WarningMessageTextBox.Dock = System.Windows.Forms.DockStyle.Fill
    Me.WarningMessageTextBox.Location = New System.Drawing.Point(0, 20)
    Me.WarningMessageTextBox.Multiline = true
    Me.WarningMessageTextBox.Name = "WarningMessageTextBox"
    Me.WarningMessageTextBox.ReadOnly = true
    Me.WarningMessageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.WarningMessageTextBox.Size = New System.Drawing.Size(490, 147)
    Me.WarningMessageTextBox.TabIndex = 2
    '
    'OutputPanel
    '
    Me.OutputPanel.Controls.Add(Me.SplitContainer)
    Me.OutputPanel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.OutputPanel.Location = New System.Drawing.Point(1, 1)
    Me.OutputPanel.Name = "OutputPanel"
    Me.OutputPanel.Size = New System.Drawing.Size(490, 471)
    Me.OutputPanel.TabIndex = 0
    '
    'SplitContainer
    '
    Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer.Name = "SplitContainer"
    Me.SplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer.Panel1
    '
    Me.SplitContainer.Panel1.Controls.Add(Me.ErrorMessageTextBox)
    Me.SplitContainer.Panel1.Controls.Add(Me.ErrorNamePanel)
    '
    'SplitContainer.Panel2
    '
    Me.SplitContainer.Panel2.Controls.Add(Me.WarningMessageTextBox)
    Me.SplitContainer.Panel2.Controls.Add(Me.WarningNamePanel)
    Me.SplitContainer.Size = New System.Drawing.Size(490, 471)
    Me.SplitContainer.SplitterDistance = 300
    Me.SplitContainer.TabIndex = 1
    Me.SplitContainer.TabStop = false
    '
    'ErrorNamePanel
    '
    Me.ErrorNamePanel.Controls.Add(Me.ErrorNameLabel)
    Me.ErrorNamePanel.Dock = System.Windows.Forms.DockStyle.Top
    Me.ErrorNamePanel.Location = New System.Drawing.Point(0, 0)
    Me.ErrorNamePanel.Name = "ErrorNamePanel"
    Me.ErrorNamePanel.Size = New System.Drawing.Size(490, 20)
    Me.ErrorNamePanel.TabIndex = 1
    '
    'ErrorNameLabel
    '
    Me.ErrorNameLabel.BackColor = System.Drawing.Color.SlateBlue
    Me.ErrorNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ErrorNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 9!)
    Me.ErrorNameLabel.ForeColor = System.Drawing.Color.White
    Me.ErrorNameLabel.Location = New System.Drawing.Point(0, 0)
    Me.ErrorNameLabel.Margin = New System.Windows.Forms.Padding(0)
    Me.ErrorNameLabel.Name = "ErrorNameLabel"
    Me.ErrorNameLabel.Size = New System.Drawing.Size(490, 20)
    Me.ErrorNameLabel.Style = JALMETRO.NormalLabel.EnumStyle.Title
    Me.ErrorNameLabel.TabIndex = 1
    Me.ErrorNameLabel.Tag = ""
    Me.ErrorNameLabel.Text = "必須エラー"
    Me.ErrorNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'WarningNamePanel
    '
    Me.WarningNamePanel.Controls.Add(Me.WarningNameLabel)
    Me.WarningNamePanel.Dock = System.Windows.Forms.DockStyle.Top
    Me.WarningNamePanel.Location = New System.Drawing.Point(0, 0)
    Me.WarningNamePanel.Name = "WarningNamePanel"
    Me.WarningNamePanel.Size = New System.Drawing.Size(490, 20)
    Me.WarningNamePanel.TabIndex = 4
    '
    'WarningNameLabel
    '
    Me.WarningNameLabel.BackColor = System.Drawing.Color.SlateBlue
    Me.WarningNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.WarningNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 9!)
    Me.WarningNameLabel.ForeColor = System.Drawing.Color.White
    Me.WarningNameLabel.Location = New System.Drawing.Point(0, 0)
    Me.WarningNameLabel.Margin = New System.Windows.Forms.Padding(0)
    Me.WarningNameLabel.Name = "WarningNameLabel"
    Me.WarningNameLabel.Size = New System.Drawing.Size(490, 20)
    Me.WarningNameLabel.Style = JALMETRO.NormalLabel.EnumStyle.Title
    Me.WarningNameLabel.TabIndex = 2
    Me.WarningNameLabel.Tag = ""
    Me.WarningNameLabel.Text = "確認メッセージ"
    Me.WarningNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    '整合性チェックダイアログ
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(492, 473)
    Me.Controls.Add(Me.OutputPanel)
    Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
    Me.Name = "整合性チェックダイアログ"
    Me.Padding = New System.Windows.Forms.Padding(1)
    Me.Text = "整合性チェック"
    Me.OutputPanel.ResumeLayout(false)
    Me.SplitContainer.Panel1.ResumeLayout(false)
    Me.SplitContainer.Panel1.PerformLayout
    Me.SplitContainer.Panel2.ResumeLayout(false)
    Me.SplitContainer.Panel2.PerformLayout
    CType(Me.SplitContainer,System.ComponentModel.ISupportInitialize).EndInit
    Me.SplitContainer.ResumeLayout(false)
    Me.ErrorNamePanel.ResumeLayout(false)
    Me.WarningNamePanel.ResumeLayout(false)
    Me.ResumeLayout(false)

End Sub
  Friend WithEvents ErrorMessageTextBox As System.Windows.Forms.TextBox
  Friend WithEvents WarningMessageTextBox As System.Windows.Forms.TextBox
  Friend WithEvents OutputPanel As System.Windows.Forms.Panel
  Friend WithEvents ErrorNamePanel As System.Windows.Forms.Panel
  Friend WithEvents WarningNamePanel As System.Windows.Forms.Panel
  Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
  Friend WithEvents ErrorNameLabel As JALMETRO.NormalLabel
  Friend WithEvents WarningNameLabel As JALMETRO.NormalLabel
End Class
