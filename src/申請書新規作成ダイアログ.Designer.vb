<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書新規作成ダイアログ
    Inherits JALMETRO.MasterDialog

    'Form は Dispose をオーバーライドして、コンポーネントの一覧をクリーンアップします。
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
        Me.CloseButton = New JALMETRO.NormalButton()
        Me.NewButton = New JALMETRO.NormalButton()
        Me.ComboBox_申請書種別 = New JALMETRO.NormalComboBox()
        Me.TextBox_物件名 = New JALMETRO.NormalTextBox()
        Me.Label_申請書種別 = New JALMETRO.NormalLabel()
        Me.Label_物件名 = New JALMETRO.NormalLabel()
        Me.ComboBox_判定区分 = New JALMETRO.NormalComboBox()
        Me.Label_判定区分 = New JALMETRO.NormalLabel()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(445, 120)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(92, 39)
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "キャンセル"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'NewButton
        '
        Me.NewButton.Location = New System.Drawing.Point(335, 120)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(92, 39)
        Me.NewButton.TabIndex = 4
        Me.NewButton.Text = "新規作成"
        Me.NewButton.UseVisualStyleBackColor = True
        '
        'ComboBox_申請書種別
        '
        Me.ComboBox_申請書種別.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_申請書種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_申請書種別.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_申請書種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_申請書種別.FormattingEnabled = True
        Me.ComboBox_申請書種別.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_申請書種別.Location = New System.Drawing.Point(95, 90)
        Me.ComboBox_申請書種別.Name = "ComboBox_申請書種別"
        Me.ComboBox_申請書種別.Size = New System.Drawing.Size(175, 20)
        Me.ComboBox_申請書種別.TabIndex = 3
        '
        'TextBox_物件名
        '
        Me.TextBox_物件名.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_物件名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_物件名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_物件名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_物件名.Location = New System.Drawing.Point(95, 20)
        Me.TextBox_物件名.MaxLength = 100
        Me.TextBox_物件名.MultiTextWidthB = 0
        Me.TextBox_物件名.Name = "TextBox_物件名"
        Me.TextBox_物件名.Size = New System.Drawing.Size(445, 19)
        Me.TextBox_物件名.TabIndex = 1
        '
        'Label_申請書種別
        '
        Me.Label_申請書種別.AutoSize = True
        Me.Label_申請書種別.Location = New System.Drawing.Point(20, 93)
        Me.Label_申請書種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請書種別.Name = "Label_申請書種別"
        Me.Label_申請書種別.Size = New System.Drawing.Size(65, 12)
        Me.Label_申請書種別.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_申請書種別.TabIndex = 0
        Me.Label_申請書種別.Text = "申請書種別"
        '
        'Label_物件名
        '
        Me.Label_物件名.AutoSize = True
        Me.Label_物件名.Location = New System.Drawing.Point(44, 22)
        Me.Label_物件名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件名.Name = "Label_物件名"
        Me.Label_物件名.Size = New System.Drawing.Size(41, 12)
        Me.Label_物件名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_物件名.TabIndex = 0
        Me.Label_物件名.Text = "物件名"
        '
        'ComboBox_判定区分
        '
        Me.ComboBox_判定区分.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_判定区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_判定区分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_判定区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_判定区分.FormattingEnabled = True
        Me.ComboBox_判定区分.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_判定区分.Location = New System.Drawing.Point(95, 55)
        Me.ComboBox_判定区分.Name = "ComboBox_判定区分"
        Me.ComboBox_判定区分.Size = New System.Drawing.Size(175, 20)
        Me.ComboBox_判定区分.TabIndex = 2
        '
        'Label_判定区分
        '
        Me.Label_判定区分.AutoSize = True
        Me.Label_判定区分.Location = New System.Drawing.Point(32, 58)
        Me.Label_判定区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_判定区分.Name = "Label_判定区分"
        Me.Label_判定区分.Size = New System.Drawing.Size(53, 12)
        Me.Label_判定区分.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_判定区分.TabIndex = 0
        Me.Label_判定区分.Text = "判定区分"
        '
        '申請書新規作成ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(554, 171)
        Me.Controls.Add(Me.ComboBox_判定区分)
        Me.Controls.Add(Me.Label_判定区分)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.NewButton)
        Me.Controls.Add(Me.ComboBox_申請書種別)
        Me.Controls.Add(Me.TextBox_物件名)
        Me.Controls.Add(Me.Label_申請書種別)
        Me.Controls.Add(Me.Label_物件名)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "申請書新規作成ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "申請書新規作成"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_物件名 As JALMETRO.NormalLabel
    Friend WithEvents Label_申請書種別 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_物件名 As JALMETRO.NormalTextBox
    Friend WithEvents ComboBox_申請書種別 As JALMETRO.NormalComboBox
    Friend WithEvents NewButton As JALMETRO.NormalButton
    Friend WithEvents CloseButton As JALMETRO.NormalButton
    Friend WithEvents ComboBox_判定区分 As JALMETRO.NormalComboBox
    Friend WithEvents Label_判定区分 As JALMETRO.NormalLabel
End Class
