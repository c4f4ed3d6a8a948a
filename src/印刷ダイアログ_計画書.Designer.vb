<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 印刷ダイアログ_計画書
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
        Me.CheckBox_計画書_第一面 = New JALMETRO.NormalCheckBox()
        Me.CheckBox_計画書_第二面 = New JALMETRO.NormalCheckBox()
        Me.CheckBox_計画書_別紙_他の建築主 = New JALMETRO.NormalCheckBox()
        Me.CheckBox_計画書_別紙_その他の設計者 = New JALMETRO.NormalCheckBox()
        Me.CheckBox_計画書_第三面 = New JALMETRO.NormalCheckBox()
        Me.CheckBox_計画書_第四面 = New JALMETRO.NormalCheckBox()
        Me.CheckBox_計画書_第五面 = New JALMETRO.NormalCheckBox()
        Me.CheckBox_委任状 = New JALMETRO.NormalCheckBox()
        Me.CheckBox_委任状_別紙_その他の委任者 = New JALMETRO.NormalCheckBox()
        Me.OutputPdfButton = New JALMETRO.NormalButton()
        Me.PreviewButton = New JALMETRO.NormalButton()
        Me.PrintButton = New JALMETRO.NormalButton()
        Me.CloseButton = New JALMETRO.NormalButton()
        Me.AllSelectButton = New JALMETRO.NormalButton()
        Me.AllUnSelectButton = New JALMETRO.NormalButton()
        Me.CheckBox_計画書 = New JALMETRO.NormalCheckBox()
        Me.SuspendLayout()
        '
        'CheckBox_計画書_第一面
        '
        Me.CheckBox_計画書_第一面.AutoSize = True
        Me.CheckBox_計画書_第一面.Location = New System.Drawing.Point(35, 40)
        Me.CheckBox_計画書_第一面.Name = "CheckBox_計画書_第一面"
        Me.CheckBox_計画書_第一面.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_計画書_第一面.TabIndex = 1
        Me.CheckBox_計画書_第一面.Text = "表紙（第一面）"
        Me.CheckBox_計画書_第一面.UseVisualStyleBackColor = True
        '
        'CheckBox_計画書_第二面
        '
        Me.CheckBox_計画書_第二面.AutoSize = True
        Me.CheckBox_計画書_第二面.Location = New System.Drawing.Point(35, 65)
        Me.CheckBox_計画書_第二面.Name = "CheckBox_計画書_第二面"
        Me.CheckBox_計画書_第二面.Size = New System.Drawing.Size(184, 16)
        Me.CheckBox_計画書_第二面.TabIndex = 2
        Me.CheckBox_計画書_第二面.Text = "建築主等に関する事項（第二面）"
        Me.CheckBox_計画書_第二面.UseVisualStyleBackColor = True
        '
        'CheckBox_計画書_別紙_他の建築主
        '
        Me.CheckBox_計画書_別紙_他の建築主.AutoSize = True
        Me.CheckBox_計画書_別紙_他の建築主.Enabled = False
        Me.CheckBox_計画書_別紙_他の建築主.Location = New System.Drawing.Point(60, 90)
        Me.CheckBox_計画書_別紙_他の建築主.Name = "CheckBox_計画書_別紙_他の建築主"
        Me.CheckBox_計画書_別紙_他の建築主.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox_計画書_別紙_他の建築主.TabIndex = 3
        Me.CheckBox_計画書_別紙_他の建築主.Text = "別紙（他の建築主）"
        Me.CheckBox_計画書_別紙_他の建築主.UseVisualStyleBackColor = True
        '
        'CheckBox_計画書_別紙_その他の設計者
        '
        Me.CheckBox_計画書_別紙_その他の設計者.AutoSize = True
        Me.CheckBox_計画書_別紙_その他の設計者.Enabled = False
        Me.CheckBox_計画書_別紙_その他の設計者.Location = New System.Drawing.Point(60, 115)
        Me.CheckBox_計画書_別紙_その他の設計者.Name = "CheckBox_計画書_別紙_その他の設計者"
        Me.CheckBox_計画書_別紙_その他の設計者.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox_計画書_別紙_その他の設計者.TabIndex = 4
        Me.CheckBox_計画書_別紙_その他の設計者.Text = "別紙（その他の設計者）"
        Me.CheckBox_計画書_別紙_その他の設計者.UseVisualStyleBackColor = True
        '
        'CheckBox_計画書_第三面
        '
        Me.CheckBox_計画書_第三面.AutoSize = True
        Me.CheckBox_計画書_第三面.Location = New System.Drawing.Point(35, 140)
        Me.CheckBox_計画書_第三面.Name = "CheckBox_計画書_第三面"
        Me.CheckBox_計画書_第三面.Size = New System.Drawing.Size(172, 16)
        Me.CheckBox_計画書_第三面.TabIndex = 5
        Me.CheckBox_計画書_第三面.Text = "建築物に関する事項（第三面）"
        Me.CheckBox_計画書_第三面.UseVisualStyleBackColor = True
        '
        'CheckBox_計画書_第四面
        '
        Me.CheckBox_計画書_第四面.AutoSize = True
        Me.CheckBox_計画書_第四面.Location = New System.Drawing.Point(35, 165)
        Me.CheckBox_計画書_第四面.Name = "CheckBox_計画書_第四面"
        Me.CheckBox_計画書_第四面.Size = New System.Drawing.Size(208, 16)
        Me.CheckBox_計画書_第四面.TabIndex = 6
        Me.CheckBox_計画書_第四面.Text = "建築物に関する事項（第四面集約版）"
        Me.CheckBox_計画書_第四面.UseVisualStyleBackColor = True
        '
        'CheckBox_計画書_第五面
        '
        Me.CheckBox_計画書_第五面.AutoSize = True
        Me.CheckBox_計画書_第五面.Location = New System.Drawing.Point(35, 190)
        Me.CheckBox_計画書_第五面.Name = "CheckBox_計画書_第五面"
        Me.CheckBox_計画書_第五面.Size = New System.Drawing.Size(256, 16)
        Me.CheckBox_計画書_第五面.TabIndex = 7
        Me.CheckBox_計画書_第五面.Text = "住戸に関する事項（第五面集約版）"
        Me.CheckBox_計画書_第五面.UseVisualStyleBackColor = True
        '
        'CheckBox_委任状
        '
        Me.CheckBox_委任状.AutoSize = True
        Me.CheckBox_委任状.Location = New System.Drawing.Point(15, 230)
        Me.CheckBox_委任状.Name = "CheckBox_委任状"
        Me.CheckBox_委任状.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_委任状.TabIndex = 8
        Me.CheckBox_委任状.Text = "委任状"
        Me.CheckBox_委任状.UseVisualStyleBackColor = True
        '
        'CheckBox_委任状_別紙_その他の委任者
        '
        Me.CheckBox_委任状_別紙_その他の委任者.AutoSize = True
        Me.CheckBox_委任状_別紙_その他の委任者.Enabled = False
        Me.CheckBox_委任状_別紙_その他の委任者.Location = New System.Drawing.Point(35, 255)
        Me.CheckBox_委任状_別紙_その他の委任者.Name = "CheckBox_委任状_別紙_その他の委任者"
        Me.CheckBox_委任状_別紙_その他の委任者.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox_委任状_別紙_その他の委任者.TabIndex = 9
        Me.CheckBox_委任状_別紙_その他の委任者.Text = "別紙（その他の委任者）"
        Me.CheckBox_委任状_別紙_その他の委任者.UseVisualStyleBackColor = True
        '
        'OutputPdfButton
        '
        Me.OutputPdfButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputPdfButton.Location = New System.Drawing.Point(280, 300)
        Me.OutputPdfButton.Name = "OutputPdfButton"
        Me.OutputPdfButton.Size = New System.Drawing.Size(70, 35)
        Me.OutputPdfButton.TabIndex = 14
        Me.OutputPdfButton.Text = "PDF出力"
        Me.OutputPdfButton.UseVisualStyleBackColor = True
        '
        'PreviewButton
        '
        Me.PreviewButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PreviewButton.Location = New System.Drawing.Point(100, 300)
        Me.PreviewButton.Name = "PreviewButton"
        Me.PreviewButton.Size = New System.Drawing.Size(70, 35)
        Me.PreviewButton.TabIndex = 12
        Me.PreviewButton.Text = "プレビュー"
        Me.PreviewButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.Location = New System.Drawing.Point(190, 300)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(70, 35)
        Me.PrintButton.TabIndex = 13
        Me.PrintButton.Text = "印刷"
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(370, 300)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(70, 35)
        Me.CloseButton.TabIndex = 15
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'AllSelectButton
        '
        Me.AllSelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AllSelectButton.Location = New System.Drawing.Point(350, 15)
        Me.AllSelectButton.Name = "AllSelectButton"
        Me.AllSelectButton.Size = New System.Drawing.Size(87, 35)
        Me.AllSelectButton.TabIndex = 10
        Me.AllSelectButton.Text = "全選択"
        Me.AllSelectButton.UseVisualStyleBackColor = True
        '
        'AllUnSelectButton
        '
        Me.AllUnSelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AllUnSelectButton.Location = New System.Drawing.Point(350, 60)
        Me.AllUnSelectButton.Name = "AllUnSelectButton"
        Me.AllUnSelectButton.Size = New System.Drawing.Size(87, 35)
        Me.AllUnSelectButton.TabIndex = 11
        Me.AllUnSelectButton.Text = "全選択解除"
        Me.AllUnSelectButton.UseVisualStyleBackColor = True
        '
        'CheckBox_計画書
        '
        Me.CheckBox_計画書.AutoSize = True
        Me.CheckBox_計画書.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_計画書.Name = "CheckBox_計画書"
        Me.CheckBox_計画書.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_計画書.TabIndex = 0
        Me.CheckBox_計画書.Text = "計画書"
        Me.CheckBox_計画書.UseVisualStyleBackColor = True
        '
        '印刷ダイアログ_計画書
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(454, 351)
        Me.Controls.Add(Me.AllUnSelectButton)
        Me.Controls.Add(Me.AllSelectButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.OutputPdfButton)
        Me.Controls.Add(Me.PreviewButton)
        Me.Controls.Add(Me.CheckBox_委任状_別紙_その他の委任者)
        Me.Controls.Add(Me.CheckBox_計画書_第五面)
        Me.Controls.Add(Me.CheckBox_計画書_第四面)
        Me.Controls.Add(Me.CheckBox_計画書_第三面)
        Me.Controls.Add(Me.CheckBox_計画書_別紙_その他の設計者)
        Me.Controls.Add(Me.CheckBox_計画書_別紙_他の建築主)
        Me.Controls.Add(Me.CheckBox_計画書_第二面)
        Me.Controls.Add(Me.CheckBox_計画書_第一面)
        Me.Controls.Add(Me.CheckBox_委任状)
        Me.Controls.Add(Me.CheckBox_計画書)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "印刷ダイアログ_計画書"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "印刷"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox_計画書_第一面 As NormalCheckBox
    Friend WithEvents CheckBox_計画書_第二面 As NormalCheckBox
    Friend WithEvents CheckBox_計画書_別紙_他の建築主 As NormalCheckBox
    Friend WithEvents CheckBox_計画書_別紙_その他の設計者 As NormalCheckBox
    Friend WithEvents CheckBox_計画書_第三面 As NormalCheckBox
    Friend WithEvents CheckBox_計画書_第四面 As NormalCheckBox
    Friend WithEvents CheckBox_計画書_第五面 As NormalCheckBox
    Friend WithEvents CheckBox_委任状 As NormalCheckBox
    Friend WithEvents CheckBox_委任状_別紙_その他の委任者 As NormalCheckBox
    Friend WithEvents OutputPdfButton As NormalButton
    Friend WithEvents PreviewButton As NormalButton
    Friend WithEvents PrintButton As NormalButton
    Friend WithEvents CloseButton As NormalButton
    Friend WithEvents AllSelectButton As NormalButton
    Friend WithEvents AllUnSelectButton As NormalButton
    Friend WithEvents CheckBox_計画書 As NormalCheckBox
End Class
