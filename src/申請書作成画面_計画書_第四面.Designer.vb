<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_計画書_第四面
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_見取図_配置図 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_見取図_配置図 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_注意事項 = New System.Windows.Forms.Panel()
        Me.Button_計画書第四面の作成方法 = New JALMETRO.NormalButton()
        Me.Label_付近見取図 = New JALMETRO.NormalLabel()
        Me.Panel_見取図 = New System.Windows.Forms.Panel()
        Me.Button_プレビュー = New JALMETRO.NormalButton()
        Me.Button_見取図_挿入 = New JALMETRO.NormalButton()
        Me.Button_見取図_削除 = New JALMETRO.NormalButton()
        Me.PictureBox_付近見取図 = New System.Windows.Forms.PictureBox()
        Me.Label_配置図 = New JALMETRO.NormalLabel()
        Me.Panel_配置図 = New System.Windows.Forms.Panel()
        Me.Button_配置図_挿入 = New JALMETRO.NormalButton()
        Me.Button_配置図_削除 = New JALMETRO.NormalButton()
        Me.PictureBox_配置図 = New System.Windows.Forms.PictureBox()
        Me.TabControl.SuspendLayout()
        Me.TabPage_見取図_配置図.SuspendLayout()
        Me.FlowLayoutPanel_見取図_配置図.SuspendLayout()
        Me.Panel_注意事項.SuspendLayout()
        Me.Panel_見取図.SuspendLayout()
        CType(Me.PictureBox_付近見取図, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_配置図.SuspendLayout()
        CType(Me.PictureBox_配置図, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_見取図_配置図)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 1
        '
        'TabPage_見取図_配置図
        '
        Me.TabPage_見取図_配置図.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_見取図_配置図.Controls.Add(Me.FlowLayoutPanel_見取図_配置図)
        Me.TabPage_見取図_配置図.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_見取図_配置図.Name = "TabPage_見取図_配置図"
        Me.TabPage_見取図_配置図.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_見取図_配置図.TabIndex = 0
        Me.TabPage_見取図_配置図.Text = "見取図・配置図"
        '
        'FlowLayoutPanel_見取図_配置図
        '
        Me.FlowLayoutPanel_見取図_配置図.AutoScroll = True
        Me.FlowLayoutPanel_見取図_配置図.Controls.Add(Me.Panel_注意事項)
        Me.FlowLayoutPanel_見取図_配置図.Controls.Add(Me.Panel_見取図)
        Me.FlowLayoutPanel_見取図_配置図.Controls.Add(Me.Label_配置図)
        Me.FlowLayoutPanel_見取図_配置図.Controls.Add(Me.Panel_配置図)
        Me.FlowLayoutPanel_見取図_配置図.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_見取図_配置図.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_見取図_配置図.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_見取図_配置図.Name = "FlowLayoutPanel_見取図_配置図"
        Me.FlowLayoutPanel_見取図_配置図.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.FlowLayoutPanel_見取図_配置図.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_見取図_配置図.TabIndex = 0
        Me.FlowLayoutPanel_見取図_配置図.WrapContents = False
        '
        'Panel_注意事項
        '
        Me.Panel_注意事項.Controls.Add(Me.Button_計画書第四面の作成方法)
        Me.Panel_注意事項.Controls.Add(Me.Label_付近見取図)
        Me.Panel_注意事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_注意事項.Location = New System.Drawing.Point(13, 8)
        Me.Panel_注意事項.Name = "Panel_注意事項"
        Me.Panel_注意事項.Size = New System.Drawing.Size(813, 40)
        Me.Panel_注意事項.TabIndex = 0
        '
        'Button_計画書第四面の作成方法
        '
        Me.Button_計画書第四面の作成方法.Location = New System.Drawing.Point(710, 2)
        Me.Button_計画書第四面の作成方法.Name = "Button_計画書第四面の作成方法"
        Me.Button_計画書第四面の作成方法.Size = New System.Drawing.Size(95, 36)
        Me.Button_計画書第四面の作成方法.TabIndex = 0
        Me.Button_計画書第四面の作成方法.Text = "計画書第四面の作成方法"
        Me.Button_計画書第四面の作成方法.UseVisualStyleBackColor = True
        '
        'Label_付近見取図
        '
        Me.Label_付近見取図.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_付近見取図.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_付近見取図.ForeColor = System.Drawing.Color.White
        Me.Label_付近見取図.Location = New System.Drawing.Point(3, 10)
        Me.Label_付近見取図.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_付近見取図.Name = "Label_付近見取図"
        Me.Label_付近見取図.Size = New System.Drawing.Size(696, 25)
        Me.Label_付近見取図.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_付近見取図.TabIndex = 58
        Me.Label_付近見取図.Text = "　付近見取図　　※下部は確認用の表示です。実際の印刷サイズやレイアウトはプレビュー" & _
            "画面をご覧下さい。"
        Me.Label_付近見取図.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_見取図
        '
        Me.Panel_見取図.Controls.Add(Me.Button_プレビュー)
        Me.Panel_見取図.Controls.Add(Me.Button_見取図_挿入)
        Me.Panel_見取図.Controls.Add(Me.Button_見取図_削除)
        Me.Panel_見取図.Controls.Add(Me.PictureBox_付近見取図)
        Me.Panel_見取図.Location = New System.Drawing.Point(16, 51)
        Me.Panel_見取図.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_見取図.Name = "Panel_見取図"
        Me.Panel_見取図.Size = New System.Drawing.Size(810, 495)
        Me.Panel_見取図.TabIndex = 1
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(707, 3)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(95, 35)
        Me.Button_プレビュー.TabIndex = 2
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'Button_見取図_挿入
        '
        Me.Button_見取図_挿入.Location = New System.Drawing.Point(708, 71)
        Me.Button_見取図_挿入.Name = "Button_見取図_挿入"
        Me.Button_見取図_挿入.Size = New System.Drawing.Size(75, 23)
        Me.Button_見取図_挿入.TabIndex = 0
        Me.Button_見取図_挿入.Tag = ""
        Me.Button_見取図_挿入.Text = "挿入"
        Me.Button_見取図_挿入.UseVisualStyleBackColor = True
        '
        'Button_見取図_削除
        '
        Me.Button_見取図_削除.Location = New System.Drawing.Point(708, 116)
        Me.Button_見取図_削除.Name = "Button_見取図_削除"
        Me.Button_見取図_削除.Size = New System.Drawing.Size(75, 23)
        Me.Button_見取図_削除.TabIndex = 1
        Me.Button_見取図_削除.Tag = ""
        Me.Button_見取図_削除.Text = "削除"
        Me.Button_見取図_削除.UseVisualStyleBackColor = True
        '
        'PictureBox_付近見取図
        '
        Me.PictureBox_付近見取図.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_付近見取図.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_付近見取図.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_付近見取図.Name = "PictureBox_付近見取図"
        Me.PictureBox_付近見取図.Size = New System.Drawing.Size(675, 495)
        Me.PictureBox_付近見取図.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_付近見取図.TabIndex = 0
        Me.PictureBox_付近見取図.TabStop = False
        '
        'Label_配置図
        '
        Me.Label_配置図.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_配置図.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_配置図.ForeColor = System.Drawing.Color.White
        Me.Label_配置図.Location = New System.Drawing.Point(13, 556)
        Me.Label_配置図.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_配置図.Name = "Label_配置図"
        Me.Label_配置図.Size = New System.Drawing.Size(696, 25)
        Me.Label_配置図.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_配置図.TabIndex = 60
        Me.Label_配置図.Text = "　配置図　　※下部は確認用の表示です。実際の印刷サイズやレイアウトはプレビュー画面を" & _
            "ご覧下さい。"
        Me.Label_配置図.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_配置図
        '
        Me.Panel_配置図.Controls.Add(Me.Button_配置図_挿入)
        Me.Panel_配置図.Controls.Add(Me.Button_配置図_削除)
        Me.Panel_配置図.Controls.Add(Me.PictureBox_配置図)
        Me.Panel_配置図.Location = New System.Drawing.Point(16, 591)
        Me.Panel_配置図.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.Panel_配置図.Name = "Panel_配置図"
        Me.Panel_配置図.Size = New System.Drawing.Size(810, 495)
        Me.Panel_配置図.TabIndex = 2
        '
        'Button_配置図_挿入
        '
        Me.Button_配置図_挿入.Location = New System.Drawing.Point(700, 29)
        Me.Button_配置図_挿入.Name = "Button_配置図_挿入"
        Me.Button_配置図_挿入.Size = New System.Drawing.Size(75, 23)
        Me.Button_配置図_挿入.TabIndex = 0
        Me.Button_配置図_挿入.Tag = ""
        Me.Button_配置図_挿入.Text = "挿入"
        Me.Button_配置図_挿入.UseVisualStyleBackColor = True
        '
        'Button_配置図_削除
        '
        Me.Button_配置図_削除.Location = New System.Drawing.Point(700, 74)
        Me.Button_配置図_削除.Name = "Button_配置図_削除"
        Me.Button_配置図_削除.Size = New System.Drawing.Size(75, 23)
        Me.Button_配置図_削除.TabIndex = 1
        Me.Button_配置図_削除.Tag = ""
        Me.Button_配置図_削除.Text = "削除"
        Me.Button_配置図_削除.UseVisualStyleBackColor = True
        '
        'PictureBox_配置図
        '
        Me.PictureBox_配置図.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_配置図.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_配置図.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_配置図.Name = "PictureBox_配置図"
        Me.PictureBox_配置図.Size = New System.Drawing.Size(675, 495)
        Me.PictureBox_配置図.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_配置図.TabIndex = 0
        Me.PictureBox_配置図.TabStop = False
        '
        '申請書作成画面_計画書_第四面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_計画書_第四面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_見取図_配置図.ResumeLayout(False)
        Me.FlowLayoutPanel_見取図_配置図.ResumeLayout(False)
        Me.Panel_注意事項.ResumeLayout(False)
        Me.Panel_見取図.ResumeLayout(False)
        CType(Me.PictureBox_付近見取図, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_配置図.ResumeLayout(False)
        CType(Me.PictureBox_配置図, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_見取図_配置図 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_見取図_配置図 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_付近見取図 As JALMETRO.NormalLabel
    Friend WithEvents Panel_見取図 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_付近見取図 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_見取図_削除 As JALMETRO.NormalButton
    Friend WithEvents Label_配置図 As JALMETRO.NormalLabel
    Friend WithEvents Panel_配置図 As System.Windows.Forms.Panel
    Friend WithEvents Button_配置図_削除 As JALMETRO.NormalButton
    Friend WithEvents PictureBox_配置図 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_見取図_挿入 As JALMETRO.NormalButton
    Friend WithEvents Button_配置図_挿入 As JALMETRO.NormalButton
    Friend WithEvents Button_計画書第四面の作成方法 As JALMETRO.NormalButton
    Friend WithEvents Panel_注意事項 As System.Windows.Forms.Panel
    Friend WithEvents Button_プレビュー As JALMETRO.NormalButton

End Class
