<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_委任状
    Inherits MasterUserControl

    'ユーザー コントロールがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_委任状 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New JALMETRO.NormalButton()
        Me.FlowLayoutPanel_委任状 = New System.Windows.Forms.FlowLayoutPanel()
        Me.入力フォーム_委任状 = New JALMETRO.入力フォーム_委任状()
        Me.TabPage_その他の委任者 = New System.Windows.Forms.TabPage()
        Me.Button_申請書の他の建築主等の内容を一括反映 = New JALMETRO.NormalButton()
        Me.入力フォーム_その他の委任者 = New JALMETRO.入力フォーム_その他の委任者()
        Me.TabControl.SuspendLayout()
        Me.TabPage_委任状.SuspendLayout()
        Me.FlowLayoutPanel_委任状.SuspendLayout()
        Me.TabPage_その他の委任者.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_委任状)
        Me.TabControl.Controls.Add(Me.TabPage_その他の委任者)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_委任状
        '
        Me.TabPage_委任状.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_委任状.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_委任状.Controls.Add(Me.FlowLayoutPanel_委任状)
        Me.TabPage_委任状.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_委任状.Name = "TabPage_委任状"
        Me.TabPage_委任状.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_委任状.TabIndex = 0
        Me.TabPage_委任状.Text = "委任状"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Location = New System.Drawing.Point(750, 25)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 6
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_委任状
        '
        Me.FlowLayoutPanel_委任状.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_委任状.Controls.Add(Me.入力フォーム_委任状)
        Me.FlowLayoutPanel_委任状.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_委任状.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_委任状.Name = "FlowLayoutPanel_委任状"
        Me.FlowLayoutPanel_委任状.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_委任状.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_委任状.TabIndex = 0
        '
        '入力フォーム_委任状
        '
        Me.入力フォーム_委任状.AutoSize = True
        Me.入力フォーム_委任状.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_委任状.InputInfo = False
        Me.入力フォーム_委任状.Location = New System.Drawing.Point(13, 13)
        Me.入力フォーム_委任状.Name = "入力フォーム_委任状"
        Me.入力フォーム_委任状.Size = New System.Drawing.Size(813, 621)
        Me.入力フォーム_委任状.TabIndex = 0
        Me.入力フォーム_委任状.委任状 = Nothing
        '
        'TabPage_その他の委任者
        '
        Me.TabPage_その他の委任者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_その他の委任者.Controls.Add(Me.Button_申請書の他の建築主等の内容を一括反映)
        Me.TabPage_その他の委任者.Controls.Add(Me.入力フォーム_その他の委任者)
        Me.TabPage_その他の委任者.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_その他の委任者.Name = "TabPage_その他の委任者"
        Me.TabPage_その他の委任者.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_その他の委任者.TabIndex = 1
        Me.TabPage_その他の委任者.Text = "その他の委任者"
        '
        'Button_申請書の他の建築主等の内容を一括反映
        '
        Me.Button_申請書の他の建築主等の内容を一括反映.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_申請書の他の建築主等の内容を一括反映.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_申請書の他の建築主等の内容を一括反映.Location = New System.Drawing.Point(594, 14)
        Me.Button_申請書の他の建築主等の内容を一括反映.Name = "Button_申請書の他の建築主等の内容を一括反映"
        Me.Button_申請書の他の建築主等の内容を一括反映.Size = New System.Drawing.Size(133, 46)
        Me.Button_申請書の他の建築主等の内容を一括反映.TabIndex = 1
        Me.Button_申請書の他の建築主等の内容を一括反映.Text = "申請書の「他の建築主」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の内容を一括反映"
        Me.Button_申請書の他の建築主等の内容を一括反映.UseVisualStyleBackColor = True
        '
        '入力フォーム_その他の委任者
        '
        Me.入力フォーム_その他の委任者.ClearVisible = False
        Me.入力フォーム_その他の委任者.CurrentIndex = 0
        Me.入力フォーム_その他の委任者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_その他の委任者.EndNumber = 99
        Me.入力フォーム_その他の委任者.FormName = Nothing
        Me.入力フォーム_その他の委任者.IndexCount = 10
        Me.入力フォーム_その他の委任者.IndexSize = 10
        Me.入力フォーム_その他の委任者.InputInfo = False
        Me.入力フォーム_その他の委任者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_その他の委任者.Name = "入力フォーム_その他の委任者"
        Me.入力フォーム_その他の委任者.Size = New System.Drawing.Size(837, 599)
        Me.入力フォーム_その他の委任者.StartNumber = 2
        Me.入力フォーム_その他の委任者.TabIndex = 0
        '
        '申請書作成画面_委任状
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_委任状"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_委任状.ResumeLayout(False)
        Me.FlowLayoutPanel_委任状.ResumeLayout(False)
        Me.FlowLayoutPanel_委任状.PerformLayout()
        Me.TabPage_その他の委任者.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_委任状 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_その他の委任者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_その他の委任者 As JALMETRO.入力フォーム_その他の委任者
    Friend WithEvents FlowLayoutPanel_委任状 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 入力フォーム_委任状 As JALMETRO.入力フォーム_委任状
    Friend WithEvents Button_申請書の他の建築主等の内容を一括反映 As JALMETRO.NormalButton
    Friend WithEvents Button_プレビュー As JALMETRO.NormalButton


End Class
