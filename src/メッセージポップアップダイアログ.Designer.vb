<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メッセージポップアップダイアログ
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
        Me.MainMessageLabel = New JALMETRO.NormalLabel()
        Me.CloseButton = New JALMETRO.NormalButton()
        Me.SuspendLayout()
        '
        'MainMessageLabel
        '
        Me.MainMessageLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainMessageLabel.Location = New System.Drawing.Point(3, 3)
        Me.MainMessageLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MainMessageLabel.Name = "MainMessageLabel"
        Me.MainMessageLabel.Size = New System.Drawing.Size(508, 115)
        Me.MainMessageLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.MainMessageLabel.TabIndex = 0
        Me.MainMessageLabel.Text = "Message"
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(436, 92)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 6
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'メッセージポップアップダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(514, 121)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.MainMessageLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "メッセージポップアップダイアログ"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.Text = "メッセージ"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMessageLabel As NormalLabel
    Friend WithEvents CloseButton As NormalButton
End Class
