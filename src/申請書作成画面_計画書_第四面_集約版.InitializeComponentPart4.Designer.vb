Partial Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label_一次エネルギー消費量集計表_住宅共用部.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.Label_一次エネルギー消費量集計表_住宅共用部.Name = "Label_一次エネルギー消費量集計表_住宅共用部"
        Me.Label_一次エネルギー消費量集計表_住宅共用部.Size = New System.Drawing.Size(147, 18)
        Me.Label_一次エネルギー消費量集計表_住宅共用部.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_一次エネルギー消費量集計表_住宅共用部.TabIndex = 0
        Me.Label_一次エネルギー消費量集計表_住宅共用部.Text = "③ 住宅共用部"
        Me.Label_一次エネルギー消費量集計表_住宅共用部.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_一次エネルギー消費量集計表_非住宅部分
        '
        Me.Label_一次エネルギー消費量集計表_非住宅部分.AutoSize = True
        Me.Label_一次エネルギー消費量集計表_非住宅部分.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_一次エネルギー消費量集計表_非住宅部分.Location = New System.Drawing.Point(11, 155)
        Me.Label_一次エネルギー消費量集計表_非住宅部分.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.Label_一次エネルギー消費量集計表_非住宅部分.Name = "Label_一次エネルギー消費量集計表_非住宅部分"
        Me.Label_一次エネルギー消費量集計表_非住宅部分.Size = New System.Drawing.Size(147, 18)
        Me.Label_一次エネルギー消費量集計表_非住宅部分.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_一次エネルギー消費量集計表_非住宅部分.TabIndex = 0
        Me.Label_一次エネルギー消費量集計表_非住宅部分.Text = "④ 非住宅部分"
        Me.Label_一次エネルギー消費量集計表_非住宅部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_一次エネルギー消費量集計表_合計
        '
        Me.Label_一次エネルギー消費量集計表_合計.AutoSize = True
        Me.Label_一次エネルギー消費量集計表_合計.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_一次エネルギー消費量集計表_合計.Location = New System.Drawing.Point(11, 180)
        Me.Label_一次エネルギー消費量集計表_合計.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.Label_一次エネルギー消費量集計表_合計.Name = "Label_一次エネルギー消費量集計表_合計"
        Me.Label_一次エネルギー消費量集計表_合計.Size = New System.Drawing.Size(147, 18)
        Me.Label_一次エネルギー消費量集計表_合計.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_一次エネルギー消費量集計表_合計.TabIndex = 0
        Me.Label_一次エネルギー消費量集計表_合計.Text = "合計"
        Me.Label_一次エネルギー消費量集計表_合計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物のエネルギー消費性能_適用した基準
        '
        Me.Panel_建築物のエネルギー消費性能_適用した基準.Controls.Add(Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項)
        Me.Panel_建築物のエネルギー消費性能_適用した基準.Controls.Add(Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項)
        Me.Panel_建築物のエネルギー消費性能_適用した基準.Controls.Add(Me.Label_建築物のエネルギー消費性能_住宅部分)
        Me.Panel_建築物のエネルギー消費性能_適用した基準.Controls.Add(Me.Panel_建築物のエネルギー消費性能_非住宅部分)
        Me.Panel_建築物のエネルギー消費性能_適用した基準.Controls.Add(Me.Label__建築物のエネルギー消費性能_適用した基準)
        Me.Panel_建築物のエネルギー消費性能_適用した基準.Location = New System.Drawing.Point(10, 80)
        Me.Panel_建築物のエネルギー消費性能_適用した基準.Name = "Panel_建築物のエネルギー消費性能_適用した基準"
        Me.Panel_建築物のエネルギー消費性能_適用した基準.Size = New System.Drawing.Size(670, 680)
        Me.Panel_建築物のエネルギー消費性能_適用した基準.TabIndex = 1
        '
        'Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項
        '
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Controls.Add(Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Controls.Add(Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Controls.Add(Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Location = New System.Drawing.Point(15, 455)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Name = "Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項"
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Size = New System.Drawing.Size(640, 215)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.TabIndex = 2
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Location = New System.Drawing.Point(30, 160)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Size = New System.Drawing.Size(223, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.TabIndex = 6
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Text = "非住宅部分のみに係る内容のため適用外"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.UseVisualStyleBackColor = True
        '
        'Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等
        '
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.AutoSize = True
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Location = New System.Drawing.Point(30, 189)
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Name = "Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等"
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Size = New System.Drawing.Size(389, 12)
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.TabIndex = 0
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Text = "・ 住宅共用部分の評価の有無（基準省令第４条第３項に掲げる数値の区分等）"
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等
        '
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.FormattingEnabled = True
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.ListStyle = JALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Location = New System.Drawing.Point(420, 185)
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.MaxLength = 100
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Name = "ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等"
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Size = New System.Drawing.Size(210, 20)
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.TabIndex = 7
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Location = New System.Drawing.Point(30, 85)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Size = New System.Drawing.Size(318, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.TabIndex = 3
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Text = "基準省令第10条第１項第２号ロ(２)の基準 （誘導仕様基準）"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Location = New System.Drawing.Point(30, 60)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Size = New System.Drawing.Size(290, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.TabIndex = 2
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Text = "基準省令第１条第１項第２号ロ(２)の基準 （仕様基準）"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Location = New System.Drawing.Point(30, 35)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Size = New System.Drawing.Size(290, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.TabIndex = 1
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Text = "基準省令第１条第１項第２号ロ(１)の基準 （標準計算）"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.UseVisualStyleBackColor = True
        '
        'TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Location = New System.Drawing.Point(48, 132)
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.MaxLength = 100
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.MultiTextWidthB = 0
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Size = New System.Drawing.Size(582, 19)
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.TabIndex = 5
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Location = New System.Drawing.Point(30, 110)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Size = New System.Drawing.Size(225, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.TabIndex = 4
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Text = "国土交通大臣が認める方法及びその結果"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.UseVisualStyleBackColor = True
        '
        'Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項
        '
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.AutoSize = True
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Location = New System.Drawing.Point(20, 10)
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Name = "Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項"
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Size = New System.Drawing.Size(190, 12)
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.TabIndex = 0
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Text = "（一次エネルギー消費量に関する事項）"
        Me.Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項
        '
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Controls.Add(Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Location = New System.Drawing.Point(15, 220)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Name = "Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項"
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Size = New System.Drawing.Size(640, 235)
        Me.Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.TabIndex = 1
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Location = New System.Drawing.Point(30, 210)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Size = New System.Drawing.Size(223, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.TabIndex = 8
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Text = "非住宅部分のみに係る内容のため適用外"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Location = New System.Drawing.Point(30, 185)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Size = New System.Drawing.Size(353, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.TabIndex = 7
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Text = "住宅共用部分又は共用棟（住宅用途）のみに係る内容のため適用外"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Location = New System.Drawing.Point(30, 85)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Size = New System.Drawing.Size(318, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.TabIndex = 3
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Text = "基準省令第10条第１項第２号イ(２)の基準 （誘導仕様基準）"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Location = New System.Drawing.Point(30, 60)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Size = New System.Drawing.Size(290, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.TabIndex = 2
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Text = "基準省令第１条第１項第２号イ(２)の基準 （仕様基準）"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.Location = New System.Drawing.Point(30, 35)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.Size = New System.Drawing.Size(290, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.TabIndex = 1
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.Text = "基準省令第１条第１項第２号イ(１)の基準 （標準計算）"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.UseVisualStyleBackColor = True
        '
        'TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Location = New System.Drawing.Point(48, 132)
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.MaxLength = 100
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.MultiTextWidthB = 0
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Name = "TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果"
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Size = New System.Drawing.Size(582, 19)
        Me.TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.TabIndex = 5
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Location = New System.Drawing.Point(30, 160)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Size = New System.Drawing.Size(432, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.TabIndex = 6
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Text = "基準省令第１条第１項第２号イただし書の規定による適用除外（気候風土適応住宅）"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4
        '
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Location = New System.Drawing.Point(30, 110)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Name = "RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Size = New System.Drawing.Size(225, 16)
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.TabIndex = 4
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Text = "国土交通大臣が認める方法及びその結果"
        Me.RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.UseVisualStyleBackColor = True
        '
        'Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項
        '
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.AutoSize = True
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Location = New System.Drawing.Point(20, 10)
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Name = "Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項"
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Size = New System.Drawing.Size(266, 12)
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.TabIndex = 0
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Text = "（外壁、窓等を通しての熱の損失の防止に関する事項）"
        Me.Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物のエネルギー消費性能_住宅部分
        '
        Me.Label_建築物のエネルギー消費性能_住宅部分.AutoSize = True
        Me.Label_建築物のエネルギー消費性能_住宅部分.Location = New System.Drawing.Point(30, 205)
        Me.Label_建築物のエネルギー消費性能_住宅部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物のエネルギー消費性能_住宅部分.Name = "Label_建築物のエネルギー消費性能_住宅部分"
        Me.Label_建築物のエネルギー消費性能_住宅部分.Size = New System.Drawing.Size(63, 12)
        Me.Label_建築物のエネルギー消費性能_住宅部分.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物のエネルギー消費性能_住宅部分.TabIndex = 0
        Me.Label_建築物のエネルギー消費性能_住宅部分.Text = "・ 住宅部分"
        Me.Label_建築物のエネルギー消費性能_住宅部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物のエネルギー消費性能_非住宅部分
        '
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Controls.Add(Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Controls.Add(Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Controls.Add(Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Controls.Add(Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Controls.Add(Me.Label_建築物のエネルギー消費性能_非住宅部分)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Location = New System.Drawing.Point(15, 30)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Name = "Panel_建築物のエネルギー消費性能_非住宅部分"
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.Size = New System.Drawing.Size(640, 160)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分.TabIndex = 0
        '
        'Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4
        '
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.AutoSize = True
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.ForeColor = System.Drawing.Color.Blue
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.Location = New System.Drawing.Point(255, 137)
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.Name = "Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4"
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.Size = New System.Drawing.Size(380, 12)
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.TabIndex = 0
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.Text = "※複合建築物に対する住宅のみの増築・改築の場合に選択の対象となります。"
        '
        'RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2
        '
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Location = New System.Drawing.Point(30, 60)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Name = "RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Size = New System.Drawing.Size(220, 16)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.TabIndex = 2
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Text = "基準省令第１条第１項第１号ロの基準 （"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.UseVisualStyleBackColor = True
        '
        'Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2
        '
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.AutoSize = True
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Location = New System.Drawing.Point(505, 62)
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Name = "Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2"
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Size = New System.Drawing.Size(11, 12)
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.TabIndex = 0
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Text = "）"
        Me.Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法
        '
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.Controls.Add(Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.Location = New System.Drawing.Point(250, 55)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.Name = "Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法"
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.Size = New System.Drawing.Size(255, 25)
        Me.Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.TabIndex = 3
        '
        'RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1
        '
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Location = New System.Drawing.Point(5, 5)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Name = "RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Size = New System.Drawing.Size(88, 16)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.TabIndex = 1
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Text = "モデル建物法"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2
        '
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Location = New System.Drawing.Point(100, 5)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Name = "RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Size = New System.Drawing.Size(148, 16)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.TabIndex = 2
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Text = "モデル建物法（小規模版）"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1
        '
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Location = New System.Drawing.Point(30, 35)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Name = "RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Size = New System.Drawing.Size(286, 16)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.TabIndex = 1
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Text = "基準省令第１条第１項第１号イの基準 （標準入力法）"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.UseVisualStyleBackColor = True
        '
        'TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果
        '
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Location = New System.Drawing.Point(48, 107)
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.MaxLength = 100
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.MultiTextWidthB = 0
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Name = "TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果"
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Size = New System.Drawing.Size(582, 19)
        Me.TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.TabIndex = 5
        '
        'RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4
        '
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Location = New System.Drawing.Point(30, 135)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Name = "RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Size = New System.Drawing.Size(211, 16)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.TabIndex = 6
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Text = "住宅部分のみに係る内容のため適用外"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3
        '
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.AutoSize = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.CancelEnable = False
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Location = New System.Drawing.Point(30, 85)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Name = "RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Size = New System.Drawing.Size(225, 16)
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.TabIndex = 4
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.TabStop = True
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Text = "国土交通大臣が認める方法及びその結果"
        Me.RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.UseVisualStyleBackColor = True
        '
        'Label_建築物のエネルギー消費性能_非住宅部分
        '
        Me.Label_建築物のエネルギー消費性能_非住宅部分.AutoSize = True
        Me.Label_建築物のエネルギー消費性能_非住宅部分.Location = New System.Drawing.Point(15, 10)
        Me.Label_建築物のエネルギー消費性能_非住宅部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物のエネルギー消費性能_非住宅部分.Name = "Label_建築物のエネルギー消費性能_非住宅部分"
        Me.Label_建築物のエネルギー消費性能_非住宅部分.Size = New System.Drawing.Size(75, 12)
        Me.Label_建築物のエネルギー消費性能_非住宅部分.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物のエネルギー消費性能_非住宅部分.TabIndex = 2
        Me.Label_建築物のエネルギー消費性能_非住宅部分.Text = "・ 非住宅部分"
        Me.Label_建築物のエネルギー消費性能_非住宅部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label__建築物のエネルギー消費性能_適用した基準
        '
        Me.Label__建築物のエネルギー消費性能_適用した基準.AutoSize = True
        Me.Label__建築物のエネルギー消費性能_適用した基準.Location = New System.Drawing.Point(15, 10)
        Me.Label__建築物のエネルギー消費性能_適用した基準.Margin = New System.Windows.Forms.Padding(0)
        Me.Label__建築物のエネルギー消費性能_適用した基準.Name = "Label__建築物のエネルギー消費性能_適用した基準"
        Me.Label__建築物のエネルギー消費性能_適用した基準.Size = New System.Drawing.Size(83, 12)
        Me.Label__建築物のエネルギー消費性能_適用した基準.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label__建築物のエネルギー消費性能_適用した基準.TabIndex = 1
        Me.Label__建築物のエネルギー消費性能_適用した基準.Text = "（適用した基準）"
        Me.Label__建築物のエネルギー消費性能_適用した基準.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物のエネルギー消費性能_建築物の用途
        '
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.Controls.Add(Me.RadioButton_建築物の用途_共同住宅等)
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.Controls.Add(Me.RadioButton_建築物の用途_一戸建ての住宅)
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.Controls.Add(Me.RadioButton_建築物の用途_複合建築物)
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.Controls.Add(Me.RadioButton_建築物の用途_非住宅建築物)
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.Controls.Add(Me.Label__建築物のエネルギー消費性能_建築物の用途)
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.Location = New System.Drawing.Point(10, 10)
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.Name = "Panel_建築物のエネルギー消費性能_建築物の用途"
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.Size = New System.Drawing.Size(670, 60)
        Me.Panel_建築物のエネルギー消費性能_建築物の用途.TabIndex = 0
        '
        'RadioButton_建築物の用途_共同住宅等
        '
        Me.RadioButton_建築物の用途_共同住宅等.AutoSize = True
        Me.RadioButton_建築物の用途_共同住宅等.CancelEnable = False
        Me.RadioButton_建築物の用途_共同住宅等.Location = New System.Drawing.Point(290, 35)
        Me.RadioButton_建築物の用途_共同住宅等.Name = "RadioButton_建築物の用途_共同住宅等"
        Me.RadioButton_建築物の用途_共同住宅等.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton_建築物の用途_共同住宅等.TabIndex = 3
        Me.RadioButton_建築物の用途_共同住宅等.TabStop = True
        Me.RadioButton_建築物の用途_共同住宅等.Text = "共同住宅等"
        Me.RadioButton_建築物の用途_共同住宅等.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物の用途_一戸建ての住宅
        '
        Me.RadioButton_建築物の用途_一戸建ての住宅.AutoSize = True
        Me.RadioButton_建築物の用途_一戸建ての住宅.CancelEnable = False
        Me.RadioButton_建築物の用途_一戸建ての住宅.Location = New System.Drawing.Point(165, 35)
        Me.RadioButton_建築物の用途_一戸建ての住宅.Name = "RadioButton_建築物の用途_一戸建ての住宅"
        Me.RadioButton_建築物の用途_一戸建ての住宅.Size = New System.Drawing.Size(102, 16)
        Me.RadioButton_建築物の用途_一戸建ての住宅.TabIndex = 2
        Me.RadioButton_建築物の用途_一戸建ての住宅.TabStop = True
        Me.RadioButton_建築物の用途_一戸建ての住宅.Text = "一戸建ての住宅"
        Me.RadioButton_建築物の用途_一戸建ての住宅.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物の用途_複合建築物
        '
        Me.RadioButton_建築物の用途_複合建築物.AutoSize = True
        Me.RadioButton_建築物の用途_複合建築物.CancelEnable = False
        Me.RadioButton_建築物の用途_複合建築物.Location = New System.Drawing.Point(400, 35)
        Me.RadioButton_建築物の用途_複合建築物.Name = "RadioButton_建築物の用途_複合建築物"
        Me.RadioButton_建築物の用途_複合建築物.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton_建築物の用途_複合建築物.TabIndex = 4
        Me.RadioButton_建築物の用途_複合建築物.TabStop = True
        Me.RadioButton_建築物の用途_複合建築物.Text = "複合建築物"
        Me.RadioButton_建築物の用途_複合建築物.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物の用途_非住宅建築物
        '
        Me.RadioButton_建築物の用途_非住宅建築物.AutoSize = True
        Me.RadioButton_建築物の用途_非住宅建築物.CancelEnable = False
        Me.RadioButton_建築物の用途_非住宅建築物.Location = New System.Drawing.Point(45, 35)
        Me.RadioButton_建築物の用途_非住宅建築物.Name = "RadioButton_建築物の用途_非住宅建築物"
        Me.RadioButton_建築物の用途_非住宅建築物.Size = New System.Drawing.Size(95, 16)
        Me.RadioButton_建築物の用途_非住宅建築物.TabIndex = 1
        Me.RadioButton_建築物の用途_非住宅建築物.TabStop = True
        Me.RadioButton_建築物の用途_非住宅建築物.Text = "非住宅建築物"
        Me.RadioButton_建築物の用途_非住宅建築物.UseVisualStyleBackColor = True
        '
        'Label__建築物のエネルギー消費性能_建築物の用途
        '
        Me.Label__建築物のエネルギー消費性能_建築物の用途.AutoSize = True
        Me.Label__建築物のエネルギー消費性能_建築物の用途.Location = New System.Drawing.Point(15, 10)
        Me.Label__建築物のエネルギー消費性能_建築物の用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Label__建築物のエネルギー消費性能_建築物の用途.Name = "Label__建築物のエネルギー消費性能_建築物の用途"
        Me.Label__建築物のエネルギー消費性能_建築物の用途.Size = New System.Drawing.Size(87, 12)
        Me.Label__建築物のエネルギー消費性能_建築物の用途.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label__建築物のエネルギー消費性能_建築物の用途.TabIndex = 0
        Me.Label__建築物のエネルギー消費性能_建築物の用途.Text = "（建築物の用途）"
        Me.Label__建築物のエネルギー消費性能_建築物の用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_備考
        '
        Me.TableLayoutPanel_備考.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_備考.ColumnCount = 1
        Me.TableLayoutPanel_備考.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_備考.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_備考.Controls.Add(Me.Label_備考, 0, 0)
    End Sub
End Class
