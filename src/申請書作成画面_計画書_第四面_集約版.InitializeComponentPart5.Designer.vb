Partial Public Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.TableLayoutPanel_備考.Controls.Add(Me.Panel_備考, 0, 1)
        Me.TableLayoutPanel_備考.Location = New System.Drawing.Point(13, 1557)
        Me.TableLayoutPanel_備考.Margin = New System.Windows.Forms.Padding(3, 3, 3, 30)
        Me.TableLayoutPanel_備考.Name = "TableLayoutPanel_備考"
        Me.TableLayoutPanel_備考.RowCount = 2
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_備考.Size = New System.Drawing.Size(700, 190)
        Me.TableLayoutPanel_備考.TabIndex = 4
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(1, 1)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(700, 25)
        Me.Label_備考.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 0
        Me.Label_備考.Text = "　5．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_備考
        '
        Me.Panel_備考.Controls.Add(Me.Label_備考_備考)
        Me.Panel_備考.Controls.Add(Me.Label_備考_上記床面積から開放部分を除いた床面積)
        Me.Panel_備考.Controls.Add(Me.TextBox_備考_上記床面積から開放部分を除いた床面積)
        Me.Panel_備考.Controls.Add(Me.Label_備考_上記床面積から開放部分を除いた床面積_単位)
        Me.Panel_備考.Controls.Add(Me.Label_備考_複合建築物における非住宅部分の床面積)
        Me.Panel_備考.Controls.Add(Me.TextBox_備考_複合建築物における非住宅部分の床面積)
        Me.Panel_備考.Controls.Add(Me.Label_備考_複合建築物における非住宅部分の床面積_単位)
        Me.Panel_備考.Controls.Add(Me.TextBox_備考_備考)
        Me.Panel_備考.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_備考.Location = New System.Drawing.Point(4, 30)
        Me.Panel_備考.Name = "Panel_備考"
        Me.Panel_備考.Size = New System.Drawing.Size(694, 159)
        Me.Panel_備考.TabIndex = 0
        '
        'Label_備考_備考
        '
        Me.Label_備考_備考.AutoSize = True
        Me.Label_備考_備考.Location = New System.Drawing.Point(30, 80)
        Me.Label_備考_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_備考.Name = "Label_備考_備考"
        Me.Label_備考_備考.Size = New System.Drawing.Size(453, 12)
        Me.Label_備考_備考.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_備考.TabIndex = 0
        Me.Label_備考_備考.Text = "（増築又は改築の場合は、当該部分に占める非住宅部分の床面積について記入してくださ" &
    "い。）"
        Me.Label_備考_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_備考_上記床面積から開放部分を除いた床面積
        '
        Me.Label_備考_上記床面積から開放部分を除いた床面積.AutoSize = True
        Me.Label_備考_上記床面積から開放部分を除いた床面積.Location = New System.Drawing.Point(30, 48)
        Me.Label_備考_上記床面積から開放部分を除いた床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_上記床面積から開放部分を除いた床面積.Name = "Label_備考_上記床面積から開放部分を除いた床面積"
        Me.Label_備考_上記床面積から開放部分を除いた床面積.Size = New System.Drawing.Size(207, 12)
        Me.Label_備考_上記床面積から開放部分を除いた床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_上記床面積から開放部分を除いた床面積.TabIndex = 0
        Me.Label_備考_上記床面積から開放部分を除いた床面積.Text = "上記床面積から開放部分を除いた床面積"
        Me.Label_備考_上記床面積から開放部分を除いた床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考_上記床面積から開放部分を除いた床面積
        '
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.DecimalDigit = 2
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.DecimalValue = Nothing
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.IntegerValue = Nothing
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Location = New System.Drawing.Point(255, 45)
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.MaxLength = 12
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.MinusPermit = True
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.MultiTextWidthB = 0
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Name = "TextBox_備考_上記床面積から開放部分を除いた床面積"
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.TabIndex = 2
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_備考_上記床面積から開放部分を除いた床面積.TrimDecimalEndZero = False
        '
        'Label_備考_上記床面積から開放部分を除いた床面積_単位
        '
        Me.Label_備考_上記床面積から開放部分を除いた床面積_単位.Location = New System.Drawing.Point(360, 50)
        Me.Label_備考_上記床面積から開放部分を除いた床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_上記床面積から開放部分を除いた床面積_単位.Name = "Label_備考_上記床面積から開放部分を除いた床面積_単位"
        Me.Label_備考_上記床面積から開放部分を除いた床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_備考_上記床面積から開放部分を除いた床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_上記床面積から開放部分を除いた床面積_単位.TabIndex = 0
        Me.Label_備考_上記床面積から開放部分を除いた床面積_単位.Text = "㎡"
        '
        'Label_備考_複合建築物における非住宅部分の床面積
        '
        Me.Label_備考_複合建築物における非住宅部分の床面積.AutoSize = True
        Me.Label_備考_複合建築物における非住宅部分の床面積.Location = New System.Drawing.Point(30, 18)
        Me.Label_備考_複合建築物における非住宅部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_複合建築物における非住宅部分の床面積.Name = "Label_備考_複合建築物における非住宅部分の床面積"
        Me.Label_備考_複合建築物における非住宅部分の床面積.Size = New System.Drawing.Size(209, 12)
        Me.Label_備考_複合建築物における非住宅部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_複合建築物における非住宅部分の床面積.TabIndex = 0
        Me.Label_備考_複合建築物における非住宅部分の床面積.Text = "複合建築物における非住宅部分の床面積"
        Me.Label_備考_複合建築物における非住宅部分の床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考_複合建築物における非住宅部分の床面積
        '
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.DecimalDigit = 2
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.DecimalValue = Nothing
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.IntegerValue = Nothing
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Location = New System.Drawing.Point(255, 15)
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.MaxLength = 12
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.MinusPermit = True
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.MultiTextWidthB = 0
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Name = "TextBox_備考_複合建築物における非住宅部分の床面積"
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.TabIndex = 1
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_備考_複合建築物における非住宅部分の床面積.TrimDecimalEndZero = False
        '
        'Label_備考_複合建築物における非住宅部分の床面積_単位
        '
        Me.Label_備考_複合建築物における非住宅部分の床面積_単位.Location = New System.Drawing.Point(360, 20)
        Me.Label_備考_複合建築物における非住宅部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_複合建築物における非住宅部分の床面積_単位.Name = "Label_備考_複合建築物における非住宅部分の床面積_単位"
        Me.Label_備考_複合建築物における非住宅部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_備考_複合建築物における非住宅部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_複合建築物における非住宅部分の床面積_単位.TabIndex = 0
        Me.Label_備考_複合建築物における非住宅部分の床面積_単位.Text = "㎡"
        '
        'TextBox_備考_備考
        '
        Me.TextBox_備考_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考_備考.Location = New System.Drawing.Point(30, 100)
        Me.TextBox_備考_備考.MaxLength = 300
        Me.TextBox_備考_備考.Multiline = True
        Me.TextBox_備考_備考.MultiTextWidthB = 100
        Me.TextBox_備考_備考.Name = "TextBox_備考_備考"
        Me.TextBox_備考_備考.Size = New System.Drawing.Size(615, 46)
        Me.TextBox_備考_備考.TabIndex = 3
        '
        '申請書作成画面_計画書_第四面_集約版
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_計画書_第四面_集約版"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_建築物に関する事項.ResumeLayout(False)
        Me.FlowLayoutPanel_建築物に関する事項.ResumeLayout(False)
        Me.TableLayoutPanel_非住宅部分の用途.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_区分_3.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_区分_3.PerformLayout()
        Me.Panel_非住宅部分の用途_概要_1.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_概要_1.PerformLayout()
        Me.Panel_非住宅部分の用途_区分_2.ResumeLayout(False)
        Me.Panel_非住宅部分の用途_区分_2.PerformLayout()
        Me.TableLayoutPanel_建築物の住戸の数.ResumeLayout(False)
        Me.Panel_建築物の住戸の数.ResumeLayout(False)
        Me.Panel_建築物の住戸の数.PerformLayout()
        Me.TableLayoutPanel_建築物の床面積.ResumeLayout(False)
        Me.TableLayoutPanel_建築物の床面積.PerformLayout()
        Me.Panel_建築物の床面積.ResumeLayout(False)
        Me.Panel_建築物の床面積.PerformLayout()
        Me.TableLayoutPanel_建築物のエネルギー消費性能.ResumeLayout(False)
        Me.TableLayoutPanel_建築物のエネルギー消費性能.PerformLayout()
        Me.Panel_建築物のエネルギー消費性能.ResumeLayout(False)
        Me.Panel_建築物のエネルギー消費性能.PerformLayout()
        Me.TableLayoutPanel_外皮性能集計表.ResumeLayout(False)
        Me.TableLayoutPanel_外皮性能集計表.PerformLayout()
        Me.Panel_外皮性能集計表_外皮基準値.ResumeLayout(False)
        Me.Panel_外皮性能集計表_外皮基準値.PerformLayout()
        Me.TableLayoutPanel_一次エネルギー消費量集計表.ResumeLayout(False)
        Me.TableLayoutPanel_一次エネルギー消費量集計表.PerformLayout()
        Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.ResumeLayout(False)
        Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.PerformLayout()
        Me.Panel_建築物のエネルギー消費性能_適用した基準.ResumeLayout(False)
        Me.Panel_建築物のエネルギー消費性能_適用した基準.PerformLayout()
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.ResumeLayout(False)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.PerformLayout()
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.ResumeLayout(False)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.PerformLayout()
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.ResumeLayout(False)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.PerformLayout()
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.ResumeLayout(False)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.PerformLayout()
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.ResumeLayout(False)
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.PerformLayout()
        Me.TableLayoutPanel_備考.ResumeLayout(False)
        Me.Panel_備考.ResumeLayout(False)
        Me.Panel_備考.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
