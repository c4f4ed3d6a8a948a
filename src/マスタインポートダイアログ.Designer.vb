<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタインポートダイアログ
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RadioButton_既存のマスタデータを追加する = New NormalRadioButton()
        Me.RadioButton_既存のマスタデータを上書きする = New NormalRadioButton()
        Me.Button_インポート = New NormalButton()
        Me.Button_キャンセル = New NormalButton()
        Me.GroupBox_インポートするマスタの選択 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_代理者_設計者 = New NormalCheckBox()
        Me.CheckBox_建築主 = New NormalCheckBox()
        Me.GroupBox_インポートするマスタの選択.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton_既存のマスタデータを追加する
        '
        Me.RadioButton_既存のマスタデータを追加する.AutoSize = True
        Me.RadioButton_既存のマスタデータを追加する.CancelEnable = False
        Me.RadioButton_既存のマスタデータを追加する.Location = New System.Drawing.Point(46, 140)
        Me.RadioButton_既存のマスタデータを追加する.Name = "RadioButton_既存のマスタデータを追加する"
        Me.RadioButton_既存のマスタデータを追加する.Size = New System.Drawing.Size(163, 16)
        Me.RadioButton_既存のマスタデータを追加する.TabIndex = 3
        Me.RadioButton_既存のマスタデータを追加する.Text = "既存のマスタデータに追加する"
        Me.RadioButton_既存のマスタデータを追加する.UseVisualStyleBackColor = True
        '
        'RadioButton_既存のマスタデータを上書きする
        '
        Me.RadioButton_既存のマスタデータを上書きする.AutoSize = True
        Me.RadioButton_既存のマスタデータを上書きする.CancelEnable = False
        Me.RadioButton_既存のマスタデータを上書きする.Checked = True
        Me.RadioButton_既存のマスタデータを上書きする.Location = New System.Drawing.Point(46, 118)
        Me.RadioButton_既存のマスタデータを上書きする.Name = "RadioButton_既存のマスタデータを上書きする"
        Me.RadioButton_既存のマスタデータを上書きする.Size = New System.Drawing.Size(172, 16)
        Me.RadioButton_既存のマスタデータを上書きする.TabIndex = 2
        Me.RadioButton_既存のマスタデータを上書きする.TabStop = True
        Me.RadioButton_既存のマスタデータを上書きする.Text = "既存のマスタデータを上書きする"
        Me.RadioButton_既存のマスタデータを上書きする.UseVisualStyleBackColor = True
        '
        'Button_インポート
        '
        Me.Button_インポート.Location = New System.Drawing.Point(127, 194)
        Me.Button_インポート.Name = "Button_インポート"
        Me.Button_インポート.Size = New System.Drawing.Size(75, 23)
        Me.Button_インポート.TabIndex = 4
        Me.Button_インポート.Text = "インポート"
        Me.Button_インポート.UseVisualStyleBackColor = True
        '
        'Button_キャンセル
        '
        Me.Button_キャンセル.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_キャンセル.Location = New System.Drawing.Point(224, 194)
        Me.Button_キャンセル.Name = "Button_キャンセル"
        Me.Button_キャンセル.Size = New System.Drawing.Size(75, 23)
        Me.Button_キャンセル.TabIndex = 5
        Me.Button_キャンセル.Text = "キャンセル"
        Me.Button_キャンセル.UseVisualStyleBackColor = True
        '
        'GroupBox_インポートするマスタの選択
        '
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_代理者_設計者)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_建築主)
        Me.GroupBox_インポートするマスタの選択.Location = New System.Drawing.Point(12, 22)
        Me.GroupBox_インポートするマスタの選択.Name = "GroupBox_インポートするマスタの選択"
        Me.GroupBox_インポートするマスタの選択.Size = New System.Drawing.Size(406, 76)
        Me.GroupBox_インポートするマスタの選択.TabIndex = 1
        Me.GroupBox_インポートするマスタの選択.TabStop = False
        Me.GroupBox_インポートするマスタの選択.Text = "インポートするマスタの選択"
        '
        'CheckBox_代理者_設計者
        '
        Me.CheckBox_代理者_設計者.AutoSize = True
        Me.CheckBox_代理者_設計者.Checked = True
        Me.CheckBox_代理者_設計者.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_代理者_設計者.Location = New System.Drawing.Point(186, 39)
        Me.CheckBox_代理者_設計者.Name = "CheckBox_代理者_設計者"
        Me.CheckBox_代理者_設計者.Size = New System.Drawing.Size(104, 16)
        Me.CheckBox_代理者_設計者.TabIndex = 2
        Me.CheckBox_代理者_設計者.Text = "代理者、設計者"
        Me.CheckBox_代理者_設計者.UseVisualStyleBackColor = True
        '
        'CheckBox_建築主
        '
        Me.CheckBox_建築主.AutoSize = True
        Me.CheckBox_建築主.Checked = True
        Me.CheckBox_建築主.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_建築主.Location = New System.Drawing.Point(39, 39)
        Me.CheckBox_建築主.Name = "CheckBox_建築主"
        Me.CheckBox_建築主.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_建築主.TabIndex = 1
        Me.CheckBox_建築主.Text = "建築主"
        Me.CheckBox_建築主.UseVisualStyleBackColor = True
        '
        'マスタインポートダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_キャンセル
        Me.ClientSize = New System.Drawing.Size(430, 230)
        Me.Controls.Add(Me.GroupBox_インポートするマスタの選択)
        Me.Controls.Add(Me.Button_キャンセル)
        Me.Controls.Add(Me.Button_インポート)
        Me.Controls.Add(Me.RadioButton_既存のマスタデータを上書きする)
        Me.Controls.Add(Me.RadioButton_既存のマスタデータを追加する)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "マスタインポートダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "マスタインポート"
        Me.GroupBox_インポートするマスタの選択.ResumeLayout(False)
        Me.GroupBox_インポートするマスタの選択.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton_既存のマスタデータを追加する As NormalRadioButton
    Friend WithEvents RadioButton_既存のマスタデータを上書きする As NormalRadioButton
    Friend WithEvents Button_インポート As NormalButton
    Friend WithEvents Button_キャンセル As NormalButton
    Friend WithEvents GroupBox_インポートするマスタの選択 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_代理者_設計者 As NormalCheckBox
    Friend WithEvents CheckBox_建築主 As NormalCheckBox
End Class
