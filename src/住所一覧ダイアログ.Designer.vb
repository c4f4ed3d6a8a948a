<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 住所一覧ダイアログ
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PostDataGridView = New JALMETRO.NormalDataGridView()
        Me.Column_郵便番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_都道府県 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_市区郡 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_区町村 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.PostDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PostDataGridView
        '
        Me.PostDataGridView.AllowUserToAddRows = False
        Me.PostDataGridView.AllowUserToDeleteRows = False
        Me.PostDataGridView.AllowUserToResizeRows = False
        Me.PostDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PostDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_郵便番号, Me.Column_都道府県, Me.Column_市区郡, Me.Column_区町村, Me.Column_選択})
        Me.PostDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PostDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.PostDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.PostDataGridView.MultiSelect = False
        Me.PostDataGridView.Name = "PostDataGridView"
        Me.PostDataGridView.ReadOnly = True
        Me.PostDataGridView.RowHeadersVisible = False
        Me.PostDataGridView.RowTemplate.Height = 21
        Me.PostDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PostDataGridView.Size = New System.Drawing.Size(760, 310)
        Me.PostDataGridView.TabIndex = 0
        '
        'Column_郵便番号
        '
        Me.Column_郵便番号.HeaderText = "郵便番号"
        Me.Column_郵便番号.Name = "Column_郵便番号"
        Me.Column_郵便番号.ReadOnly = True
        Me.Column_郵便番号.Width = 80
        '
        'Column_都道府県
        '
        Me.Column_都道府県.HeaderText = "都道府県"
        Me.Column_都道府県.Name = "Column_都道府県"
        Me.Column_都道府県.ReadOnly = True
        Me.Column_都道府県.Width = 80
        '
        'Column_市区郡
        '
        Me.Column_市区郡.HeaderText = "市区郡"
        Me.Column_市区郡.Name = "Column_市区郡"
        Me.Column_市区郡.ReadOnly = True
        Me.Column_市区郡.Width = 260
        '
        'Column_区町村
        '
        Me.Column_区町村.HeaderText = "区町村"
        Me.Column_区町村.Name = "Column_区町村"
        Me.Column_区町村.ReadOnly = True
        Me.Column_区町村.Width = 265
        '
        'Column_選択
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.Column_選択.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column_選択.HeaderText = ""
        Me.Column_選択.Name = "Column_選択"
        Me.Column_選択.ReadOnly = True
        Me.Column_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_選択.Text = "選択"
        Me.Column_選択.Width = 50
        '
        '住所一覧ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 310)
        Me.Controls.Add(Me.PostDataGridView)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "住所一覧ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "住所一覧"
        CType(Me.PostDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PostDataGridView As NormalDataGridView
    Friend WithEvents Column_郵便番号 As DataGridViewTextBoxColumn
    Friend WithEvents Column_都道府県 As DataGridViewTextBoxColumn
    Friend WithEvents Column_市区郡 As DataGridViewTextBoxColumn
    Friend WithEvents Column_区町村 As DataGridViewTextBoxColumn
    Friend WithEvents Column_選択 As DataGridViewButtonColumn
End Class
