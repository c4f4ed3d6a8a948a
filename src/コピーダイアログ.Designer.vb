<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class コピーダイアログ(Of T As {JALMETRO.Entity.IIndexable, New})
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_コピー元 = New JALMETRO.NormalLabel()
        Me.Label_コピー先 = New JALMETRO.NormalLabel()
        Me.Label_コピー元_番号 = New JALMETRO.NormalLabel()
        Me.Label_コピー先_番号 = New JALMETRO.NormalLabel()
        Me.TextBox_コピー元 = New JALMETRO.NumberTextBox()
        Me.TextBox_コピー先_From = New JALMETRO.NumberTextBox()
        Me.TextBox_コピー先_To = New JALMETRO.NumberTextBox()
        Me.Label_コピー先_Range = New JALMETRO.NormalLabel()
        Me.CopyButton = New JALMETRO.NormalButton()
        Me.CloseButton = New JALMETRO.NormalButton()
        Me.SuspendLayout()
        '
        'Label_コピー元
        '
        Me.Label_コピー元.AutoSize = True
        Me.Label_コピー元.Location = New System.Drawing.Point(13, 23)
        Me.Label_コピー元.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー元.Name = "Label_コピー元"
        Me.Label_コピー元.Size = New System.Drawing.Size(44, 12)
        Me.Label_コピー元.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー元.TabIndex = 0
        Me.Label_コピー元.Text = "コピー元"
        '
        'Label_コピー先
        '
        Me.Label_コピー先.AutoSize = True
        Me.Label_コピー先.Location = New System.Drawing.Point(13, 47)
        Me.Label_コピー先.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー先.Name = "Label_コピー先"
        Me.Label_コピー先.Size = New System.Drawing.Size(44, 12)
        Me.Label_コピー先.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー先.TabIndex = 1
        Me.Label_コピー先.Text = "コピー先"
        '
        'Label_コピー元_番号
        '
        Me.Label_コピー元_番号.AutoSize = True
        Me.Label_コピー元_番号.Location = New System.Drawing.Point(83, 23)
        Me.Label_コピー元_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー元_番号.Name = "Label_コピー元_番号"
        Me.Label_コピー元_番号.Size = New System.Drawing.Size(29, 12)
        Me.Label_コピー元_番号.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー元_番号.TabIndex = 2
        Me.Label_コピー元_番号.Text = "番号"
        '
        'Label_コピー先_番号
        '
        Me.Label_コピー先_番号.AutoSize = True
        Me.Label_コピー先_番号.Location = New System.Drawing.Point(83, 47)
        Me.Label_コピー先_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー先_番号.Name = "Label_コピー先_番号"
        Me.Label_コピー先_番号.Size = New System.Drawing.Size(29, 12)
        Me.Label_コピー先_番号.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー先_番号.TabIndex = 3
        Me.Label_コピー先_番号.Text = "番号"
        '
        'TextBox_コピー元
        '
        Me.TextBox_コピー元.DecimalDigit = 0
        Me.TextBox_コピー元.DecimalValue = Nothing
        Me.TextBox_コピー元.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_コピー元.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_コピー元.ForeColor = System.Drawing.Color.Black
        Me.TextBox_コピー元.IntegerValue = Nothing
        Me.TextBox_コピー元.Location = New System.Drawing.Point(128, 20)
        Me.TextBox_コピー元.MaxLength = 3
        Me.TextBox_コピー元.MinusPermit = False
        Me.TextBox_コピー元.MultiTextWidthB = 0
        Me.TextBox_コピー元.Name = "TextBox_コピー元"
        Me.TextBox_コピー元.Size = New System.Drawing.Size(43, 19)
        Me.TextBox_コピー元.TabIndex = 0
        Me.TextBox_コピー元.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_コピー元.TrimDecimalEndZero = False
        '
        'TextBox_コピー先_From
        '
        Me.TextBox_コピー先_From.DecimalDigit = 0
        Me.TextBox_コピー先_From.DecimalValue = Nothing
        Me.TextBox_コピー先_From.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_コピー先_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_コピー先_From.ForeColor = System.Drawing.Color.Black
        Me.TextBox_コピー先_From.IntegerValue = Nothing
        Me.TextBox_コピー先_From.Location = New System.Drawing.Point(128, 44)
        Me.TextBox_コピー先_From.MaxLength = 3
        Me.TextBox_コピー先_From.MinusPermit = False
        Me.TextBox_コピー先_From.MultiTextWidthB = 0
        Me.TextBox_コピー先_From.Name = "TextBox_コピー先_From"
        Me.TextBox_コピー先_From.Size = New System.Drawing.Size(43, 19)
        Me.TextBox_コピー先_From.TabIndex = 1
        Me.TextBox_コピー先_From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_コピー先_From.TrimDecimalEndZero = False
        '
        'TextBox_コピー先_To
        '
        Me.TextBox_コピー先_To.DecimalDigit = 0
        Me.TextBox_コピー先_To.DecimalValue = Nothing
        Me.TextBox_コピー先_To.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_コピー先_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_コピー先_To.ForeColor = System.Drawing.Color.Black
        Me.TextBox_コピー先_To.IntegerValue = Nothing
        Me.TextBox_コピー先_To.Location = New System.Drawing.Point(202, 44)
        Me.TextBox_コピー先_To.MaxLength = 3
        Me.TextBox_コピー先_To.MinusPermit = False
        Me.TextBox_コピー先_To.MultiTextWidthB = 0
        Me.TextBox_コピー先_To.Name = "TextBox_コピー先_To"
        Me.TextBox_コピー先_To.Size = New System.Drawing.Size(43, 19)
        Me.TextBox_コピー先_To.TabIndex = 2
        Me.TextBox_コピー先_To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_コピー先_To.TrimDecimalEndZero = False
        '
        'Label_コピー先_Range
        '
        Me.Label_コピー先_Range.AutoSize = True
        Me.Label_コピー先_Range.Location = New System.Drawing.Point(178, 47)
        Me.Label_コピー先_Range.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー先_Range.Name = "Label_コピー先_Range"
        Me.Label_コピー先_Range.Size = New System.Drawing.Size(17, 12)
        Me.Label_コピー先_Range.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー先_Range.TabIndex = 7
        Me.Label_コピー先_Range.Text = "～"
        '
        'CopyButton
        '
        Me.CopyButton.Location = New System.Drawing.Point(118, 82)
        Me.CopyButton.Name = "CopyButton"
        Me.CopyButton.Size = New System.Drawing.Size(70, 23)
        Me.CopyButton.TabIndex = 3
        Me.CopyButton.Text = "コピー"
        Me.CopyButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(203, 82)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(70, 23)
        Me.CloseButton.TabIndex = 4
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'コピーダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(285, 119)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.CopyButton)
        Me.Controls.Add(Me.Label_コピー先_Range)
        Me.Controls.Add(Me.TextBox_コピー先_To)
        Me.Controls.Add(Me.TextBox_コピー先_From)
        Me.Controls.Add(Me.TextBox_コピー元)
        Me.Controls.Add(Me.Label_コピー先_番号)
        Me.Controls.Add(Me.Label_コピー元_番号)
        Me.Controls.Add(Me.Label_コピー先)
        Me.Controls.Add(Me.Label_コピー元)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "コピーダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "「」をコピー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label_コピー元 As JALMETRO.NormalLabel
    Friend WithEvents Label_コピー先 As JALMETRO.NormalLabel
    Friend WithEvents Label_コピー元_番号 As JALMETRO.NormalLabel
    Friend WithEvents Label_コピー先_番号 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_コピー元 As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_コピー先_From As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_コピー先_To As JALMETRO.NumberTextBox
    Friend WithEvents Label_コピー先_Range As JALMETRO.NormalLabel
    Friend WithEvents CopyButton As JALMETRO.NormalButton
    Friend WithEvents CloseButton As JALMETRO.NormalButton
End Class
