<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_計画書_第五面_集約版
    Inherits Global.JALMETRO.MasterUserControl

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_住戸選択 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_棟入力 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_住戸選択 = New System.Windows.Forms.Panel()
        Me.Label_注意事項 = New NormalLabel()
        Me.Button_プレビュー = New NormalButton()
        Me.DataGridView_住戸選択 = New NormalDataGridView()
        Me.Column_住戸選択_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_住戸選択_住戸の番号 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.Column_住戸選択_概要 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column_住戸選択_状態 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_コピー = New NormalButton()
        Me.Button_削除 = New NormalButton()
        Me.Button_下移動 = New NormalButton()
        Me.Button_上移動 = New NormalButton()
        Me.TabPage_住戸入力 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の住戸に関する事項 = New JALMETRO.入力フォーム_他の住戸に関する事項()
        Me.DataGridView_独立部分入力 = New NormalDataGridView()
        Me.TabControl.SuspendLayout()
        Me.TabPage_住戸選択.SuspendLayout()
        Me.FlowLayoutPanel_棟入力.SuspendLayout()
        Me.Panel_住戸選択.SuspendLayout()
        CType(Me.DataGridView_住戸選択, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_住戸入力.SuspendLayout()
        CType(Me.DataGridView_独立部分入力, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_住戸選択)
        Me.TabControl.Controls.Add(Me.TabPage_住戸入力)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_住戸選択
        '
        Me.TabPage_住戸選択.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_住戸選択.Controls.Add(Me.FlowLayoutPanel_棟入力)
        Me.TabPage_住戸選択.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_住戸選択.Name = "TabPage_住戸選択"
        Me.TabPage_住戸選択.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_住戸選択.TabIndex = 0
        Me.TabPage_住戸選択.Text = "住戸選択"
        '
        'FlowLayoutPanel_棟入力
        '
        Me.FlowLayoutPanel_棟入力.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_棟入力.Controls.Add(Me.Panel_住戸選択)
        Me.FlowLayoutPanel_棟入力.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_棟入力.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_棟入力.Name = "FlowLayoutPanel_棟入力"
        Me.FlowLayoutPanel_棟入力.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_棟入力.TabIndex = 0
        '
        'Panel_住戸選択
        '
        Me.Panel_住戸選択.Controls.Add(Me.Label_注意事項)
        Me.Panel_住戸選択.Controls.Add(Me.Button_プレビュー)
        Me.Panel_住戸選択.Controls.Add(Me.DataGridView_住戸選択)
        Me.Panel_住戸選択.Controls.Add(Me.Button_コピー)
        Me.Panel_住戸選択.Controls.Add(Me.Button_削除)
        Me.Panel_住戸選択.Controls.Add(Me.Button_下移動)
        Me.Panel_住戸選択.Controls.Add(Me.Button_上移動)
        Me.Panel_住戸選択.Location = New System.Drawing.Point(3, 3)
        Me.Panel_住戸選択.Name = "Panel_住戸選択"
        Me.Panel_住戸選択.Size = New System.Drawing.Size(829, 592)
        Me.Panel_住戸選択.TabIndex = 0
        '
        'Label_注意事項
        '
        Me.Label_注意事項.AutoSize = True
        Me.Label_注意事項.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_注意事項.ForeColor = System.Drawing.Color.Blue
        Me.Label_注意事項.Location = New System.Drawing.Point(20, 10)
        Me.Label_注意事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_注意事項.Name = "Label_注意事項"
        Me.Label_注意事項.Size = New System.Drawing.Size(648, 12)
        Me.Label_注意事項.Style = NormalLabel.EnumStyle.Description
        Me.Label_注意事項.TabIndex = 0
        Me.Label_注意事項.Text = "※第五面は複数の住戸に関する情報を集約して記載することにより記載すべき事項の全てが明示された別の書面に代えることができます。"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(360, 33)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(75, 23)
        Me.Button_プレビュー.TabIndex = 2
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'DataGridView_住戸選択
        '
        Me.DataGridView_住戸選択.AllowUserToAddRows = False
        Me.DataGridView_住戸選択.AllowUserToDeleteRows = False
        Me.DataGridView_住戸選択.AllowUserToResizeColumns = False
        Me.DataGridView_住戸選択.AllowUserToResizeRows = False
        Me.DataGridView_住戸選択.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_住戸選択.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView_住戸選択.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_住戸選択.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_住戸選択_番号, Me.Column_住戸選択_住戸の番号, Me.Column_住戸選択_概要, Me.Column_住戸選択_状態})
        Me.DataGridView_住戸選択.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_住戸選択.Location = New System.Drawing.Point(20, 30)
        Me.DataGridView_住戸選択.MultiSelect = False
        Me.DataGridView_住戸選択.Name = "DataGridView_住戸選択"
        Me.DataGridView_住戸選択.RowHeadersVisible = False
        Me.DataGridView_住戸選択.RowTemplate.Height = 21
        Me.DataGridView_住戸選択.Size = New System.Drawing.Size(310, 540)
        Me.DataGridView_住戸選択.TabIndex = 1
        '
        'Column_住戸選択_番号
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_住戸選択_番号.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column_住戸選択_番号.HeaderText = "番号"
        Me.Column_住戸選択_番号.Name = "Column_住戸選択_番号"
        Me.Column_住戸選択_番号.ReadOnly = True
        Me.Column_住戸選択_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_住戸選択_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_住戸選択_番号.Width = 50
        '
        'Column_住戸選択_住戸の番号
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_住戸選択_住戸の番号.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column_住戸選択_住戸の番号.HeaderText = "住戸の番号"
        Me.Column_住戸選択_住戸の番号.Name = "Column_住戸選択_住戸の番号"
        Me.Column_住戸選択_住戸の番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_住戸選択_住戸の番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_住戸選択_住戸の番号.Width = 150
        '
        'Column_住戸選択_概要
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_住戸選択_概要.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_住戸選択_概要.HeaderText = ""
        Me.Column_住戸選択_概要.Name = "Column_住戸選択_概要"
        Me.Column_住戸選択_概要.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_住戸選択_概要.Text = "第五面"
        Me.Column_住戸選択_概要.UseColumnTextForButtonValue = True
        Me.Column_住戸選択_概要.Width = 70
        '
        'Column_住戸選択_状態
        '
        Me.Column_住戸選択_状態.HeaderText = "状態"
        Me.Column_住戸選択_状態.Name = "Column_住戸選択_状態"
        Me.Column_住戸選択_状態.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_住戸選択_状態.Visible = False
        '
        'Button_コピー
        '
        Me.Button_コピー.Location = New System.Drawing.Point(360, 68)
        Me.Button_コピー.Name = "Button_コピー"
        Me.Button_コピー.Size = New System.Drawing.Size(75, 23)
        Me.Button_コピー.TabIndex = 3
        Me.Button_コピー.Text = "コピー"
        Me.Button_コピー.UseVisualStyleBackColor = True
        '
        'Button_削除
        '
        Me.Button_削除.Location = New System.Drawing.Point(360, 103)
        Me.Button_削除.Name = "Button_削除"
        Me.Button_削除.Size = New System.Drawing.Size(75, 23)
        Me.Button_削除.TabIndex = 4
        Me.Button_削除.Text = "削除"
        Me.Button_削除.UseVisualStyleBackColor = True
        '
        'Button_下移動
        '
        Me.Button_下移動.Location = New System.Drawing.Point(360, 203)
        Me.Button_下移動.Name = "Button_下移動"
        Me.Button_下移動.Size = New System.Drawing.Size(75, 20)
        Me.Button_下移動.TabIndex = 0
        Me.Button_下移動.Text = "▼"
        Me.Button_下移動.UseVisualStyleBackColor = True
        '
        'Button_上移動
        '
        Me.Button_上移動.Location = New System.Drawing.Point(360, 173)
        Me.Button_上移動.Name = "Button_上移動"
        Me.Button_上移動.Size = New System.Drawing.Size(75, 20)
        Me.Button_上移動.TabIndex = 5
        Me.Button_上移動.Text = "▲"
        Me.Button_上移動.UseVisualStyleBackColor = True
        '
        'TabPage_住戸入力
        '
        Me.TabPage_住戸入力.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_住戸入力.Controls.Add(Me.入力フォーム_他の住戸に関する事項)
        Me.TabPage_住戸入力.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_住戸入力.Name = "TabPage_住戸入力"
        Me.TabPage_住戸入力.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_住戸入力.TabIndex = 1
        Me.TabPage_住戸入力.Text = "第五面（住戸に関する事項）"
        '
        '入力フォーム_他の住戸に関する事項
        '
        Me.入力フォーム_他の住戸に関する事項.AutoSize = True
        Me.入力フォーム_他の住戸に関する事項.ClearVisible = False
        Me.入力フォーム_他の住戸に関する事項.CurrentIndex = 0
        Me.入力フォーム_他の住戸に関する事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の住戸に関する事項.EndNumber = 10
        Me.入力フォーム_他の住戸に関する事項.FormName = Nothing
        Me.入力フォーム_他の住戸に関する事項.IndexCount = 10
        Me.入力フォーム_他の住戸に関する事項.IndexSize = 1
        Me.入力フォーム_他の住戸に関する事項.InputInfo = False
        Me.入力フォーム_他の住戸に関する事項.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の住戸に関する事項.Name = "入力フォーム_他の住戸に関する事項"
        Me.入力フォーム_他の住戸に関する事項.Size = New System.Drawing.Size(837, 599)
        Me.入力フォーム_他の住戸に関する事項.StartNumber = 1
        Me.入力フォーム_他の住戸に関する事項.TabIndex = 0
        Me.入力フォーム_他の住戸に関する事項.申請書_計画書 = Nothing
        '
        'DataGridView_独立部分入力
        '
        Me.DataGridView_独立部分入力.AllowUserToAddRows = False
        Me.DataGridView_独立部分入力.AllowUserToDeleteRows = False
        Me.DataGridView_独立部分入力.AllowUserToResizeColumns = False
        Me.DataGridView_独立部分入力.AllowUserToResizeRows = False
        Me.DataGridView_独立部分入力.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_独立部分入力.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView_独立部分入力.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_独立部分入力.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_独立部分入力.Location = New System.Drawing.Point(20, 44)
        Me.DataGridView_独立部分入力.MultiSelect = False
        Me.DataGridView_独立部分入力.Name = "DataGridView_独立部分入力"
        Me.DataGridView_独立部分入力.RowHeadersVisible = False
        Me.DataGridView_独立部分入力.RowTemplate.Height = 21
        Me.DataGridView_独立部分入力.Size = New System.Drawing.Size(570, 516)
        Me.DataGridView_独立部分入力.TabIndex = 2
        '
        '申請書作成画面_計画書_第五面_集約版
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_計画書_第五面_集約版"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_住戸選択.ResumeLayout(False)
        Me.FlowLayoutPanel_棟入力.ResumeLayout(False)
        Me.Panel_住戸選択.ResumeLayout(False)
        Me.Panel_住戸選択.PerformLayout()
        CType(Me.DataGridView_住戸選択, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_住戸入力.ResumeLayout(False)
        Me.TabPage_住戸入力.PerformLayout()
        CType(Me.DataGridView_独立部分入力, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_住戸選択 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_住戸入力 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_棟入力 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel_住戸選択 As System.Windows.Forms.Panel
    Friend WithEvents Button_コピー As NormalButton
    Friend WithEvents Button_削除 As NormalButton
    Friend WithEvents Button_下移動 As NormalButton
    Friend WithEvents Button_上移動 As NormalButton
    Friend WithEvents DataGridView_住戸選択 As NormalDataGridView
    Friend WithEvents DataGridView_独立部分入力 As NormalDataGridView
    Friend WithEvents Button_プレビュー As NormalButton
    Friend WithEvents 入力フォーム_他の住戸に関する事項 As JALMETRO.入力フォーム_他の住戸に関する事項
    Friend WithEvents Label_注意事項 As NormalLabel
    Friend WithEvents Column_住戸選択_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_住戸選択_住戸の番号 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend WithEvents Column_住戸選択_概要 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column_住戸選択_状態 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
