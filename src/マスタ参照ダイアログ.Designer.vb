<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタ参照ダイアログ
    Inherits MasterDialog

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CompareWithLabel = New JALMETRO.NormalLabel()
        Me.CloseButton = New JALMETRO.NormalButton()
        Me.SerchButton = New JALMETRO.NormalButton()
        Me.MasterDataGridView = New JALMETRO.NormalDataGridView()
        Me.CompanyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectButtonColumn = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.IndexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox_氏名 = New JALMETRO.NormalTextBox()
        Me.TextBox_会社名 = New JALMETRO.NormalTextBox()
        Me.Label_氏名 = New JALMETRO.NormalLabel()
        Me.Label_会社名 = New JALMETRO.NormalLabel()
        Me.CompareLabel = New JALMETRO.NormalLabel()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CompareWithLabel
        '
        Me.CompareWithLabel.AutoSize = True
        Me.CompareWithLabel.Location = New System.Drawing.Point(117, 22)
        Me.CompareWithLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.CompareWithLabel.Name = "CompareWithLabel"
        Me.CompareWithLabel.Size = New System.Drawing.Size(41, 12)
        Me.CompareWithLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.CompareWithLabel.TabIndex = 8
        Me.CompareWithLabel.Text = "建築主"
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(494, 387)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SerchButton
        '
        Me.SerchButton.Location = New System.Drawing.Point(494, 65)
        Me.SerchButton.Name = "SerchButton"
        Me.SerchButton.Size = New System.Drawing.Size(75, 23)
        Me.SerchButton.TabIndex = 3
        Me.SerchButton.Text = "検索"
        Me.SerchButton.UseVisualStyleBackColor = True
        '
        'MasterDataGridView
        '
        Me.MasterDataGridView.AllowUserToAddRows = False
        Me.MasterDataGridView.AllowUserToDeleteRows = False
        Me.MasterDataGridView.AllowUserToResizeRows = False
        Me.MasterDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MasterDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.MasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CompanyColumn, Me.NameColumn, Me.AddressColumn, Me.SelectButtonColumn, Me.IndexColumn})
        Me.MasterDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.MasterDataGridView.Location = New System.Drawing.Point(17, 103)
        Me.MasterDataGridView.MultiSelect = False
        Me.MasterDataGridView.Name = "MasterDataGridView"
        Me.MasterDataGridView.ReadOnly = True
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MasterDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.MasterDataGridView.RowHeadersVisible = False
        Me.MasterDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.MasterDataGridView.RowTemplate.Height = 21
        Me.MasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MasterDataGridView.Size = New System.Drawing.Size(570, 270)
        Me.MasterDataGridView.TabIndex = 4
        Me.MasterDataGridView.TabStop = False
        '
        'CompanyColumn
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.CompanyColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.CompanyColumn.HeaderText = ""
        Me.CompanyColumn.Name = "CompanyColumn"
        Me.CompanyColumn.ReadOnly = True
        Me.CompanyColumn.Width = 200
        '
        'NameColumn
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.NameColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.NameColumn.HeaderText = "氏名"
        Me.NameColumn.Name = "NameColumn"
        Me.NameColumn.ReadOnly = True
        '
        'AddressColumn
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.AddressColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.AddressColumn.HeaderText = ""
        Me.AddressColumn.Name = "AddressColumn"
        Me.AddressColumn.ReadOnly = True
        Me.AddressColumn.Width = 200
        '
        'SelectButtonColumn
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.SelectButtonColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.SelectButtonColumn.HeaderText = ""
        Me.SelectButtonColumn.Name = "SelectButtonColumn"
        Me.SelectButtonColumn.ReadOnly = True
        Me.SelectButtonColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectButtonColumn.Text = "選択"
        Me.SelectButtonColumn.UseColumnTextForButtonValue = True
        Me.SelectButtonColumn.Width = 50
        '
        'IndexColumn
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.IndexColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.IndexColumn.HeaderText = "番号"
        Me.IndexColumn.Name = "IndexColumn"
        Me.IndexColumn.ReadOnly = True
        Me.IndexColumn.Visible = False
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_氏名.Location = New System.Drawing.Point(117, 69)
        Me.TextBox_氏名.MultiTextWidthB = 0
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Size = New System.Drawing.Size(169, 19)
        Me.TextBox_氏名.TabIndex = 2
        '
        'TextBox_会社名
        '
        Me.TextBox_会社名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_会社名.Location = New System.Drawing.Point(117, 44)
        Me.TextBox_会社名.MultiTextWidthB = 0
        Me.TextBox_会社名.Name = "TextBox_会社名"
        Me.TextBox_会社名.Size = New System.Drawing.Size(169, 19)
        Me.TextBox_会社名.TabIndex = 1
        '
        'Label_氏名
        '
        Me.Label_氏名.AutoSize = True
        Me.Label_氏名.Location = New System.Drawing.Point(31, 72)
        Me.Label_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名.Name = "Label_氏名"
        Me.Label_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_氏名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名.TabIndex = 2
        Me.Label_氏名.Text = "氏名"
        '
        'Label_会社名
        '
        Me.Label_会社名.AutoSize = True
        Me.Label_会社名.Location = New System.Drawing.Point(31, 47)
        Me.Label_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_会社名.Name = "Label_会社名"
        Me.Label_会社名.Size = New System.Drawing.Size(41, 12)
        Me.Label_会社名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_会社名.TabIndex = 1
        Me.Label_会社名.Text = "会社名"
        '
        'CompareLabel
        '
        Me.CompareLabel.AutoSize = True
        Me.CompareLabel.Location = New System.Drawing.Point(31, 22)
        Me.CompareLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.CompareLabel.Name = "CompareLabel"
        Me.CompareLabel.Size = New System.Drawing.Size(53, 12)
        Me.CompareLabel.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.CompareLabel.TabIndex = 0
        Me.CompareLabel.Text = "参照対象"
        '
        'マスタ参照ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(609, 422)
        Me.Controls.Add(Me.CompareWithLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SerchButton)
        Me.Controls.Add(Me.MasterDataGridView)
        Me.Controls.Add(Me.TextBox_氏名)
        Me.Controls.Add(Me.TextBox_会社名)
        Me.Controls.Add(Me.Label_氏名)
        Me.Controls.Add(Me.Label_会社名)
        Me.Controls.Add(Me.CompareLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "マスタ参照ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "マスタ参照"
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CompareLabel As JALMETRO.NormalLabel
    Friend WithEvents Label_会社名 As JALMETRO.NormalLabel
    Friend WithEvents Label_氏名 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_会社名 As JALMETRO.NormalTextBox
    Friend WithEvents TextBox_氏名 As JALMETRO.NormalTextBox
    Friend WithEvents MasterDataGridView As JALMETRO.NormalDataGridView
    Friend WithEvents SerchButton As JALMETRO.NormalButton
    Friend WithEvents CloseButton As JALMETRO.NormalButton
    Friend WithEvents CompareWithLabel As JALMETRO.NormalLabel
    Friend WithEvents CompanyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents IndexColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
