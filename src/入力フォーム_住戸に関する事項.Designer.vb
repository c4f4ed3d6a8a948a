<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_住戸に関する事項
    Inherits 入力フォーム_住戸に関する事項_Base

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
        Me.FlowLayoutPanel_住戸に関する事項 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_タイプ名 = New System.Windows.Forms.Panel()
        Me.TextBox_タイプ名 = New JALMETRO.NormalTextBox()
        Me.Label_タイプ名 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_住戸の番号 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_住戸の番号 = New JALMETRO.NormalLabel()
        Me.Panel_住戸の番号 = New System.Windows.Forms.Panel()
        Me.TextBox_住戸の番号 = New JALMETRO.NormalTextBox()
        Me.TableLayoutPanel_住戸の存する階 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_住戸の存する階 = New JALMETRO.NormalLabel()
        Me.Panel_住戸の存する階 = New System.Windows.Forms.Panel()
        Me.TextBox_住戸の存する階 = New JALMETRO.NumberTextBox()
        Me.Label_住戸の存する階_単位 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_専用部分の床面積 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_専用部分の床面積 = New JALMETRO.NormalLabel()
        Me.Panel_専用部分の床面積 = New System.Windows.Forms.Panel()
        Me.TextBox_専用部分の床面積 = New JALMETRO.NumberTextBox()
        Me.Label_専用部分の床面積_単位 = New JALMETRO.NormalLabel()
        Me.TableLayoutPanel_住戸のエネルギー消費性能 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_住戸のエネルギー消費性能 = New JALMETRO.NormalLabel()
        Me.Panel_住戸のエネルギー消費性能 = New System.Windows.Forms.Panel()
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項 = New System.Windows.Forms.Panel()
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC = New JALMETRO.NumberTextBox()
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様 = New JALMETRO.NormalLabel()
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様 = New JALMETRO.NormalComboBox()
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC = New JALMETRO.NormalLabel()
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA = New JALMETRO.NormalLabel()
        Me.Button_住戸単位の別紙出力 = New JALMETRO.NormalButton()
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項 = New JALMETRO.NormalLabel()
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA = New JALMETRO.NumberTextBox()
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位 = New JALMETRO.NormalLabel()
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項 = New System.Windows.Forms.Panel()
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様 = New JALMETRO.NormalLabel()
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様 = New JALMETRO.NormalComboBox()
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量 = New JALMETRO.NormalLabel()
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位 = New JALMETRO.NormalLabel()
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量 = New JALMETRO.NormalLabel()
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項 = New JALMETRO.NormalLabel()
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量 = New JALMETRO.NormalLabel()
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位 = New JALMETRO.NormalLabel()
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量 = New JALMETRO.NumberTextBox()
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位 = New JALMETRO.NormalLabel()
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI = New JALMETRO.NormalLabel()
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI = New JALMETRO.NumberTextBox()
        Me.Label_タイプ名_説明 = New JALMETRO.NormalLabel()
        Me.FlowLayoutPanel_住戸に関する事項.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel_タイプ名.SuspendLayout()
        Me.TableLayoutPanel_住戸の番号.SuspendLayout()
        Me.Panel_住戸の番号.SuspendLayout()
        Me.TableLayoutPanel_住戸の存する階.SuspendLayout()
        Me.Panel_住戸の存する階.SuspendLayout()
        Me.TableLayoutPanel_専用部分の床面積.SuspendLayout()
        Me.Panel_専用部分の床面積.SuspendLayout()
        Me.TableLayoutPanel_住戸のエネルギー消費性能.SuspendLayout()
        Me.Panel_住戸のエネルギー消費性能.SuspendLayout()
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.SuspendLayout()
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel_住戸に関する事項
        '
        Me.FlowLayoutPanel_住戸に関する事項.AutoSize = True
        Me.FlowLayoutPanel_住戸に関する事項.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_住戸に関する事項.Controls.Add(Me.TableLayoutPanel1)
        Me.FlowLayoutPanel_住戸に関する事項.Controls.Add(Me.TableLayoutPanel_住戸の番号)
        Me.FlowLayoutPanel_住戸に関する事項.Controls.Add(Me.TableLayoutPanel_住戸の存する階)
        Me.FlowLayoutPanel_住戸に関する事項.Controls.Add(Me.TableLayoutPanel_専用部分の床面積)
        Me.FlowLayoutPanel_住戸に関する事項.Controls.Add(Me.TableLayoutPanel_住戸のエネルギー消費性能)
        Me.FlowLayoutPanel_住戸に関する事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_住戸に関する事項.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_住戸に関する事項.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_住戸に関する事項.Name = "FlowLayoutPanel_住戸に関する事項"
        Me.FlowLayoutPanel_住戸に関する事項.Size = New System.Drawing.Size(700, 520)
        Me.FlowLayoutPanel_住戸に関する事項.TabIndex = 1
        Me.FlowLayoutPanel_住戸に関する事項.WrapContents = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Panel_タイプ名, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_タイプ名, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(700, 30)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel_タイプ名
        '
        Me.Panel_タイプ名.Controls.Add(Me.Label_タイプ名_説明)
        Me.Panel_タイプ名.Controls.Add(Me.TextBox_タイプ名)
        Me.Panel_タイプ名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_タイプ名.Location = New System.Drawing.Point(202, 1)
        Me.Panel_タイプ名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_タイプ名.Name = "Panel_タイプ名"
        Me.Panel_タイプ名.Size = New System.Drawing.Size(497, 28)
        Me.Panel_タイプ名.TabIndex = 0
        '
        'TextBox_タイプ名
        '
        Me.TextBox_タイプ名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_タイプ名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_タイプ名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_タイプ名.Location = New System.Drawing.Point(10, 5)
        Me.TextBox_タイプ名.MaxLength = 20
        Me.TextBox_タイプ名.MultiTextWidthB = 0
        Me.TextBox_タイプ名.Name = "TextBox_タイプ名"
        Me.TextBox_タイプ名.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_タイプ名.TabIndex = 0
        '
        'Label_タイプ名
        '
        Me.Label_タイプ名.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_タイプ名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_タイプ名.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_タイプ名.ForeColor = System.Drawing.Color.White
        Me.Label_タイプ名.Location = New System.Drawing.Point(1, 1)
        Me.Label_タイプ名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_タイプ名.Name = "Label_タイプ名"
        Me.Label_タイプ名.Size = New System.Drawing.Size(200, 28)
        Me.Label_タイプ名.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_タイプ名.TabIndex = 0
        Me.Label_タイプ名.Text = "　タイプ名"
        Me.Label_タイプ名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_住戸の番号
        '
        Me.TableLayoutPanel_住戸の番号.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_住戸の番号.ColumnCount = 2
        Me.TableLayoutPanel_住戸の番号.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_住戸の番号.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_住戸の番号.Controls.Add(Me.Label_住戸の番号, 0, 0)
        Me.TableLayoutPanel_住戸の番号.Controls.Add(Me.Panel_住戸の番号, 1, 0)
        Me.TableLayoutPanel_住戸の番号.Location = New System.Drawing.Point(0, 40)
        Me.TableLayoutPanel_住戸の番号.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.TableLayoutPanel_住戸の番号.Name = "TableLayoutPanel_住戸の番号"
        Me.TableLayoutPanel_住戸の番号.RowCount = 1
        Me.TableLayoutPanel_住戸の番号.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_住戸の番号.Size = New System.Drawing.Size(700, 30)
        Me.TableLayoutPanel_住戸の番号.TabIndex = 1
        '
        'Label_住戸の番号
        '
        Me.Label_住戸の番号.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_住戸の番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_住戸の番号.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住戸の番号.ForeColor = System.Drawing.Color.White
        Me.Label_住戸の番号.Location = New System.Drawing.Point(1, 1)
        Me.Label_住戸の番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸の番号.Name = "Label_住戸の番号"
        Me.Label_住戸の番号.Size = New System.Drawing.Size(200, 28)
        Me.Label_住戸の番号.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_住戸の番号.TabIndex = 0
        Me.Label_住戸の番号.Text = "　1．住戸の番号"
        Me.Label_住戸の番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_住戸の番号
        '
        Me.Panel_住戸の番号.Controls.Add(Me.TextBox_住戸の番号)
        Me.Panel_住戸の番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_住戸の番号.Location = New System.Drawing.Point(202, 1)
        Me.Panel_住戸の番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住戸の番号.Name = "Panel_住戸の番号"
        Me.Panel_住戸の番号.Size = New System.Drawing.Size(497, 28)
        Me.Panel_住戸の番号.TabIndex = 0
        '
        'TextBox_住戸の番号
        '
        Me.TextBox_住戸の番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住戸の番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住戸の番号.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox_住戸の番号.Location = New System.Drawing.Point(10, 5)
        Me.TextBox_住戸の番号.MaxLength = 10
        Me.TextBox_住戸の番号.MultiTextWidthB = 0
        Me.TextBox_住戸の番号.Name = "TextBox_住戸の番号"
        Me.TextBox_住戸の番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住戸の番号.TabIndex = 1
        '
        'TableLayoutPanel_住戸の存する階
        '
        Me.TableLayoutPanel_住戸の存する階.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_住戸の存する階.ColumnCount = 2
        Me.TableLayoutPanel_住戸の存する階.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_住戸の存する階.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_住戸の存する階.Controls.Add(Me.Label_住戸の存する階, 0, 0)
        Me.TableLayoutPanel_住戸の存する階.Controls.Add(Me.Panel_住戸の存する階, 1, 0)
        Me.TableLayoutPanel_住戸の存する階.Location = New System.Drawing.Point(0, 80)
        Me.TableLayoutPanel_住戸の存する階.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.TableLayoutPanel_住戸の存する階.Name = "TableLayoutPanel_住戸の存する階"
        Me.TableLayoutPanel_住戸の存する階.RowCount = 1
        Me.TableLayoutPanel_住戸の存する階.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_住戸の存する階.Size = New System.Drawing.Size(700, 30)
        Me.TableLayoutPanel_住戸の存する階.TabIndex = 2
        '
        'Label_住戸の存する階
        '
        Me.Label_住戸の存する階.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_住戸の存する階.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_住戸の存する階.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住戸の存する階.ForeColor = System.Drawing.Color.White
        Me.Label_住戸の存する階.Location = New System.Drawing.Point(1, 1)
        Me.Label_住戸の存する階.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸の存する階.Name = "Label_住戸の存する階"
        Me.Label_住戸の存する階.Size = New System.Drawing.Size(200, 28)
        Me.Label_住戸の存する階.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_住戸の存する階.TabIndex = 0
        Me.Label_住戸の存する階.Text = "　2．住戸の存する階"
        Me.Label_住戸の存する階.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_住戸の存する階
        '
        Me.Panel_住戸の存する階.Controls.Add(Me.TextBox_住戸の存する階)
        Me.Panel_住戸の存する階.Controls.Add(Me.Label_住戸の存する階_単位)
        Me.Panel_住戸の存する階.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_住戸の存する階.Location = New System.Drawing.Point(202, 1)
        Me.Panel_住戸の存する階.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住戸の存する階.Name = "Panel_住戸の存する階"
        Me.Panel_住戸の存する階.Size = New System.Drawing.Size(497, 28)
        Me.Panel_住戸の存する階.TabIndex = 0
        '
        'TextBox_住戸の存する階
        '
        Me.TextBox_住戸の存する階.DecimalDigit = 0
        Me.TextBox_住戸の存する階.DecimalValue = Nothing
        Me.TextBox_住戸の存する階.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住戸の存する階.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住戸の存する階.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住戸の存する階.IntegerValue = Nothing
        Me.TextBox_住戸の存する階.Location = New System.Drawing.Point(10, 5)
        Me.TextBox_住戸の存する階.MaxLength = 3
        Me.TextBox_住戸の存する階.MinusPermit = True
        Me.TextBox_住戸の存する階.MultiTextWidthB = 0
        Me.TextBox_住戸の存する階.Name = "TextBox_住戸の存する階"
        Me.TextBox_住戸の存する階.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住戸の存する階.TabIndex = 1
        Me.TextBox_住戸の存する階.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住戸の存する階.TrimDecimalEndZero = False
        '
        'Label_住戸の存する階_単位
        '
        Me.Label_住戸の存する階_単位.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_住戸の存する階_単位.Location = New System.Drawing.Point(115, 10)
        Me.Label_住戸の存する階_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸の存する階_単位.Name = "Label_住戸の存する階_単位"
        Me.Label_住戸の存する階_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_住戸の存する階_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸の存する階_単位.TabIndex = 0
        Me.Label_住戸の存する階_単位.Text = "階"
        '
        'TableLayoutPanel_専用部分の床面積
        '
        Me.TableLayoutPanel_専用部分の床面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_専用部分の床面積.ColumnCount = 2
        Me.TableLayoutPanel_専用部分の床面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_専用部分の床面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_専用部分の床面積.Controls.Add(Me.Label_専用部分の床面積, 0, 0)
        Me.TableLayoutPanel_専用部分の床面積.Controls.Add(Me.Panel_専用部分の床面積, 1, 0)
        Me.TableLayoutPanel_専用部分の床面積.Location = New System.Drawing.Point(0, 120)
        Me.TableLayoutPanel_専用部分の床面積.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.TableLayoutPanel_専用部分の床面積.Name = "TableLayoutPanel_専用部分の床面積"
        Me.TableLayoutPanel_専用部分の床面積.RowCount = 1
        Me.TableLayoutPanel_専用部分の床面積.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_専用部分の床面積.Size = New System.Drawing.Size(700, 30)
        Me.TableLayoutPanel_専用部分の床面積.TabIndex = 3
        '
        'Label_専用部分の床面積
        '
        Me.Label_専用部分の床面積.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_専用部分の床面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_専用部分の床面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_専用部分の床面積.ForeColor = System.Drawing.Color.White
        Me.Label_専用部分の床面積.Location = New System.Drawing.Point(1, 1)
        Me.Label_専用部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_専用部分の床面積.Name = "Label_専用部分の床面積"
        Me.Label_専用部分の床面積.Size = New System.Drawing.Size(200, 28)
        Me.Label_専用部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_専用部分の床面積.TabIndex = 0
        Me.Label_専用部分の床面積.Text = "　3．専用部分の床面積"
        Me.Label_専用部分の床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_専用部分の床面積
        '
        Me.Panel_専用部分の床面積.Controls.Add(Me.TextBox_専用部分の床面積)
        Me.Panel_専用部分の床面積.Controls.Add(Me.Label_専用部分の床面積_単位)
        Me.Panel_専用部分の床面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_専用部分の床面積.Location = New System.Drawing.Point(202, 1)
        Me.Panel_専用部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_専用部分の床面積.Name = "Panel_専用部分の床面積"
        Me.Panel_専用部分の床面積.Size = New System.Drawing.Size(497, 28)
        Me.Panel_専用部分の床面積.TabIndex = 0
        '
        'TextBox_専用部分の床面積
        '
        Me.TextBox_専用部分の床面積.DecimalDigit = 2
        Me.TextBox_専用部分の床面積.DecimalValue = Nothing
        Me.TextBox_専用部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_専用部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_専用部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_専用部分の床面積.IntegerValue = Nothing
        Me.TextBox_専用部分の床面積.Location = New System.Drawing.Point(10, 5)
        Me.TextBox_専用部分の床面積.MaxLength = 12
        Me.TextBox_専用部分の床面積.MinusPermit = True
        Me.TextBox_専用部分の床面積.MultiTextWidthB = 0
        Me.TextBox_専用部分の床面積.Name = "TextBox_専用部分の床面積"
        Me.TextBox_専用部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_専用部分の床面積.TabIndex = 2
        Me.TextBox_専用部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_専用部分の床面積.TrimDecimalEndZero = False
        '
        'Label_専用部分の床面積_単位
        '
        Me.Label_専用部分の床面積_単位.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_専用部分の床面積_単位.Location = New System.Drawing.Point(115, 10)
        Me.Label_専用部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_専用部分の床面積_単位.Name = "Label_専用部分の床面積_単位"
        Me.Label_専用部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_専用部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_専用部分の床面積_単位.TabIndex = 0
        Me.Label_専用部分の床面積_単位.Text = "㎡"
        '
        'TableLayoutPanel_住戸のエネルギー消費性能
        '
        Me.TableLayoutPanel_住戸のエネルギー消費性能.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_住戸のエネルギー消費性能.ColumnCount = 1
        Me.TableLayoutPanel_住戸のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_住戸のエネルギー消費性能.Controls.Add(Me.Label_住戸のエネルギー消費性能, 0, 0)
        Me.TableLayoutPanel_住戸のエネルギー消費性能.Controls.Add(Me.Panel_住戸のエネルギー消費性能, 0, 1)
        Me.TableLayoutPanel_住戸のエネルギー消費性能.Location = New System.Drawing.Point(0, 160)
        Me.TableLayoutPanel_住戸のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.TableLayoutPanel_住戸のエネルギー消費性能.Name = "TableLayoutPanel_住戸のエネルギー消費性能"
        Me.TableLayoutPanel_住戸のエネルギー消費性能.RowCount = 2
        Me.TableLayoutPanel_住戸のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_住戸のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_住戸のエネルギー消費性能.Size = New System.Drawing.Size(700, 340)
        Me.TableLayoutPanel_住戸のエネルギー消費性能.TabIndex = 4
        '
        'Label_住戸のエネルギー消費性能
        '
        Me.Label_住戸のエネルギー消費性能.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_住戸のエネルギー消費性能.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_住戸のエネルギー消費性能.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住戸のエネルギー消費性能.ForeColor = System.Drawing.Color.White
        Me.Label_住戸のエネルギー消費性能.Location = New System.Drawing.Point(1, 1)
        Me.Label_住戸のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能.Name = "Label_住戸のエネルギー消費性能"
        Me.Label_住戸のエネルギー消費性能.Size = New System.Drawing.Size(698, 25)
        Me.Label_住戸のエネルギー消費性能.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_住戸のエネルギー消費性能.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能.Text = "　4．住戸のエネルギー消費性能"
        Me.Label_住戸のエネルギー消費性能.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_住戸のエネルギー消費性能
        '
        Me.Panel_住戸のエネルギー消費性能.AutoSize = True
        Me.Panel_住戸のエネルギー消費性能.Controls.Add(Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項)
        Me.Panel_住戸のエネルギー消費性能.Controls.Add(Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項)
        Me.Panel_住戸のエネルギー消費性能.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_住戸のエネルギー消費性能.Location = New System.Drawing.Point(1, 27)
        Me.Panel_住戸のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住戸のエネルギー消費性能.Name = "Panel_住戸のエネルギー消費性能"
        Me.Panel_住戸のエネルギー消費性能.Size = New System.Drawing.Size(698, 312)
        Me.Panel_住戸のエネルギー消費性能.TabIndex = 0
        '
        'Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
        '
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Button_住戸単位の別紙出力)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Location = New System.Drawing.Point(10, 10)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Name = "Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項"
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Size = New System.Drawing.Size(680, 120)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.TabIndex = 1
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.DecimalDigit = 1
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.DecimalValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.IntegerValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Location = New System.Drawing.Point(200, 90)
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.MaxLength = 5
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.MinusPermit = True
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.MultiTextWidthB = 0
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.TabIndex = 4
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.TrimDecimalEndZero = False
        '
        'Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様
        '
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Location = New System.Drawing.Point(125, 41)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Name = "Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様"
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Size = New System.Drawing.Size(59, 12)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Text = "計算・仕様"
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様
        '
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.FormattingEnabled = True
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Location = New System.Drawing.Point(200, 38)
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.MaxLength = 10
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Name = "ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様"
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.TabIndex = 2
        '
        'Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC
        '
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Location = New System.Drawing.Point(137, 93)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Name = "Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC"
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Size = New System.Drawing.Size(47, 12)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Text = "ηＡＣ値"
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA
        '
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Location = New System.Drawing.Point(149, 68)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Name = "Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA"
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Size = New System.Drawing.Size(35, 12)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Text = "ＵＡ値"
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_住戸単位の別紙出力
        '
        Me.Button_住戸単位の別紙出力.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_住戸単位の別紙出力.Location = New System.Drawing.Point(550, 5)
        Me.Button_住戸単位の別紙出力.Name = "Button_住戸単位の別紙出力"
        Me.Button_住戸単位の別紙出力.Size = New System.Drawing.Size(124, 30)
        Me.Button_住戸単位の別紙出力.TabIndex = 1
        Me.Button_住戸単位の別紙出力.Text = "住戸単位の別紙出力"
        Me.Button_住戸単位の別紙出力.UseVisualStyleBackColor = True
        '
        'Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
        '
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Location = New System.Drawing.Point(10, 10)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Name = "Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項"
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Size = New System.Drawing.Size(266, 12)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.Text = "（外壁、窓等を通しての熱の損失の防止に関する事項）"
        '
        'TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA
        '
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.DecimalDigit = 2
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.DecimalValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.IntegerValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Location = New System.Drawing.Point(200, 65)
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.MaxLength = 6
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.MinusPermit = True
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.MultiTextWidthB = 0
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Name = "TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA"
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.TabIndex = 3
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.TrimDecimalEndZero = False
        '
        'Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位
        '
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位.Location = New System.Drawing.Point(305, 70)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位.Name = "Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位"
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位.Size = New System.Drawing.Size(64, 12)
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位.Text = "W / ㎡・K"
        '
        'Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項
        '
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Location = New System.Drawing.Point(10, 135)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Name = "Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項"
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Size = New System.Drawing.Size(680, 170)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.TabIndex = 2
        '
        'Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様
        '
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Location = New System.Drawing.Point(125, 41)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Name = "Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Size = New System.Drawing.Size(59, 12)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Text = "計算・仕様"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様
        '
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.FormattingEnabled = True
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Location = New System.Drawing.Point(200, 38)
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.MaxLength = 10
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Name = "ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様"
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.TabIndex = 1
        '
        'Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量
        '
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Location = New System.Drawing.Point(39, 118)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Name = "Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Size = New System.Drawing.Size(145, 12)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Text = "その他一次エネルギー消費量"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.DecimalDigit = 1
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.DecimalValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.IntegerValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Location = New System.Drawing.Point(200, 115)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.MaxLength = 8
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.MinusPermit = True
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.MultiTextWidthB = 0
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.TabIndex = 4
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.TrimDecimalEndZero = True
        '
        'Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位
        '
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位.Location = New System.Drawing.Point(305, 120)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位.Name = "Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位.Size = New System.Drawing.Size(47, 12)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位.Text = "MJ"
        '
        'Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量
        '
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Location = New System.Drawing.Point(46, 93)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Name = "Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Size = New System.Drawing.Size(138, 12)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Text = "基準一次エネルギー消費量"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項
        '
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Location = New System.Drawing.Point(10, 10)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Name = "Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Size = New System.Drawing.Size(190, 12)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.Text = "（一次エネルギー消費量に関する事項）"
        '
        'Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量
        '
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Location = New System.Drawing.Point(46, 68)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Name = "Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Size = New System.Drawing.Size(138, 12)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Text = "設計一次エネルギー消費量"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.DecimalDigit = 1
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.DecimalValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.IntegerValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Location = New System.Drawing.Point(200, 65)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.MaxLength = 8
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.MinusPermit = True
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.MultiTextWidthB = 0
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.TabIndex = 2
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.TrimDecimalEndZero = False
        '
        'Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位
        '
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位.Location = New System.Drawing.Point(305, 70)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位.Name = "Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位.Size = New System.Drawing.Size(47, 12)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位.Text = "GJ / 年"
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.DecimalDigit = 1
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.DecimalValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.IntegerValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Location = New System.Drawing.Point(200, 90)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.MaxLength = 8
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.MinusPermit = True
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.MultiTextWidthB = 0
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.TabIndex = 3
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.TrimDecimalEndZero = False
        '
        'Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位
        '
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位.Location = New System.Drawing.Point(305, 95)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位.Name = "Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位.Size = New System.Drawing.Size(47, 12)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位.Text = "GJ / 年"
        '
        'Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI
        '
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.AutoSize = True
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Location = New System.Drawing.Point(158, 143)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Name = "Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI"
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Size = New System.Drawing.Size(26, 12)
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.TabIndex = 0
        Me.Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Text = "ＢＥＩ"
        '
        'TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI
        '
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.DecimalDigit = 2
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.DecimalValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.IntegerValue = Nothing
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Location = New System.Drawing.Point(200, 140)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.MaxLength = 6
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.MinusPermit = True
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.MultiTextWidthB = 0
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Name = "TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI"
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.TabIndex = 5
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.TrimDecimalEndZero = False
        '
        'Label_タイプ名_説明
        '
        Me.Label_タイプ名_説明.AutoSize = True
        Me.Label_タイプ名_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_タイプ名_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_タイプ名_説明.Location = New System.Drawing.Point(150, 9)
        Me.Label_タイプ名_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_タイプ名_説明.Name = "Label_タイプ名_説明"
        Me.Label_タイプ名_説明.Size = New System.Drawing.Size(151, 12)
        Me.Label_タイプ名_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_タイプ名_説明.TabIndex = 0
        Me.Label_タイプ名_説明.Text = "※タイプ名の記載は任意です。"
        '
        '入力フォーム_住戸に関する事項
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_住戸に関する事項)
        Me.Name = "入力フォーム_住戸に関する事項"
        Me.Size = New System.Drawing.Size(700, 520)
        Me.FlowLayoutPanel_住戸に関する事項.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel_タイプ名.ResumeLayout(False)
        Me.Panel_タイプ名.PerformLayout()
        Me.TableLayoutPanel_住戸の番号.ResumeLayout(False)
        Me.Panel_住戸の番号.ResumeLayout(False)
        Me.Panel_住戸の番号.PerformLayout()
        Me.TableLayoutPanel_住戸の存する階.ResumeLayout(False)
        Me.Panel_住戸の存する階.ResumeLayout(False)
        Me.Panel_住戸の存する階.PerformLayout()
        Me.TableLayoutPanel_専用部分の床面積.ResumeLayout(False)
        Me.Panel_専用部分の床面積.ResumeLayout(False)
        Me.Panel_専用部分の床面積.PerformLayout()
        Me.TableLayoutPanel_住戸のエネルギー消費性能.ResumeLayout(False)
        Me.TableLayoutPanel_住戸のエネルギー消費性能.PerformLayout()
        Me.Panel_住戸のエネルギー消費性能.ResumeLayout(False)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.ResumeLayout(False)
        Me.Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項.PerformLayout()
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.ResumeLayout(False)
        Me.Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel_住戸に関する事項 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel_住戸の番号 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_住戸の番号 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_住戸の番号 As JALMETRO.NormalTextBox
    Friend WithEvents Panel_住戸の番号 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_住戸の存する階 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_住戸の存する階 As JALMETRO.NormalLabel
    Friend WithEvents Panel_住戸の存する階 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_住戸の存する階 As JALMETRO.NumberTextBox
    Friend WithEvents Label_住戸の存する階_単位 As JALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_専用部分の床面積 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_専用部分の床面積 As JALMETRO.NormalLabel
    Friend WithEvents Panel_専用部分の床面積 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_専用部分の床面積 As JALMETRO.NumberTextBox
    Friend WithEvents Label_専用部分の床面積_単位 As JALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_住戸のエネルギー消費性能 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_住戸のエネルギー消費性能 As JALMETRO.NormalLabel
    Friend WithEvents Panel_住戸のエネルギー消費性能 As System.Windows.Forms.Panel
    Friend WithEvents Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量_単位 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量_単位 As JALMETRO.NormalLabel
    Friend WithEvents Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI As JALMETRO.NormalLabel
    Friend WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI As JALMETRO.NumberTextBox
    Friend WithEvents Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項 As JALMETRO.NormalLabel
    Friend WithEvents Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項 As JALMETRO.NormalLabel
    Friend WithEvents Panel_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項 As System.Windows.Forms.Panel
    Friend WithEvents Panel_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA As JALMETRO.NumberTextBox
    Friend WithEvents Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA_単位 As JALMETRO.NormalLabel
    Friend WithEvents Button_住戸単位の別紙出力 As JALMETRO.NormalButton
    Friend WithEvents Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量 As JALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_タイプ名 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_タイプ名 As JALMETRO.NormalTextBox
    Friend WithEvents Label_タイプ名 As JALMETRO.NormalLabel
    Friend WithEvents Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量_単位 As JALMETRO.NormalLabel
    Friend WithEvents ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様 As JALMETRO.NormalComboBox
    Friend WithEvents Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA As JALMETRO.NormalLabel
    Friend WithEvents Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC As JALMETRO.NormalLabel
    Friend WithEvents Label_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC As JALMETRO.NumberTextBox
    Friend WithEvents Label_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様 As JALMETRO.NormalLabel
    Friend WithEvents ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様 As JALMETRO.NormalComboBox
    Friend WithEvents Label_タイプ名_説明 As JALMETRO.NormalLabel
End Class
