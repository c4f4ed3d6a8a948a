<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 同一物件リストダイアログ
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SearchDataGridView = New JALMETRO.NormalDataGridView()
        Me.Column物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column建築主名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column地名地番 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SearchDataGridView,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'SearchDataGridView
        '
        Me.SearchDataGridView.AllowUserToAddRows = false
        Me.SearchDataGridView.AllowUserToDeleteRows = false
        Me.SearchDataGridView.AllowUserToResizeRows = false
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SearchDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SearchDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column物件名, Me.Column建築主名, Me.Column地名地番})
        Me.SearchDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.SearchDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.SearchDataGridView.MultiSelect = false
        Me.SearchDataGridView.Name = "SearchDataGridView"
        Me.SearchDataGridView.ReadOnly = true
        Me.SearchDataGridView.RowHeadersVisible = false
        Me.SearchDataGridView.RowTemplate.Height = 21
        Me.SearchDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SearchDataGridView.Size = New System.Drawing.Size(772, 273)
        Me.SearchDataGridView.TabIndex = 0
        '
        'Column物件名
        '
        Me.Column物件名.HeaderText = "物件名"
        Me.Column物件名.Name = "Column物件名"
        Me.Column物件名.ReadOnly = true
        Me.Column物件名.Width = 300
        '
        'Column建築主名
        '
        Me.Column建築主名.HeaderText = "建築主名"
        Me.Column建築主名.Name = "Column建築主名"
        Me.Column建築主名.ReadOnly = true
        Me.Column建築主名.Width = 160
        '
        'Column地名地番
        '
        Me.Column地名地番.HeaderText = "地名地番"
        Me.Column地名地番.Name = "Column地名地番"
        Me.Column地名地番.ReadOnly = true
        Me.Column地名地番.Width = 280
        '
        '同一物件リストダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 273)
        Me.Controls.Add(Me.SearchDataGridView)
        Me.Name = "同一物件リストダイアログ"
        Me.Text = "同一の物件が存在します。"
        CType(Me.SearchDataGridView,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents SearchDataGridView As JALMETRO.NormalDataGridView
    Friend WithEvents Column物件名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column建築主名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column地名地番 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
