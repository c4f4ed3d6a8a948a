<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_計画書_第一面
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
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_表紙 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New JALMETRO.NormalButton()
        Me.FlowLayoutPanel_表紙 = New System.Windows.Forms.FlowLayoutPanel()
        Me.入力フォーム_表紙 = New JALMETRO.入力フォーム_表紙()
        Me.TabPage_その他の申請者 = New System.Windows.Forms.TabPage()
        Me.Button_クリア = New JALMETRO.NormalButton()
        Me.入力フォーム_その他の申請者 = New JALMETRO.入力フォーム_その他の申請者()
        Me.TabControl.SuspendLayout()
        Me.TabPage_表紙.SuspendLayout()
        Me.FlowLayoutPanel_表紙.SuspendLayout()
        Me.TabPage_その他の申請者.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_表紙)
        Me.TabControl.Controls.Add(Me.TabPage_その他の申請者)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_表紙
        '
        Me.TabPage_表紙.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_表紙.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_表紙.Controls.Add(Me.FlowLayoutPanel_表紙)
        Me.TabPage_表紙.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_表紙.Name = "TabPage_表紙"
        Me.TabPage_表紙.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_表紙.TabIndex = 0
        Me.TabPage_表紙.Text = "表紙"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Location = New System.Drawing.Point(737, 15)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 1
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_表紙
        '
        Me.FlowLayoutPanel_表紙.AutoScroll = True
        Me.FlowLayoutPanel_表紙.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_表紙.Controls.Add(Me.入力フォーム_表紙)
        Me.FlowLayoutPanel_表紙.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_表紙.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_表紙.Name = "FlowLayoutPanel_表紙"
        Me.FlowLayoutPanel_表紙.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_表紙.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_表紙.TabIndex = 0
        '
        '入力フォーム_表紙
        '
        Me.入力フォーム_表紙.AutoSize = True
        Me.入力フォーム_表紙.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_表紙.InputInfo = False
        Me.入力フォーム_表紙.Location = New System.Drawing.Point(13, 13)
        Me.入力フォーム_表紙.Name = "入力フォーム_表紙"
        Me.入力フォーム_表紙.Size = New System.Drawing.Size(611, 367)
        Me.入力フォーム_表紙.TabIndex = 0
        '
        'TabPage_その他の申請者
        '
        Me.TabPage_その他の申請者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_その他の申請者.Controls.Add(Me.Button_クリア)
        Me.TabPage_その他の申請者.Controls.Add(Me.入力フォーム_その他の申請者)
        Me.TabPage_その他の申請者.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_その他の申請者.Name = "TabPage_その他の申請者"
        Me.TabPage_その他の申請者.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_その他の申請者.TabIndex = 1
        Me.TabPage_その他の申請者.Text = "その他の提出者又は申請者"
        '
        'Button_クリア
        '
        Me.Button_クリア.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_クリア.Location = New System.Drawing.Point(737, 15)
        Me.Button_クリア.Name = "Button_クリア"
        Me.Button_クリア.Size = New System.Drawing.Size(70, 35)
        Me.Button_クリア.TabIndex = 1
        Me.Button_クリア.Text = "クリア"
        Me.Button_クリア.UseVisualStyleBackColor = True
        '
        '入力フォーム_その他の申請者
        '
        Me.入力フォーム_その他の申請者.ClearVisible = False
        Me.入力フォーム_その他の申請者.CurrentIndex = 0
        Me.入力フォーム_その他の申請者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_その他の申請者.EndNumber = 5
        Me.入力フォーム_その他の申請者.FormName = "その他の提出者又は申請者"
        Me.入力フォーム_その他の申請者.IndexCount = 0
        Me.入力フォーム_その他の申請者.IndexSize = 5
        Me.入力フォーム_その他の申請者.InputInfo = False
        Me.入力フォーム_その他の申請者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_その他の申請者.Name = "入力フォーム_その他の申請者"
        Me.入力フォーム_その他の申請者.Size = New System.Drawing.Size(837, 599)
        Me.入力フォーム_その他の申請者.StartNumber = 1
        Me.入力フォーム_その他の申請者.TabIndex = 0
        '
        '申請書作成画面_計画書_第一面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_計画書_第一面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_表紙.ResumeLayout(False)
        Me.FlowLayoutPanel_表紙.ResumeLayout(False)
        Me.FlowLayoutPanel_表紙.PerformLayout()
        Me.TabPage_その他の申請者.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_表紙 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_その他の申請者 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_表紙 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 入力フォーム_表紙 As JALMETRO.入力フォーム_表紙
    Friend WithEvents 入力フォーム_その他の申請者 As JALMETRO.入力フォーム_その他の申請者
    Friend WithEvents Button_プレビュー As JALMETRO.NormalButton
    Friend WithEvents Button_クリア As JALMETRO.NormalButton

End Class
