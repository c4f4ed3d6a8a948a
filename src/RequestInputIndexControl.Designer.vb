<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RequestInputIndexControl(Of T As {New, Entity.IIndexable})
    Inherits JALMETRO.MasterUserControl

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
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.IndexPanel = New System.Windows.Forms.Panel
        Me.IndexDataGridView = New JALMETRO.NormalDataGridView
        Me.IndexButtonColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.IndexLabel = New JALMETRO.NormalLabel
        Me.Button_クリア = New JALMETRO.NormalButton
        Me.InputFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.ClearPanel = New System.Windows.Forms.Panel
        Me.IndexPanel.SuspendLayout()
        CType(Me.IndexDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClearPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'IndexPanel
        '
        Me.IndexPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IndexPanel.Controls.Add(Me.IndexDataGridView)
        Me.IndexPanel.Controls.Add(Me.IndexLabel)
        Me.IndexPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.IndexPanel.Location = New System.Drawing.Point(720, 0)
        Me.IndexPanel.Name = "IndexPanel"
        Me.IndexPanel.Size = New System.Drawing.Size(80, 600)
        Me.IndexPanel.TabIndex = 2
        '
        'IndexDataGridView
        '
        Me.IndexDataGridView.AllowUserToAddRows = False
        Me.IndexDataGridView.AllowUserToDeleteRows = False
        Me.IndexDataGridView.AllowUserToResizeRows = False
        Me.IndexDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.IndexDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IndexDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IndexDataGridView.ColumnHeadersVisible = False
        Me.IndexDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IndexButtonColumn})
        Me.IndexDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IndexDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.IndexDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.IndexDataGridView.MultiSelect = False
        Me.IndexDataGridView.Name = "IndexDataGridView"
        Me.IndexDataGridView.ReadOnly = True
        Me.IndexDataGridView.RowHeadersVisible = False
        Me.IndexDataGridView.RowTemplate.Height = 21
        Me.IndexDataGridView.Size = New System.Drawing.Size(76, 571)
        Me.IndexDataGridView.TabIndex = 1
        '
        'IndexButtonColumn
        '
        Me.IndexButtonColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.WindowText
        Me.IndexButtonColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.IndexButtonColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IndexButtonColumn.HeaderText = ""
        Me.IndexButtonColumn.Name = "IndexButtonColumn"
        Me.IndexButtonColumn.ReadOnly = True
        Me.IndexButtonColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'IndexLabel
        '
        Me.IndexLabel.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.IndexLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.IndexLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.IndexLabel.ForeColor = System.Drawing.Color.White
        Me.IndexLabel.Location = New System.Drawing.Point(0, 0)
        Me.IndexLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.IndexLabel.Name = "IndexLabel"
        Me.IndexLabel.Size = New System.Drawing.Size(76, 25)
        Me.IndexLabel.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.IndexLabel.TabIndex = 0
        Me.IndexLabel.Text = "番号"
        Me.IndexLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_クリア
        '
        Me.Button_クリア.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_クリア.AutoSize = True
        Me.Button_クリア.Location = New System.Drawing.Point(501, 5)
        Me.Button_クリア.Name = "Button_クリア"
        Me.Button_クリア.Size = New System.Drawing.Size(180, 22)
        Me.Button_クリア.TabIndex = 2
        Me.Button_クリア.Text = "クリア"
        Me.Button_クリア.UseVisualStyleBackColor = True
        Me.Button_クリア.Visible = False
        '
        'InputFlowLayoutPanel
        '
        Me.InputFlowLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.InputFlowLayoutPanel.AutoScroll = True
        Me.InputFlowLayoutPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputFlowLayoutPanel.Location = New System.Drawing.Point(0, 33)
        Me.InputFlowLayoutPanel.Name = "InputFlowLayoutPanel"
        Me.InputFlowLayoutPanel.Padding = New System.Windows.Forms.Padding(10)
        Me.InputFlowLayoutPanel.Size = New System.Drawing.Size(720, 567)
        Me.InputFlowLayoutPanel.TabIndex = 3
        '
        'ClearPanel
        '
        Me.ClearPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearPanel.Controls.Add(Me.Button_クリア)
        Me.ClearPanel.Location = New System.Drawing.Point(0, 0)
        Me.ClearPanel.Name = "ClearPanel"
        Me.ClearPanel.Size = New System.Drawing.Size(720, 27)
        Me.ClearPanel.TabIndex = 4
        '
        'RequestInputIndexControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ClearPanel)
        Me.Controls.Add(Me.InputFlowLayoutPanel)
        Me.Controls.Add(Me.IndexPanel)
        Me.Name = "RequestInputIndexControl"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.IndexPanel.ResumeLayout(False)
        CType(Me.IndexDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClearPanel.ResumeLayout(False)
        Me.ClearPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IndexPanel As System.Windows.Forms.Panel
    Friend WithEvents IndexDataGridView As NormalDataGridView
    Friend WithEvents IndexLabel As NormalLabel
    Friend WithEvents IndexButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Button_クリア As NormalButton
    Friend WithEvents InputFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ClearPanel As System.Windows.Forms.Panel

End Class
