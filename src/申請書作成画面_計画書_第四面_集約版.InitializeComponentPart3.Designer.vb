Partial Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
    Me.Label_外皮性能集計表_外皮設計値_共同住宅等.Style = NormalLabel.EnumStyle.Normal
    Me.Label_外皮性能集計表_外皮設計値_共同住宅等.TabIndex = 0
    Me.Label_外皮性能集計表_外皮設計値_共同住宅等.Text = "共同住宅等 ・ 複合建築物"
    Me.Label_外皮性能集計表_外皮設計値_共同住宅等.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_外皮性能集計表_外皮設計値_UA
    '
    Me.Label_外皮性能集計表_外皮設計値_UA.AutoSize = true
    Me.Label_外皮性能集計表_外皮設計値_UA.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_外皮性能集計表_外皮設計値_UA.Location = New System.Drawing.Point(165, 83)
    Me.Label_外皮性能集計表_外皮設計値_UA.Margin = New System.Windows.Forms.Padding(3)
    Me.Label_外皮性能集計表_外皮設計値_UA.Name = "Label_外皮性能集計表_外皮設計値_UA"
    Me.Label_外皮性能集計表_外皮設計値_UA.Size = New System.Drawing.Size(94, 18)
    Me.Label_外皮性能集計表_外皮設計値_UA.Style = NormalLabel.EnumStyle.Normal
    Me.Label_外皮性能集計表_外皮設計値_UA.TabIndex = 0
    Me.Label_外皮性能集計表_外皮設計値_UA.Text = "ＵＡ値"
    Me.Label_外皮性能集計表_外皮設計値_UA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_外皮性能集計表_外皮設計値_HAC
    '
    Me.Label_外皮性能集計表_外皮設計値_HAC.AutoSize = true
    Me.Label_外皮性能集計表_外皮設計値_HAC.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_外皮性能集計表_外皮設計値_HAC.Location = New System.Drawing.Point(165, 108)
    Me.Label_外皮性能集計表_外皮設計値_HAC.Margin = New System.Windows.Forms.Padding(3)
    Me.Label_外皮性能集計表_外皮設計値_HAC.Name = "Label_外皮性能集計表_外皮設計値_HAC"
    Me.Label_外皮性能集計表_外皮設計値_HAC.Size = New System.Drawing.Size(94, 20)
    Me.Label_外皮性能集計表_外皮設計値_HAC.Style = NormalLabel.EnumStyle.Normal
    Me.Label_外皮性能集計表_外皮設計値_HAC.TabIndex = 0
    Me.Label_外皮性能集計表_外皮設計値_HAC.Text = "ηＡＣ値"
    Me.Label_外皮性能集計表_外皮設計値_HAC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC
    '
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.DecimalDigit = 1
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.DecimalValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.ForeColor = System.Drawing.Color.Black
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.IntegerValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Location = New System.Drawing.Point(266, 108)
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.MaxLength = 5
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.MinusPermit = true
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.MultiTextWidthB = 0
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Name = "TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC"
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Size = New System.Drawing.Size(114, 19)
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.TabIndex = 6
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.TrimDecimalEndZero = false
    '
    'TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA
    '
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.DecimalDigit = 2
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.DecimalValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.ForeColor = System.Drawing.Color.Black
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.IntegerValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Location = New System.Drawing.Point(266, 83)
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.MaxLength = 6
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.MinusPermit = true
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.MultiTextWidthB = 0
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Name = "TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA"
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Size = New System.Drawing.Size(114, 19)
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.TabIndex = 3
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.TrimDecimalEndZero = false
    '
    'NormalLabel9
    '
    Me.NormalLabel9.AutoSize = true
    Me.NormalLabel9.Dock = System.Windows.Forms.DockStyle.Fill
    Me.NormalLabel9.Location = New System.Drawing.Point(508, 83)
    Me.NormalLabel9.Margin = New System.Windows.Forms.Padding(3)
    Me.NormalLabel9.Name = "NormalLabel9"
    Me.NormalLabel9.Size = New System.Drawing.Size(34, 18)
    Me.NormalLabel9.Style = NormalLabel.EnumStyle.Normal
    Me.NormalLabel9.TabIndex = 0
    Me.NormalLabel9.Text = "～"
    Me.NormalLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'NormalLabel10
    '
    Me.NormalLabel10.AutoSize = true
    Me.NormalLabel10.Dock = System.Windows.Forms.DockStyle.Fill
    Me.NormalLabel10.Location = New System.Drawing.Point(508, 108)
    Me.NormalLabel10.Margin = New System.Windows.Forms.Padding(3)
    Me.NormalLabel10.Name = "NormalLabel10"
    Me.NormalLabel10.Size = New System.Drawing.Size(34, 20)
    Me.NormalLabel10.Style = NormalLabel.EnumStyle.Normal
    Me.NormalLabel10.TabIndex = 0
    Me.NormalLabel10.Text = "～"
    Me.NormalLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1
    '
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.BackColor = System.Drawing.Color.LightYellow
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.DecimalDigit = 2
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.DecimalValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.FocusedBackColor = System.Drawing.Color.LightYellow
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.ForeColor = System.Drawing.Color.Black
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.IntegerValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Location = New System.Drawing.Point(387, 83)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.MaxLength = 6
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.MinusPermit = true
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.MultiTextWidthB = 0
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Name = "TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1"
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.ReadOnly = true
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Size = New System.Drawing.Size(114, 19)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.TabIndex = 4
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.TabStop = false
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.TrimDecimalEndZero = false
    '
    'TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2
    '
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.BackColor = System.Drawing.Color.LightYellow
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.DecimalDigit = 2
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.DecimalValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.FocusedBackColor = System.Drawing.Color.LightYellow
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.ForeColor = System.Drawing.Color.Black
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.IntegerValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Location = New System.Drawing.Point(549, 83)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.MaxLength = 6
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.MinusPermit = true
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.MultiTextWidthB = 0
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Name = "TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2"
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.ReadOnly = true
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Size = New System.Drawing.Size(119, 19)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.TabIndex = 5
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.TabStop = false
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.TrimDecimalEndZero = false
    '
    'TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2
    '
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.BackColor = System.Drawing.Color.LightYellow
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.DecimalDigit = 1
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.DecimalValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.FocusedBackColor = System.Drawing.Color.LightYellow
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.ForeColor = System.Drawing.Color.Black
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.IntegerValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Location = New System.Drawing.Point(549, 108)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.MaxLength = 5
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.MinusPermit = true
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.MultiTextWidthB = 0
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Name = "TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2"
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.ReadOnly = true
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Size = New System.Drawing.Size(119, 19)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.TabIndex = 8
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.TabStop = false
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.TrimDecimalEndZero = false
    '
    'TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1
    '
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.BackColor = System.Drawing.Color.LightYellow
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.DecimalDigit = 1
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.DecimalValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.FocusedBackColor = System.Drawing.Color.LightYellow
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.ForeColor = System.Drawing.Color.Black
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.IntegerValue = Nothing
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Location = New System.Drawing.Point(387, 108)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.MaxLength = 5
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.MinusPermit = true
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.MultiTextWidthB = 0
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Name = "TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1"
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.ReadOnly = true
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Size = New System.Drawing.Size(114, 19)
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.TabIndex = 7
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.TabStop = false
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.TrimDecimalEndZero = false
    '
    'TableLayoutPanel_一次エネルギー消費量集計表
    '
    Me.TableLayoutPanel_一次エネルギー消費量集計表.AutoSize = true
    Me.TableLayoutPanel_一次エネルギー消費量集計表.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
    Me.TableLayoutPanel_一次エネルギー消費量集計表.ColumnCount = 4
    Me.TableLayoutPanel_一次エネルギー消費量集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Label_一次エネルギー消費量集計表, 0, 0)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量, 2, 6)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量, 1, 6)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI, 3, 5)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量, 2, 5)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量, 1, 5)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量, 2, 4)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量, 1, 4)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI, 3, 3)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量, 2, 3)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量, 1, 3)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Label_一次エネルギー消費量集計表_住戸部分合計, 0, 3)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量, 2, 2)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量, 1, 2)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Label_一次エネルギー消費量集計表_住戸部分, 0, 2)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量, 1, 1)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量, 2, 1)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Label_一次エネルギー消費量集計表_BEI, 3, 1)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI, 0, 1)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI, 3, 2)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Label_一次エネルギー消費量集計表_住宅共用部, 0, 4)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Label_一次エネルギー消費量集計表_非住宅部分, 0, 5)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Controls.Add(Me.Label_一次エネルギー消費量集計表_合計, 0, 6)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Location = New System.Drawing.Point(14, 765)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Name = "TableLayoutPanel_一次エネルギー消費量集計表"
    Me.TableLayoutPanel_一次エネルギー消費量集計表.RowCount = 7
    Me.TableLayoutPanel_一次エネルギー消費量集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
    Me.TableLayoutPanel_一次エネルギー消費量集計表.Size = New System.Drawing.Size(672, 202)
    Me.TableLayoutPanel_一次エネルギー消費量集計表.TabIndex = 2
    '
    'Label_一次エネルギー消費量集計表
    '
    Me.Label_一次エネルギー消費量集計表.AutoSize = true
    Me.Label_一次エネルギー消費量集計表.BackColor = System.Drawing.Color.MediumSeaGreen
    Me.TableLayoutPanel_一次エネルギー消費量集計表.SetColumnSpan(Me.Label_一次エネルギー消費量集計表, 4)
    Me.Label_一次エネルギー消費量集計表.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_一次エネルギー消費量集計表.Font = New System.Drawing.Font("MS UI Gothic", 9!)
    Me.Label_一次エネルギー消費量集計表.ForeColor = System.Drawing.Color.White
    Me.Label_一次エネルギー消費量集計表.Location = New System.Drawing.Point(1, 1)
    Me.Label_一次エネルギー消費量集計表.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_一次エネルギー消費量集計表.Name = "Label_一次エネルギー消費量集計表"
    Me.Label_一次エネルギー消費量集計表.Size = New System.Drawing.Size(670, 24)
    Me.Label_一次エネルギー消費量集計表.Style = NormalLabel.EnumStyle.Title
    Me.Label_一次エネルギー消費量集計表.TabIndex = 1
    Me.Label_一次エネルギー消費量集計表.Text = "一次エネルギー消費量集計表"
    Me.Label_一次エネルギー消費量集計表.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.BackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Location = New System.Drawing.Point(356, 180)
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.ReadOnly = true
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.TabIndex = 14
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.TabStop = false
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.BackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Location = New System.Drawing.Point(165, 180)
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.ReadOnly = true
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.TabIndex = 13
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.TabStop = false
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_非住宅部分_BEI
    '
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.DecimalDigit = 2
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Location = New System.Drawing.Point(547, 155)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.MaxLength = 6
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Name = "TextBox_一次エネルギー消費量集計表_非住宅部分_BEI"
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Size = New System.Drawing.Size(121, 19)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.TabIndex = 12
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Location = New System.Drawing.Point(356, 155)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.TabIndex = 11
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Location = New System.Drawing.Point(165, 155)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.TabIndex = 10
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Location = New System.Drawing.Point(356, 130)
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.TabIndex = 9
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Location = New System.Drawing.Point(165, 130)
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.TabIndex = 8
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI
    '
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.BackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.DecimalDigit = 2
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.FocusedBackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Location = New System.Drawing.Point(547, 105)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.MaxLength = 6
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Name = "TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI"
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.ReadOnly = true
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Size = New System.Drawing.Size(121, 19)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.TabIndex = 7
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.TabStop = false
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.BackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Location = New System.Drawing.Point(356, 105)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.ReadOnly = true
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.TabIndex = 6
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.TabStop = false
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.BackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.LightYellow
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Location = New System.Drawing.Point(165, 105)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.ReadOnly = true
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.TabIndex = 5
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.TabStop = false
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'Label_一次エネルギー消費量集計表_住戸部分合計
    '
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.AutoSize = true
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.Location = New System.Drawing.Point(11, 105)
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.Name = "Label_一次エネルギー消費量集計表_住戸部分合計"
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.Size = New System.Drawing.Size(147, 18)
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.Style = NormalLabel.EnumStyle.Normal
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.TabIndex = 5
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.Text = "② 住戸部分合計"
    Me.Label_一次エネルギー消費量集計表_住戸部分合計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Location = New System.Drawing.Point(356, 80)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.TabIndex = 3
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量
    '
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.DecimalDigit = 1
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Location = New System.Drawing.Point(165, 80)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.MaxLength = 8
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Name = "TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量"
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Size = New System.Drawing.Size(184, 19)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.TabIndex = 2
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.TrimDecimalEndZero = false
    '
    'Label_一次エネルギー消費量集計表_住戸部分
    '
    Me.Label_一次エネルギー消費量集計表_住戸部分.AutoSize = true
    Me.Label_一次エネルギー消費量集計表_住戸部分.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_一次エネルギー消費量集計表_住戸部分.Location = New System.Drawing.Point(11, 80)
    Me.Label_一次エネルギー消費量集計表_住戸部分.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
    Me.Label_一次エネルギー消費量集計表_住戸部分.Name = "Label_一次エネルギー消費量集計表_住戸部分"
    Me.Label_一次エネルギー消費量集計表_住戸部分.Size = New System.Drawing.Size(147, 18)
    Me.Label_一次エネルギー消費量集計表_住戸部分.Style = NormalLabel.EnumStyle.Normal
    Me.Label_一次エネルギー消費量集計表_住戸部分.TabIndex = 0
    Me.Label_一次エネルギー消費量集計表_住戸部分.Text = "① 住戸部分（戸建）"
    Me.Label_一次エネルギー消費量集計表_住戸部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_一次エネルギー消費量集計表_設計一次エネルギー消費量
    '
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.AutoSize = true
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.Location = New System.Drawing.Point(165, 29)
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.Margin = New System.Windows.Forms.Padding(3)
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.Name = "Label_一次エネルギー消費量集計表_設計一次エネルギー消費量"
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.Size = New System.Drawing.Size(184, 44)
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.Style = NormalLabel.EnumStyle.Normal
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.TabIndex = 0
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.Text = "設計一次エネルギー消費量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ その他エネ含む ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ GJ / 年 ]"
    Me.Label_一次エネルギー消費量集計表_設計一次エネルギー消費量.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_一次エネルギー消費量集計表_基準一次エネルギー消費量
    '
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.AutoSize = true
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.Location = New System.Drawing.Point(356, 29)
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.Margin = New System.Windows.Forms.Padding(3)
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.Name = "Label_一次エネルギー消費量集計表_基準一次エネルギー消費量"
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.Size = New System.Drawing.Size(184, 44)
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.Style = NormalLabel.EnumStyle.Normal
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.TabIndex = 0
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.Text = "基準一次エネルギー消費量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ その他エネ含む ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ GJ / 年 ]"
    Me.Label_一次エネルギー消費量集計表_基準一次エネルギー消費量.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_一次エネルギー消費量集計表_BEI
    '
    Me.Label_一次エネルギー消費量集計表_BEI.AutoSize = true
    Me.Label_一次エネルギー消費量集計表_BEI.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_一次エネルギー消費量集計表_BEI.Location = New System.Drawing.Point(547, 29)
    Me.Label_一次エネルギー消費量集計表_BEI.Margin = New System.Windows.Forms.Padding(3)
    Me.Label_一次エネルギー消費量集計表_BEI.Name = "Label_一次エネルギー消費量集計表_BEI"
    Me.Label_一次エネルギー消費量集計表_BEI.Size = New System.Drawing.Size(121, 44)
    Me.Label_一次エネルギー消費量集計表_BEI.Style = NormalLabel.EnumStyle.Normal
    Me.Label_一次エネルギー消費量集計表_BEI.TabIndex = 0
    Me.Label_一次エネルギー消費量集計表_BEI.Text = "ＢＥＩ"
    Me.Label_一次エネルギー消費量集計表_BEI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel_一次エネルギー消費量集計表_非住宅部分_BEI
    '
    Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.Controls.Add(Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値)
    Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.Controls.Add(Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値)
    Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.Controls.Add(Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI)
    Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.Location = New System.Drawing.Point(4, 29)
    Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.Name = "Panel_一次エネルギー消費量集計表_非住宅部分_BEI"
    Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.Size = New System.Drawing.Size(154, 44)
    Me.Panel_一次エネルギー消費量集計表_非住宅部分_BEI.TabIndex = 0
    '
    'TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値
    '
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.DecimalDigit = 2
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Location = New System.Drawing.Point(55, 21)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.MaxLength = 6
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Name = "TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値"
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Size = New System.Drawing.Size(80, 19)
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.TabIndex = 1
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.TrimDecimalEndZero = false
    '
    'Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値
    '
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.AutoSize = true
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Location = New System.Drawing.Point(10, 25)
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Name = "Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値"
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Size = New System.Drawing.Size(41, 12)
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Style = NormalLabel.EnumStyle.Normal
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.TabIndex = 0
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Text = "基準値"
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_一次エネルギー消費量集計表_非住宅部分_BEI
    '
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI.AutoSize = true
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI.Location = New System.Drawing.Point(10, 5)
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI.Name = "Label_一次エネルギー消費量集計表_非住宅部分_BEI"
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI.Size = New System.Drawing.Size(96, 12)
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI.Style = NormalLabel.EnumStyle.Normal
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI.TabIndex = 0
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI.Text = "非住宅部分のＢＥＩ"
    Me.Label_一次エネルギー消費量集計表_非住宅部分_BEI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TextBox_一次エネルギー消費量集計表_住戸部分_BEI
    '
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.DecimalDigit = 2
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.DecimalValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.ForeColor = System.Drawing.Color.Black
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.IntegerValue = Nothing
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Location = New System.Drawing.Point(547, 80)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.MaxLength = 6
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.MinusPermit = true
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.MultiTextWidthB = 0
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Name = "TextBox_一次エネルギー消費量集計表_住戸部分_BEI"
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Size = New System.Drawing.Size(121, 19)
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.TabIndex = 4
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_一次エネルギー消費量集計表_住戸部分_BEI.TrimDecimalEndZero = false
    '
    'Label_一次エネルギー消費量集計表_住宅共用部
    '
    Me.Label_一次エネルギー消費量集計表_住宅共用部.AutoSize = true
    Me.Label_一次エネルギー消費量集計表_住宅共用部.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_一次エネルギー消費量集計表_住宅共用部.Location = New System.Drawing.Point(11, 130)
    
    End Sub

End Class
