<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_委任者
    Inherits JALMETRO.入力フォーム_委任者_Base

    'Control は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.Label_その他の委任者 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_委任状 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_委任者 = New System.Windows.Forms.Panel()
        Me.JapaneseCalendarControl_日付 = New JALMETRO.JapaneseCalendarControl()
        Me.TextBox_氏名 = New JALMETRO.NormalTextBox()
        Me.Label_委任者 = New JALMETRO.NormalLabel()
        Me.TextBox_住所 = New JALMETRO.NormalTextBox()
        Me.Label_住所 = New JALMETRO.NormalLabel()
        Me.Label_氏名 = New JALMETRO.NormalLabel()
        Me.Label_日付 = New JALMETRO.NormalLabel()
        Me.FlowLayoutPanel_その他の委任者 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel_委任状.SuspendLayout()
        Me.Panel_委任者.SuspendLayout()
        Me.FlowLayoutPanel_その他の委任者.SuspendLayout()
        Me.SuspendLayout()
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputPanel.Location = New System.Drawing.Point(3, 48)
        Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(0, 0)
        Me.InputPanel.TabIndex = 5
        '
        'Label_その他の委任者
        '
        Me.Label_その他の委任者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_その他の委任者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_その他の委任者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_その他の委任者.ForeColor = System.Drawing.Color.White
        Me.Label_その他の委任者.Location = New System.Drawing.Point(0, 0)
        Me.Label_その他の委任者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_その他の委任者.Name = "Label_その他の委任者"
        Me.Label_その他の委任者.Size = New System.Drawing.Size(564, 25)
        Me.Label_その他の委任者.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_その他の委任者.TabIndex = 6
        Me.Label_その他の委任者.Text = "　その他の委任者"
        Me.Label_その他の委任者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_委任状
        '
        Me.TableLayoutPanel_委任状.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_委任状.ColumnCount = 1
        Me.TableLayoutPanel_委任状.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 609.0!))
        Me.TableLayoutPanel_委任状.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_委任者, 0, 0)
        Me.TableLayoutPanel_委任状.Location = New System.Drawing.Point(3, 35)
        Me.TableLayoutPanel_委任状.Margin = New System.Windows.Forms.Padding(3, 10, 0, 10)
        Me.TableLayoutPanel_委任状.Name = "TableLayoutPanel_委任状"
        Me.TableLayoutPanel_委任状.RowCount = 1
        Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.TableLayoutPanel_委任状.Size = New System.Drawing.Size(561, 127)
        Me.TableLayoutPanel_委任状.TabIndex = 0
        '
        'Panel_委任者
        '
        Me.Panel_委任者.AutoSize = True
        Me.Panel_委任者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_委任者.Controls.Add(Me.JapaneseCalendarControl_日付)
        Me.Panel_委任者.Controls.Add(Me.TextBox_氏名)
        Me.Panel_委任者.Controls.Add(Me.Label_委任者)
        Me.Panel_委任者.Controls.Add(Me.TextBox_住所)
        Me.Panel_委任者.Controls.Add(Me.Label_住所)
        Me.Panel_委任者.Controls.Add(Me.Label_氏名)
        Me.Panel_委任者.Controls.Add(Me.Label_日付)
        Me.Panel_委任者.Location = New System.Drawing.Point(1, 1)
        Me.Panel_委任者.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_委任者.Name = "Panel_委任者"
        Me.Panel_委任者.Size = New System.Drawing.Size(536, 121)
        Me.Panel_委任者.TabIndex = 7
        '
        'JapaneseCalendarControl_日付
        '
        Me.JapaneseCalendarControl_日付.Location = New System.Drawing.Point(115, 24)
        Me.JapaneseCalendarControl_日付.Name = "JapaneseCalendarControl_日付"
        Me.JapaneseCalendarControl_日付.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_日付.TabIndex = 0
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_氏名.Location = New System.Drawing.Point(115, 99)
        Me.TextBox_氏名.MaxLength = 100
        Me.TextBox_氏名.MultiTextWidthB = 0
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Size = New System.Drawing.Size(418, 19)
        Me.TextBox_氏名.TabIndex = 2
        '
        'Label_委任者
        '
        Me.Label_委任者.AutoSize = True
        Me.Label_委任者.Location = New System.Drawing.Point(16, 6)
        Me.Label_委任者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任者.Name = "Label_委任者"
        Me.Label_委任者.Size = New System.Drawing.Size(41, 12)
        Me.Label_委任者.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任者.TabIndex = 12
        Me.Label_委任者.Text = "委任者"
        Me.Label_委任者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_住所
        '
        Me.TextBox_住所.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_住所.Location = New System.Drawing.Point(115, 50)
        Me.TextBox_住所.MaxLength = 200
        Me.TextBox_住所.Multiline = True
        Me.TextBox_住所.MultiTextWidthB = 68
        Me.TextBox_住所.Name = "TextBox_住所"
        Me.TextBox_住所.Size = New System.Drawing.Size(418, 43)
        Me.TextBox_住所.TabIndex = 1
        '
        'Label_住所
        '
        Me.Label_住所.AutoSize = True
        Me.Label_住所.Location = New System.Drawing.Point(40, 53)
        Me.Label_住所.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住所.Name = "Label_住所"
        Me.Label_住所.Size = New System.Drawing.Size(29, 12)
        Me.Label_住所.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住所.TabIndex = 10
        Me.Label_住所.Text = "住所"
        Me.Label_住所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_氏名
        '
        Me.Label_氏名.AutoSize = True
        Me.Label_氏名.Location = New System.Drawing.Point(40, 102)
        Me.Label_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名.Name = "Label_氏名"
        Me.Label_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_氏名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名.TabIndex = 11
        Me.Label_氏名.Text = "氏名"
        Me.Label_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_日付
        '
        Me.Label_日付.AutoSize = True
        Me.Label_日付.Location = New System.Drawing.Point(40, 28)
        Me.Label_日付.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_日付.Name = "Label_日付"
        Me.Label_日付.Size = New System.Drawing.Size(29, 12)
        Me.Label_日付.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_日付.TabIndex = 0
        Me.Label_日付.Text = "日付"
        Me.Label_日付.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel_その他の委任者
        '
        Me.FlowLayoutPanel_その他の委任者.AutoSize = True
        Me.FlowLayoutPanel_その他の委任者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_その他の委任者.Controls.Add(Me.Label_その他の委任者)
        Me.FlowLayoutPanel_その他の委任者.Controls.Add(Me.TableLayoutPanel_委任状)
        Me.FlowLayoutPanel_その他の委任者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_その他の委任者.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_その他の委任者.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_その他の委任者.Name = "FlowLayoutPanel_その他の委任者"
        Me.FlowLayoutPanel_その他の委任者.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.FlowLayoutPanel_その他の委任者.Size = New System.Drawing.Size(564, 182)
        Me.FlowLayoutPanel_その他の委任者.TabIndex = 7
        '
        '入力フォーム_委任者
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_その他の委任者)
        Me.Controls.Add(Me.InputPanel)
        Me.Name = "入力フォーム_委任者"
        Me.Size = New System.Drawing.Size(564, 182)
        Me.TableLayoutPanel_委任状.ResumeLayout(False)
        Me.TableLayoutPanel_委任状.PerformLayout()
        Me.Panel_委任者.ResumeLayout(False)
        Me.Panel_委任者.PerformLayout()
        Me.FlowLayoutPanel_その他の委任者.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents Label_その他の委任者 As NormalLabel
    Friend WithEvents TableLayoutPanel_委任状 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents JapaneseCalendarControl_日付 As JapaneseCalendarControl
    Friend WithEvents Label_日付 As NormalLabel
    Friend WithEvents Label_住所 As NormalLabel
    Friend WithEvents Label_氏名 As NormalLabel
    Friend WithEvents TextBox_氏名 As NormalTextBox
    Friend WithEvents TextBox_住所 As NormalTextBox
    Friend WithEvents FlowLayoutPanel_その他の委任者 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel_委任者 As System.Windows.Forms.Panel
    Friend WithEvents Label_委任者 As NormalLabel
End Class
