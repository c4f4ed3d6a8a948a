<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JapaneseCalendarControl
    Inherits System.Windows.Forms.UserControl

    'UserControl オーバーライドは、コンポーネント一覧をクリーンアップするために dispose を実行します。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JapaneseCalendarControl))
        Me.CalendarPanel = New System.Windows.Forms.Panel()
        Me.CalendarJpTextBox = New JALMETRO.NormalMaskedTextBox()
        Me.CalendarJpLabel = New JALMETRO.NormalLabel()
        Me.CalendarJpButton = New JALMETRO.NormalButton()
        Me.CalendarPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'CalendarPanel
        '
        Me.CalendarPanel.Controls.Add(Me.CalendarJpTextBox)
        Me.CalendarPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.CalendarPanel.Location = New System.Drawing.Point(0, 0)
        Me.CalendarPanel.Name = "CalendarPanel"
        Me.CalendarPanel.Size = New System.Drawing.Size(98, 18)
        Me.CalendarPanel.TabIndex = 0
        '
        'CalendarJpTextBox
        '
        Me.CalendarJpTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalendarJpTextBox.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.CalendarJpTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.CalendarJpTextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CalendarJpTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CalendarJpTextBox.Mask = "0000年90月90日"
        Me.CalendarJpTextBox.Name = "CalendarJpTextBox"
        Me.CalendarJpTextBox.Size = New System.Drawing.Size(98, 19)
        Me.CalendarJpTextBox.TabIndex = 1
        Me.CalendarJpTextBox.ValidatingType = GetType(Date)
        '
        'CalendarJpLabel
        '
        Me.CalendarJpLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CalendarJpLabel.AutoSize = True
        Me.CalendarJpLabel.Location = New System.Drawing.Point(132, 3)
        Me.CalendarJpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.CalendarJpLabel.Name = "CalendarJpLabel"
        Me.CalendarJpLabel.Size = New System.Drawing.Size(0, 12)
        Me.CalendarJpLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.CalendarJpLabel.TabIndex = 1
        Me.CalendarJpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CalendarJpButton
        '
        Me.CalendarJpButton.Dock = System.Windows.Forms.DockStyle.Left
        Me.CalendarJpButton.Image = CType(resources.GetObject("CalendarJpButton.Image"), System.Drawing.Image)
        Me.CalendarJpButton.Location = New System.Drawing.Point(98, 0)
        Me.CalendarJpButton.Name = "CalendarJpButton"
        Me.CalendarJpButton.Size = New System.Drawing.Size(23, 18)
        Me.CalendarJpButton.TabIndex = 2
        Me.CalendarJpButton.UseVisualStyleBackColor = True
        '
        'JapaneseCalendarControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CalendarJpLabel)
        Me.Controls.Add(Me.CalendarJpButton)
        Me.Controls.Add(Me.CalendarPanel)
        Me.Name = "JapaneseCalendarControl"
        Me.Size = New System.Drawing.Size(228, 18)
        Me.CalendarPanel.ResumeLayout(False)
        Me.CalendarPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CalendarJpLabel As JALMETRO.NormalLabel
    Friend WithEvents CalendarJpTextBox As JALMETRO.NormalMaskedTextBox
    Friend WithEvents CalendarJpButton As JALMETRO.NormalButton
    Friend WithEvents CalendarPanel As System.Windows.Forms.Panel


End Class
