Partial Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.TabIndex = 9
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(637, 100)
        Me.Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Location = New System.Drawing.Point(535, 70)
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.TabIndex = 6
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(637, 75)
        Me.Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Location = New System.Drawing.Point(535, 45)
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.TabIndex = 3
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(637, 50)
        Me.Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積
        '
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積.AutoSize = True
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積.Location = New System.Drawing.Point(528, 14)
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積.Name = "Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積"
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積.Size = New System.Drawing.Size(123, 24)
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積.TabIndex = 0
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積.Text = "開放部分及び共用部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "を除いた部分の床面積"
        Me.Label_建築物の床面積_開放部分及び共用部分を除いた部分の床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の床面積_改築_改築部分
        '
        Me.Label_建築物の床面積_改築_改築部分.AutoSize = True
        Me.Label_建築物の床面積_改築_改築部分.Location = New System.Drawing.Point(107, 148)
        Me.Label_建築物の床面積_改築_改築部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_改築_改築部分.Name = "Label_建築物の床面積_改築_改築部分"
        Me.Label_建築物の床面積_改築_改築部分.Size = New System.Drawing.Size(53, 12)
        Me.Label_建築物の床面積_改築_改築部分.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_改築_改築部分.TabIndex = 0
        Me.Label_建築物の床面積_改築_改築部分.Text = "改築部分"
        Me.Label_建築物の床面積_改築_改築部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の床面積_改築_全体
        '
        Me.Label_建築物の床面積_改築_全体.AutoSize = True
        Me.Label_建築物の床面積_改築_全体.Location = New System.Drawing.Point(131, 123)
        Me.Label_建築物の床面積_改築_全体.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_改築_全体.Name = "Label_建築物の床面積_改築_全体"
        Me.Label_建築物の床面積_改築_全体.Size = New System.Drawing.Size(29, 12)
        Me.Label_建築物の床面積_改築_全体.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_改築_全体.TabIndex = 0
        Me.Label_建築物の床面積_改築_全体.Text = "全体"
        Me.Label_建築物の床面積_改築_全体.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の床面積_改築
        '
        Me.Label_建築物の床面積_改築.AutoSize = True
        Me.Label_建築物の床面積_改築.Location = New System.Drawing.Point(20, 123)
        Me.Label_建築物の床面積_改築.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_改築.Name = "Label_建築物の床面積_改築"
        Me.Label_建築物の床面積_改築.Size = New System.Drawing.Size(57, 12)
        Me.Label_建築物の床面積_改築.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_改築.TabIndex = 0
        Me.Label_建築物の床面積_改築.Text = "【ハ. 改築】"
        Me.Label_建築物の床面積_改築.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の床面積_増築_増築部分
        '
        Me.Label_建築物の床面積_増築_増築部分.AutoSize = True
        Me.Label_建築物の床面積_増築_増築部分.Location = New System.Drawing.Point(107, 98)
        Me.Label_建築物の床面積_増築_増築部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_増築_増築部分.Name = "Label_建築物の床面積_増築_増築部分"
        Me.Label_建築物の床面積_増築_増築部分.Size = New System.Drawing.Size(53, 12)
        Me.Label_建築物の床面積_増築_増築部分.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_増築_増築部分.TabIndex = 0
        Me.Label_建築物の床面積_増築_増築部分.Text = "増築部分"
        Me.Label_建築物の床面積_増築_増築部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の床面積_増築_全体
        '
        Me.Label_建築物の床面積_増築_全体.AutoSize = True
        Me.Label_建築物の床面積_増築_全体.Location = New System.Drawing.Point(131, 73)
        Me.Label_建築物の床面積_増築_全体.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_増築_全体.Name = "Label_建築物の床面積_増築_全体"
        Me.Label_建築物の床面積_増築_全体.Size = New System.Drawing.Size(29, 12)
        Me.Label_建築物の床面積_増築_全体.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_増築_全体.TabIndex = 0
        Me.Label_建築物の床面積_増築_全体.Text = "全体"
        Me.Label_建築物の床面積_増築_全体.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の床面積_増築
        '
        Me.Label_建築物の床面積_増築.AutoSize = True
        Me.Label_建築物の床面積_増築.Location = New System.Drawing.Point(20, 73)
        Me.Label_建築物の床面積_増築.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_増築.Name = "Label_建築物の床面積_増築"
        Me.Label_建築物の床面積_増築.Size = New System.Drawing.Size(56, 12)
        Me.Label_建築物の床面積_増築.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_増築.TabIndex = 0
        Me.Label_建築物の床面積_増築.Text = "【ロ. 増築】"
        Me.Label_建築物の床面積_増築.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の床面積_新築
        '
        Me.Label_建築物の床面積_新築.AutoSize = True
        Me.Label_建築物の床面積_新築.Location = New System.Drawing.Point(20, 48)
        Me.Label_建築物の床面積_新築.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_新築.Name = "Label_建築物の床面積_新築"
        Me.Label_建築物の床面積_新築.Size = New System.Drawing.Size(56, 12)
        Me.Label_建築物の床面積_新築.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_新築.TabIndex = 0
        Me.Label_建築物の床面積_新築.Text = "【イ. 新築】"
        Me.Label_建築物の床面積_新築.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(355, 145)
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.TabIndex = 14
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(457, 150)
        Me.Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(355, 120)
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.TabIndex = 11
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(457, 125)
        Me.Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_改築_全体_開放部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(355, 95)
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.TabIndex = 8
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(457, 100)
        Me.Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(355, 70)
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.TabIndex = 5
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(457, 75)
        Me.Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_増築_全体_開放部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積
        '
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(355, 45)
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Name = "TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積"
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.TabIndex = 2
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位
        '
        Me.Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位.Location = New System.Drawing.Point(457, 50)
        Me.Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位.Name = "Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位"
        Me.Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_新築_開放部分を除いた部分の床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_改築_改築部分_床面積
        '
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Location = New System.Drawing.Point(175, 145)
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Name = "TextBox_建築物の床面積_改築_改築部分_床面積"
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.TabIndex = 13
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_改築_改築部分_床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_改築_改築部分_床面積_単位
        '
        Me.Label_建築物の床面積_改築_改築部分_床面積_単位.Location = New System.Drawing.Point(277, 150)
        Me.Label_建築物の床面積_改築_改築部分_床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_改築_改築部分_床面積_単位.Name = "Label_建築物の床面積_改築_改築部分_床面積_単位"
        Me.Label_建築物の床面積_改築_改築部分_床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_改築_改築部分_床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_改築_改築部分_床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_改築_改築部分_床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_改築_全体_床面積
        '
        Me.TextBox_建築物の床面積_改築_全体_床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_改築_全体_床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_改築_全体_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_改築_全体_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_改築_全体_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_改築_全体_床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_改築_全体_床面積.Location = New System.Drawing.Point(175, 120)
        Me.TextBox_建築物の床面積_改築_全体_床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_改築_全体_床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_改築_全体_床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_改築_全体_床面積.Name = "TextBox_建築物の床面積_改築_全体_床面積"
        Me.TextBox_建築物の床面積_改築_全体_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_改築_全体_床面積.TabIndex = 10
        Me.TextBox_建築物の床面積_改築_全体_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_改築_全体_床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_改築_全体_床面積_単位
        '
        Me.Label_建築物の床面積_改築_全体_床面積_単位.Location = New System.Drawing.Point(277, 125)
        Me.Label_建築物の床面積_改築_全体_床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_改築_全体_床面積_単位.Name = "Label_建築物の床面積_改築_全体_床面積_単位"
        Me.Label_建築物の床面積_改築_全体_床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_改築_全体_床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_改築_全体_床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_改築_全体_床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_増築_増築部分_床面積
        '
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Location = New System.Drawing.Point(175, 95)
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Name = "TextBox_建築物の床面積_増築_増築部分_床面積"
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.TabIndex = 7
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_増築_増築部分_床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_増築_増築部分_床面積_単位
        '
        Me.Label_建築物の床面積_増築_増築部分_床面積_単位.Location = New System.Drawing.Point(277, 100)
        Me.Label_建築物の床面積_増築_増築部分_床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_増築_増築部分_床面積_単位.Name = "Label_建築物の床面積_増築_増築部分_床面積_単位"
        Me.Label_建築物の床面積_増築_増築部分_床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_増築_増築部分_床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_増築_増築部分_床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_増築_増築部分_床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_増築_全体_床面積
        '
        Me.TextBox_建築物の床面積_増築_全体_床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_増築_全体_床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_増築_全体_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_増築_全体_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_増築_全体_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_増築_全体_床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_増築_全体_床面積.Location = New System.Drawing.Point(175, 70)
        Me.TextBox_建築物の床面積_増築_全体_床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_増築_全体_床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_増築_全体_床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_増築_全体_床面積.Name = "TextBox_建築物の床面積_増築_全体_床面積"
        Me.TextBox_建築物の床面積_増築_全体_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_増築_全体_床面積.TabIndex = 4
        Me.TextBox_建築物の床面積_増築_全体_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_増築_全体_床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_増築_全体_床面積_単位
        '
        Me.Label_建築物の床面積_増築_全体_床面積_単位.Location = New System.Drawing.Point(277, 75)
        Me.Label_建築物の床面積_増築_全体_床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_増築_全体_床面積_単位.Name = "Label_建築物の床面積_増築_全体_床面積_単位"
        Me.Label_建築物の床面積_増築_全体_床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_増築_全体_床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_増築_全体_床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_増築_全体_床面積_単位.Text = "㎡"
        '
        'TextBox_建築物の床面積_新築_床面積
        '
        Me.TextBox_建築物の床面積_新築_床面積.DecimalDigit = 2
        Me.TextBox_建築物の床面積_新築_床面積.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_建築物の床面積_新築_床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積_新築_床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積_新築_床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積_新築_床面積.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_建築物の床面積_新築_床面積.Location = New System.Drawing.Point(175, 45)
        Me.TextBox_建築物の床面積_新築_床面積.MaxLength = 12
        Me.TextBox_建築物の床面積_新築_床面積.MinusPermit = True
        Me.TextBox_建築物の床面積_新築_床面積.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積_新築_床面積.Name = "TextBox_建築物の床面積_新築_床面積"
        Me.TextBox_建築物の床面積_新築_床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積_新築_床面積.TabIndex = 1
        Me.TextBox_建築物の床面積_新築_床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積_新築_床面積.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積_新築_床面積_単位
        '
        Me.Label_建築物の床面積_新築_床面積_単位.Location = New System.Drawing.Point(277, 50)
        Me.Label_建築物の床面積_新築_床面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_新築_床面積_単位.Name = "Label_建築物の床面積_新築_床面積_単位"
        Me.Label_建築物の床面積_新築_床面積_単位.Size = New System.Drawing.Size(27, 10)
        Me.Label_建築物の床面積_新築_床面積_単位.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_新築_床面積_単位.TabIndex = 0
        Me.Label_建築物の床面積_新築_床面積_単位.Text = "㎡"
        '
        'Label_建築物の床面積_開放部分を除いた部分の床面積
        '
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積.AutoSize = True
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積.Location = New System.Drawing.Point(362, 14)
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積.Name = "Label_建築物の床面積_開放部分を除いた部分の床面積"
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積.Size = New System.Drawing.Size(93, 24)
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積.TabIndex = 0
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積.Text = "開放部分を除いた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "部分の床面積"
        Me.Label_建築物の床面積_開放部分を除いた部分の床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の床面積_床面積
        '
        Me.Label_建築物の床面積_床面積.AutoSize = True
        Me.Label_建築物の床面積_床面積.Location = New System.Drawing.Point(208, 25)
        Me.Label_建築物の床面積_床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積_床面積.Name = "Label_建築物の床面積_床面積"
        Me.Label_建築物の床面積_床面積.Size = New System.Drawing.Size(41, 12)
        Me.Label_建築物の床面積_床面積.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積_床面積.TabIndex = 0
        Me.Label_建築物の床面積_床面積.Text = "床面積"
        Me.Label_建築物の床面積_床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_建築物のエネルギー消費性能
        '
        Me.TableLayoutPanel_建築物のエネルギー消費性能.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築物のエネルギー消費性能.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築物のエネルギー消費性能.ColumnCount = 1
        Me.TableLayoutPanel_建築物のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_建築物のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_建築物のエネルギー消費性能.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_建築物のエネルギー消費性能.Controls.Add(Me.Label_建築物のエネルギー消費性能, 0, 0)
        Me.TableLayoutPanel_建築物のエネルギー消費性能.Controls.Add(Me.Panel_建築物のエネルギー消費性能, 0, 1)
        Me.TableLayoutPanel_建築物のエネルギー消費性能.Location = New System.Drawing.Point(13, 389)
        Me.TableLayoutPanel_建築物のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_建築物のエネルギー消費性能.Name = "TableLayoutPanel_建築物のエネルギー消費性能"
        Me.TableLayoutPanel_建築物のエネルギー消費性能.RowCount = 2
        Me.TableLayoutPanel_建築物のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_建築物のエネルギー消費性能.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_建築物のエネルギー消費性能.Size = New System.Drawing.Size(700, 1155)
        Me.TableLayoutPanel_建築物のエネルギー消費性能.TabIndex = 3
        '
        'Label_建築物のエネルギー消費性能
        '
        Me.Label_建築物のエネルギー消費性能.AutoSize = True
        Me.Label_建築物のエネルギー消費性能.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_建築物のエネルギー消費性能.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_建築物のエネルギー消費性能.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物のエネルギー消費性能.ForeColor = System.Drawing.Color.White
        Me.Label_建築物のエネルギー消費性能.Location = New System.Drawing.Point(1, 1)
        Me.Label_建築物のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物のエネルギー消費性能.Name = "Label_建築物のエネルギー消費性能"
        Me.Label_建築物のエネルギー消費性能.Size = New System.Drawing.Size(698, 25)
        Me.Label_建築物のエネルギー消費性能.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物のエネルギー消費性能.TabIndex = 0
        Me.Label_建築物のエネルギー消費性能.Text = "　4．建築物のエネルギー消費性能"
        Me.Label_建築物のエネルギー消費性能.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物のエネルギー消費性能
        '
        Me.Panel_建築物のエネルギー消費性能.AutoSize = True
        Me.Panel_建築物のエネルギー消費性能.Controls.Add(Me.TableLayoutPanel_外皮性能集計表)
        Me.Panel_建築物のエネルギー消費性能.Controls.Add(Me.TableLayoutPanel_一次エネルギー消費量集計表)
        Me.Panel_建築物のエネルギー消費性能.Controls.Add(Me.Panel_建築物のエネルギー消費性能_適用した基準)
        Me.Panel_建築物のエネルギー消費性能.Controls.Add(Me.Panel_建築物のエネルギー消費性能_建築物の用途)
        Me.Panel_建築物のエネルギー消費性能.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物のエネルギー消費性能.Location = New System.Drawing.Point(1, 27)
        Me.Panel_建築物のエネルギー消費性能.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物のエネルギー消費性能.Name = "Panel_建築物のエネルギー消費性能"
        Me.Panel_建築物のエネルギー消費性能.Size = New System.Drawing.Size(698, 1127)
        Me.Panel_建築物のエネルギー消費性能.TabIndex = 0
        '
        'TableLayoutPanel_外皮性能集計表
        '
        Me.TableLayoutPanel_外皮性能集計表.AutoSize = True
        Me.TableLayoutPanel_外皮性能集計表.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_外皮性能集計表.ColumnCount = 6
        Me.TableLayoutPanel_外皮性能集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_外皮性能集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_外皮性能集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel_外皮性能集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel_外皮性能集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel_外皮性能集計表.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.Label_外皮性能集計表, 0, 0)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.Label_外皮性能集計表_外皮基準値, 0, 1)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.Label_外皮性能集計表_外皮設計値, 0, 2)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.Panel_外皮性能集計表_外皮基準値, 1, 1)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅, 2, 2)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.Label_外皮性能集計表_外皮設計値_共同住宅等, 3, 2)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.Label_外皮性能集計表_外皮設計値_UA, 1, 3)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.Label_外皮性能集計表_外皮設計値_HAC, 1, 4)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC, 2, 4)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA, 2, 3)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.NormalLabel9, 4, 3)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.NormalLabel10, 4, 4)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1, 3, 3)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2, 5, 3)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2, 5, 4)
        Me.TableLayoutPanel_外皮性能集計表.Controls.Add(Me.TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1, 3, 4)
        Me.TableLayoutPanel_外皮性能集計表.Location = New System.Drawing.Point(14, 980)
        Me.TableLayoutPanel_外皮性能集計表.Name = "TableLayoutPanel_外皮性能集計表"
        Me.TableLayoutPanel_外皮性能集計表.RowCount = 5
        Me.TableLayoutPanel_外皮性能集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_外皮性能集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel_外皮性能集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_外皮性能集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_外皮性能集計表.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_外皮性能集計表.Size = New System.Drawing.Size(672, 132)
        Me.TableLayoutPanel_外皮性能集計表.TabIndex = 3
        '
        'Label_外皮性能集計表
        '
        Me.Label_外皮性能集計表.AutoSize = True
        Me.Label_外皮性能集計表.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TableLayoutPanel_外皮性能集計表.SetColumnSpan(Me.Label_外皮性能集計表, 6)
        Me.Label_外皮性能集計表.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_外皮性能集計表.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_外皮性能集計表.ForeColor = System.Drawing.Color.White
        Me.Label_外皮性能集計表.Location = New System.Drawing.Point(1, 1)
        Me.Label_外皮性能集計表.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_外皮性能集計表.Name = "Label_外皮性能集計表"
        Me.Label_外皮性能集計表.Size = New System.Drawing.Size(670, 24)
        Me.Label_外皮性能集計表.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_外皮性能集計表.TabIndex = 0
        Me.Label_外皮性能集計表.Text = "外皮性能集計表"
        Me.Label_外皮性能集計表.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_外皮性能集計表_外皮基準値
        '
        Me.Label_外皮性能集計表_外皮基準値.AutoSize = True
        Me.Label_外皮性能集計表_外皮基準値.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_外皮性能集計表_外皮基準値.Location = New System.Drawing.Point(11, 29)
        Me.Label_外皮性能集計表_外皮基準値.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.Label_外皮性能集計表_外皮基準値.Name = "Label_外皮性能集計表_外皮基準値"
        Me.Label_外皮性能集計表_外皮基準値.Size = New System.Drawing.Size(147, 22)
        Me.Label_外皮性能集計表_外皮基準値.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_外皮性能集計表_外皮基準値.TabIndex = 0
        Me.Label_外皮性能集計表_外皮基準値.Text = "外皮基準値"
        Me.Label_外皮性能集計表_外皮基準値.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_外皮性能集計表_外皮設計値
        '
        Me.Label_外皮性能集計表_外皮設計値.AutoSize = True
        Me.Label_外皮性能集計表_外皮設計値.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_外皮性能集計表_外皮設計値.Location = New System.Drawing.Point(2, 56)
        Me.Label_外皮性能集計表_外皮設計値.Margin = New System.Windows.Forms.Padding(1)
        Me.Label_外皮性能集計表_外皮設計値.Name = "Label_外皮性能集計表_外皮設計値"
        Me.Label_外皮性能集計表_外皮設計値.Padding = New System.Windows.Forms.Padding(9, 0, 0, 0)
        Me.TableLayoutPanel_外皮性能集計表.SetRowSpan(Me.Label_外皮性能集計表_外皮設計値, 3)
        Me.Label_外皮性能集計表_外皮設計値.Size = New System.Drawing.Size(158, 74)
        Me.Label_外皮性能集計表_外皮設計値.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_外皮性能集計表_外皮設計値.TabIndex = 0
        Me.Label_外皮性能集計表_外皮設計値.Text = "外皮設計値"
        Me.Label_外皮性能集計表_外皮設計値.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_外皮性能集計表_外皮基準値
        '
        Me.TableLayoutPanel_外皮性能集計表.SetColumnSpan(Me.Panel_外皮性能集計表_外皮基準値, 5)
        Me.Panel_外皮性能集計表_外皮基準値.Controls.Add(Me.TextBox_外皮性能集計表_外皮基準値_HAC)
        Me.Panel_外皮性能集計表_外皮基準値.Controls.Add(Me.TextBox_外皮性能集計表_外皮基準値_UA)
        Me.Panel_外皮性能集計表_外皮基準値.Controls.Add(Me.Label_外皮性能集計表_外皮基準値_HAC)
        Me.Panel_外皮性能集計表_外皮基準値.Controls.Add(Me.Label_外皮性能集計表_外皮基準値_UA)
        Me.Panel_外皮性能集計表_外皮基準値.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_外皮性能集計表_外皮基準値.Location = New System.Drawing.Point(162, 26)
        Me.Panel_外皮性能集計表_外皮基準値.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_外皮性能集計表_外皮基準値.Name = "Panel_外皮性能集計表_外皮基準値"
        Me.Panel_外皮性能集計表_外皮基準値.Size = New System.Drawing.Size(509, 28)
        Me.Panel_外皮性能集計表_外皮基準値.TabIndex = 0
        '
        'TextBox_外皮性能集計表_外皮基準値_HAC
        '
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.DecimalDigit = 1
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.FocusedBackColor = System.Drawing.Color.LightYellow
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.ForeColor = System.Drawing.Color.Black
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Location = New System.Drawing.Point(325, 5)
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.MaxLength = 5
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.MinusPermit = True
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.MultiTextWidthB = 0
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Name = "TextBox_外皮性能集計表_外皮基準値_HAC"
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.ReadOnly = True
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Size = New System.Drawing.Size(105, 19)
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.TabIndex = 2
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.TabStop = False
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.TrimDecimalEndZero = False
        '
        'TextBox_外皮性能集計表_外皮基準値_UA
        '
        Me.TextBox_外皮性能集計表_外皮基準値_UA.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_外皮性能集計表_外皮基準値_UA.DecimalDigit = 2
        Me.TextBox_外皮性能集計表_外皮基準値_UA.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_外皮性能集計表_外皮基準値_UA.FocusedBackColor = System.Drawing.Color.LightYellow
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_外皮性能集計表_外皮基準値_UA.ForeColor = System.Drawing.Color.Black
        Me.TextBox_外皮性能集計表_外皮基準値_UA.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Location = New System.Drawing.Point(102, 5)
        Me.TextBox_外皮性能集計表_外皮基準値_UA.MaxLength = 6
        Me.TextBox_外皮性能集計表_外皮基準値_UA.MinusPermit = True
        Me.TextBox_外皮性能集計表_外皮基準値_UA.MultiTextWidthB = 0
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Name = "TextBox_外皮性能集計表_外皮基準値_UA"
        Me.TextBox_外皮性能集計表_外皮基準値_UA.ReadOnly = True
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Size = New System.Drawing.Size(115, 19)
        Me.TextBox_外皮性能集計表_外皮基準値_UA.TabIndex = 1
        Me.TextBox_外皮性能集計表_外皮基準値_UA.TabStop = False
        Me.TextBox_外皮性能集計表_外皮基準値_UA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_外皮性能集計表_外皮基準値_UA.TrimDecimalEndZero = False
        '
        'Label_外皮性能集計表_外皮基準値_HAC
        '
        Me.Label_外皮性能集計表_外皮基準値_HAC.AutoSize = True
        Me.Label_外皮性能集計表_外皮基準値_HAC.Location = New System.Drawing.Point(250, 8)
        Me.Label_外皮性能集計表_外皮基準値_HAC.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_外皮性能集計表_外皮基準値_HAC.Name = "Label_外皮性能集計表_外皮基準値_HAC"
        Me.Label_外皮性能集計表_外皮基準値_HAC.Size = New System.Drawing.Size(47, 12)
        Me.Label_外皮性能集計表_外皮基準値_HAC.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_外皮性能集計表_外皮基準値_HAC.TabIndex = 0
        Me.Label_外皮性能集計表_外皮基準値_HAC.Text = "ηＡＣ値"
        Me.Label_外皮性能集計表_外皮基準値_HAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_外皮性能集計表_外皮基準値_UA
        '
        Me.Label_外皮性能集計表_外皮基準値_UA.AutoSize = True
        Me.Label_外皮性能集計表_外皮基準値_UA.Location = New System.Drawing.Point(32, 8)
        Me.Label_外皮性能集計表_外皮基準値_UA.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_外皮性能集計表_外皮基準値_UA.Name = "Label_外皮性能集計表_外皮基準値_UA"
        Me.Label_外皮性能集計表_外皮基準値_UA.Size = New System.Drawing.Size(35, 12)
        Me.Label_外皮性能集計表_外皮基準値_UA.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_外皮性能集計表_外皮基準値_UA.TabIndex = 0
        Me.Label_外皮性能集計表_外皮基準値_UA.Text = "ＵＡ値"
        Me.Label_外皮性能集計表_外皮基準値_UA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_外皮性能集計表_外皮設計値一戸建ての住宅
        '
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.AutoSize = True
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.Location = New System.Drawing.Point(266, 58)
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.Name = "Label_外皮性能集計表_外皮設計値一戸建ての住宅"
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.Size = New System.Drawing.Size(114, 18)
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.TabIndex = 0
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.Text = "一戸建ての住宅"
        Me.Label_外皮性能集計表_外皮設計値一戸建ての住宅.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_外皮性能集計表_外皮設計値_共同住宅等
        '
        Me.Label_外皮性能集計表_外皮設計値_共同住宅等.AutoSize = True
        Me.TableLayoutPanel_外皮性能集計表.SetColumnSpan(Me.Label_外皮性能集計表_外皮設計値_共同住宅等, 3)
        Me.Label_外皮性能集計表_外皮設計値_共同住宅等.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_外皮性能集計表_外皮設計値_共同住宅等.Location = New System.Drawing.Point(384, 55)
        Me.Label_外皮性能集計表_外皮設計値_共同住宅等.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_外皮性能集計表_外皮設計値_共同住宅等.Name = "Label_外皮性能集計表_外皮設計値_共同住宅等"
        Me.Label_外皮性能集計表_外皮設計値_共同住宅等.Size = New System.Drawing.Size(287, 24)
    End Sub

End Class
