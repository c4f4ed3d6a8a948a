<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_表紙
    Inherits MasterUserControl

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FlowLayoutPanel_第一面 = New System.Windows.Forms.FlowLayoutPanel
        Me.TableLayoutPanel_申請日 = New System.Windows.Forms.TableLayoutPanel
        Me.JapaneseCalendarControl_申請日 = New JALMETRO.JapaneseCalendarControl
        Me.Label_申請日 = New JALMETRO.NormalLabel
        Me.入力フォーム_申請者 = New JALMETRO.入力フォーム_申請者
        Me.Panel_設計者 = New System.Windows.Forms.Panel
        Me.Label_設計者 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_設計者 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel_設計者_会社名 = New System.Windows.Forms.Panel
        Me.Label_設計者_会社名 = New JALMETRO.NormalLabel
        Me.TextBox_設計者_会社名 = New JALMETRO.NormalTextBox
        Me.Panel_設計者_氏名 = New System.Windows.Forms.Panel
        Me.TextBox_設計者_氏名 = New JALMETRO.NormalTextBox
        Me.Label_設計者_氏名 = New JALMETRO.NormalLabel
        Me.Panel_計画通知 = New System.Windows.Forms.Panel
        Me.Label_計画通知 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_計画通知 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label_計画通知_省エネ計画通知書番号2 = New JALMETRO.NormalLabel
        Me.Label_計画通知_省エネ計画通知書番号1 = New JALMETRO.NormalLabel
        Me.Label_計画通知_省エネ計画通知書番号_説明 = New JALMETRO.NormalLabel
        Me.Label_計画通知_省エネ計画通知書番号 = New JALMETRO.NormalLabel
        Me.TextBox_計画通知_省エネ計画通知書番号 = New JALMETRO.NormalTextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label_計画通知_省エネ計画通知年月日_説明 = New JALMETRO.NormalLabel
        Me.JapaneseCalendarControl_計画通知_省エネ計画通知年月日 = New JALMETRO.JapaneseCalendarControl
        Me.Label_計画通知_省エネ計画通知年月日 = New JALMETRO.NormalLabel
        Me.FlowLayoutPanel_計画変更 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label_計画変更 = New JALMETRO.NormalLabel
        Me.TableLayoutPanel_変更計画 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel_変更計画_適合判定通知書交付者 = New System.Windows.Forms.Panel
        Me.LinkLabel_変更計画_交付者について = New System.Windows.Forms.LinkLabel
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名 = New JALMETRO.NormalTextBox
        Me.Label_変更計画_適合判定通知書交付者 = New JALMETRO.NormalLabel
        Me.TextBox_変更計画_適合判定通知書交付者_機関名 = New JALMETRO.NormalTextBox
        Me.Label_変更計画_適合判定通知書交付者_機関名 = New JALMETRO.NormalLabel
        Me.Label_変更計画_適合判定通知書交付者_代表社名 = New JALMETRO.NormalLabel
        Me.Panel_変更計画_計画変更の概要 = New System.Windows.Forms.Panel
        Me.TextBox_変更計画_計画変更の概要 = New JALMETRO.NormalTextBox
        Me.Label_変更計画_計画変更の概要 = New JALMETRO.NormalLabel
        Me.Panel_変更計画_Base適合判定通知書番号 = New System.Windows.Forms.Panel
        Me.Label_変更計画_適合判定通知書番号 = New JALMETRO.NormalLabel
        Me.Panel_変更計画_適合判定通知書番号 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label_変更計画_適合判定通知書番号1 = New JALMETRO.NormalLabel
        Me.TextBox_変更計画_適合判定通知書番号 = New JALMETRO.NormalTextBox
        Me.Label_変更計画_適合判定通知書番号2 = New JALMETRO.NormalLabel
        Me.Panel_変更計画_適合判定通知書交付年月日 = New System.Windows.Forms.Panel
        Me.Label_変更計画_適合判定通知書交付年月日 = New JALMETRO.NormalLabel
        Me.JapaneseCalendarControl_変更計画_適合判定通知書交付年月日 = New JALMETRO.JapaneseCalendarControl
        Me.TableLayoutPanel_軽微変更 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel_軽微変更_軽微な変更の概要 = New System.Windows.Forms.Panel
        Me.TextBox_軽微変更_軽微な変更の概要 = New JALMETRO.NormalTextBox
        Me.Label_軽微変更_軽微な変更の概要 = New JALMETRO.NormalLabel
        Me.Panel_軽微変更_適合判定通知書交付者 = New System.Windows.Forms.Panel
        Me.LinkLabel_軽微変更_交付者について = New System.Windows.Forms.LinkLabel
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名 = New JALMETRO.NormalTextBox
        Me.Label_軽微変更_適合判定通知書交付者 = New JALMETRO.NormalLabel
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名 = New JALMETRO.NormalTextBox
        Me.Label_軽微変更_適合判定通知書交付者_機関名 = New JALMETRO.NormalLabel
        Me.Label_軽微変更_適合判定通知書交付者_代表社名 = New JALMETRO.NormalLabel
        Me.Panel_軽微変更_Base適合判定通知書番号 = New System.Windows.Forms.Panel
        Me.Label_軽微変更_適合判定通知書番号 = New JALMETRO.NormalLabel
        Me.Panel_軽微変更_適合判定通知書番号 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label_軽微変更_適合判定通知書番号1 = New JALMETRO.NormalLabel
        Me.TextBox_軽微変更_適合判定通知書番号 = New JALMETRO.NormalTextBox
        Me.Label_軽微変更_適合判定通知書番号2 = New JALMETRO.NormalLabel
        Me.Panel_軽微変更_適合判定通知書交付年月日 = New System.Windows.Forms.Panel
        Me.Label_軽微変更_適合判定通知書交付年月日 = New JALMETRO.NormalLabel
        Me.JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日 = New JALMETRO.JapaneseCalendarControl
        Me.FlowLayoutPanel_第一面.SuspendLayout()
        Me.TableLayoutPanel_申請日.SuspendLayout()
        Me.Panel_設計者.SuspendLayout()
        Me.TableLayoutPanel_設計者.SuspendLayout()
        Me.Panel_設計者_会社名.SuspendLayout()
        Me.Panel_設計者_氏名.SuspendLayout()
        Me.Panel_計画通知.SuspendLayout()
        Me.TableLayoutPanel_計画通知.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.FlowLayoutPanel_計画変更.SuspendLayout()
        Me.TableLayoutPanel_変更計画.SuspendLayout()
        Me.Panel_変更計画_適合判定通知書交付者.SuspendLayout()
        Me.Panel_変更計画_計画変更の概要.SuspendLayout()
        Me.Panel_変更計画_Base適合判定通知書番号.SuspendLayout()
        Me.Panel_変更計画_適合判定通知書番号.SuspendLayout()
        Me.Panel_変更計画_適合判定通知書交付年月日.SuspendLayout()
        Me.TableLayoutPanel_軽微変更.SuspendLayout()
        Me.Panel_軽微変更_軽微な変更の概要.SuspendLayout()
        Me.Panel_軽微変更_適合判定通知書交付者.SuspendLayout()
        Me.Panel_軽微変更_Base適合判定通知書番号.SuspendLayout()
        Me.Panel_軽微変更_適合判定通知書番号.SuspendLayout()
        Me.Panel_軽微変更_適合判定通知書交付年月日.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel_第一面
        '
        Me.FlowLayoutPanel_第一面.AutoSize = True
        Me.FlowLayoutPanel_第一面.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.TableLayoutPanel_申請日)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.入力フォーム_申請者)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.Panel_設計者)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.Panel_計画通知)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.FlowLayoutPanel_計画変更)
        Me.FlowLayoutPanel_第一面.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_第一面.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_第一面.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_第一面.Name = "FlowLayoutPanel_第一面"
        Me.FlowLayoutPanel_第一面.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_第一面.Size = New System.Drawing.Size(709, 991)
        Me.FlowLayoutPanel_第一面.TabIndex = 0
        Me.FlowLayoutPanel_第一面.WrapContents = False
        '
        'TableLayoutPanel_申請日
        '
        Me.TableLayoutPanel_申請日.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_申請日.ColumnCount = 2
        Me.TableLayoutPanel_申請日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_申請日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_申請日.Controls.Add(Me.JapaneseCalendarControl_申請日, 1, 0)
        Me.TableLayoutPanel_申請日.Controls.Add(Me.Label_申請日, 0, 0)
        Me.TableLayoutPanel_申請日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_申請日.Location = New System.Drawing.Point(0, 13)
        Me.TableLayoutPanel_申請日.Margin = New System.Windows.Forms.Padding(0, 3, 3, 13)
        Me.TableLayoutPanel_申請日.Name = "TableLayoutPanel_申請日"
        Me.TableLayoutPanel_申請日.RowCount = 1
        Me.TableLayoutPanel_申請日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel_申請日.Size = New System.Drawing.Size(706, 25)
        Me.TableLayoutPanel_申請日.TabIndex = 0
        '
        'JapaneseCalendarControl_申請日
        '
        Me.JapaneseCalendarControl_申請日.Location = New System.Drawing.Point(105, 4)
        Me.JapaneseCalendarControl_申請日.Name = "JapaneseCalendarControl_申請日"
        Me.JapaneseCalendarControl_申請日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_申請日.TabIndex = 0
        '
        'Label_申請日
        '
        Me.Label_申請日.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_申請日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申請日.ForeColor = System.Drawing.Color.White
        Me.Label_申請日.Location = New System.Drawing.Point(1, 1)
        Me.Label_申請日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請日.Name = "Label_申請日"
        Me.Label_申請日.Size = New System.Drawing.Size(100, 26)
        Me.Label_申請日.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_申請日.TabIndex = 0
        Me.Label_申請日.Text = "　申請日"
        Me.Label_申請日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_申請者
        '
        Me.入力フォーム_申請者.AutoSize = True
        Me.入力フォーム_申請者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_申請者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_申請者.InputInfo = False
        Me.入力フォーム_申請者.Location = New System.Drawing.Point(0, 54)
        Me.入力フォーム_申請者.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.入力フォーム_申請者.Name = "入力フォーム_申請者"
        Me.入力フォーム_申請者.Size = New System.Drawing.Size(706, 198)
        Me.入力フォーム_申請者.TabIndex = 1
        Me.入力フォーム_申請者.申請書 = Nothing
        Me.入力フォーム_申請者.番号 = Nothing
        '
        'Panel_設計者
        '
        Me.Panel_設計者.AutoSize = True
        Me.Panel_設計者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_設計者.Controls.Add(Me.Label_設計者)
        Me.Panel_設計者.Controls.Add(Me.TableLayoutPanel_設計者)
        Me.Panel_設計者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設計者.Location = New System.Drawing.Point(0, 258)
        Me.Panel_設計者.Margin = New System.Windows.Forms.Padding(0, 3, 3, 13)
        Me.Panel_設計者.Name = "Panel_設計者"
        Me.Panel_設計者.Size = New System.Drawing.Size(706, 86)
        Me.Panel_設計者.TabIndex = 2
        '
        'Label_設計者
        '
        Me.Label_設計者.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_設計者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_設計者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_設計者.ForeColor = System.Drawing.Color.White
        Me.Label_設計者.Location = New System.Drawing.Point(0, 0)
        Me.Label_設計者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設計者.Name = "Label_設計者"
        Me.Label_設計者.Size = New System.Drawing.Size(706, 25)
        Me.Label_設計者.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_設計者.TabIndex = 0
        Me.Label_設計者.Text = "　設計者"
        Me.Label_設計者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_設計者
        '
        Me.TableLayoutPanel_設計者.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_設計者.ColumnCount = 2
        Me.TableLayoutPanel_設計者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_設計者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_設計者.Controls.Add(Me.Panel_設計者_会社名, 0, 0)
        Me.TableLayoutPanel_設計者.Controls.Add(Me.Panel_設計者_氏名, 0, 1)
        Me.TableLayoutPanel_設計者.Location = New System.Drawing.Point(5, 31)
        Me.TableLayoutPanel_設計者.Name = "TableLayoutPanel_設計者"
        Me.TableLayoutPanel_設計者.RowCount = 2
        Me.TableLayoutPanel_設計者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設計者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設計者.Size = New System.Drawing.Size(600, 52)
        Me.TableLayoutPanel_設計者.TabIndex = 0
        '
        'Panel_設計者_会社名
        '
        Me.TableLayoutPanel_設計者.SetColumnSpan(Me.Panel_設計者_会社名, 2)
        Me.Panel_設計者_会社名.Controls.Add(Me.Label_設計者_会社名)
        Me.Panel_設計者_会社名.Controls.Add(Me.TextBox_設計者_会社名)
        Me.Panel_設計者_会社名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設計者_会社名.Location = New System.Drawing.Point(1, 1)
        Me.Panel_設計者_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設計者_会社名.Name = "Panel_設計者_会社名"
        Me.Panel_設計者_会社名.Size = New System.Drawing.Size(598, 24)
        Me.Panel_設計者_会社名.TabIndex = 0
        '
        'Label_設計者_会社名
        '
        Me.Label_設計者_会社名.AutoSize = True
        Me.Label_設計者_会社名.Location = New System.Drawing.Point(15, 6)
        Me.Label_設計者_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設計者_会社名.Name = "Label_設計者_会社名"
        Me.Label_設計者_会社名.Size = New System.Drawing.Size(41, 12)
        Me.Label_設計者_会社名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設計者_会社名.TabIndex = 0
        Me.Label_設計者_会社名.Text = "会社名"
        Me.Label_設計者_会社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設計者_会社名
        '
        Me.TextBox_設計者_会社名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設計者_会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設計者_会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設計者_会社名.Location = New System.Drawing.Point(203, 3)
        Me.TextBox_設計者_会社名.MaxLength = 100
        Me.TextBox_設計者_会社名.MultiTextWidthB = 0
        Me.TextBox_設計者_会社名.Name = "TextBox_設計者_会社名"
        Me.TextBox_設計者_会社名.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_設計者_会社名.TabIndex = 1
        '
        'Panel_設計者_氏名
        '
        Me.TableLayoutPanel_設計者.SetColumnSpan(Me.Panel_設計者_氏名, 2)
        Me.Panel_設計者_氏名.Controls.Add(Me.TextBox_設計者_氏名)
        Me.Panel_設計者_氏名.Controls.Add(Me.Label_設計者_氏名)
        Me.Panel_設計者_氏名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設計者_氏名.Location = New System.Drawing.Point(1, 26)
        Me.Panel_設計者_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設計者_氏名.Name = "Panel_設計者_氏名"
        Me.Panel_設計者_氏名.Size = New System.Drawing.Size(598, 25)
        Me.Panel_設計者_氏名.TabIndex = 1
        '
        'TextBox_設計者_氏名
        '
        Me.TextBox_設計者_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設計者_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設計者_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設計者_氏名.Location = New System.Drawing.Point(203, 3)
        Me.TextBox_設計者_氏名.MaxLength = 100
        Me.TextBox_設計者_氏名.MultiTextWidthB = 0
        Me.TextBox_設計者_氏名.Name = "TextBox_設計者_氏名"
        Me.TextBox_設計者_氏名.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_設計者_氏名.TabIndex = 1
        '
        'Label_設計者_氏名
        '
        Me.Label_設計者_氏名.AutoSize = True
        Me.Label_設計者_氏名.Location = New System.Drawing.Point(15, 6)
        Me.Label_設計者_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設計者_氏名.Name = "Label_設計者_氏名"
        Me.Label_設計者_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_設計者_氏名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設計者_氏名.TabIndex = 0
        Me.Label_設計者_氏名.Text = "氏名"
        Me.Label_設計者_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_計画通知
        '
        Me.Panel_計画通知.AutoSize = True
        Me.Panel_計画通知.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_計画通知.Controls.Add(Me.Label_計画通知)
        Me.Panel_計画通知.Controls.Add(Me.TableLayoutPanel_計画通知)
        Me.Panel_計画通知.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_計画通知.Location = New System.Drawing.Point(0, 360)
        Me.Panel_計画通知.Margin = New System.Windows.Forms.Padding(0, 3, 3, 13)
        Me.Panel_計画通知.Name = "Panel_計画通知"
        Me.Panel_計画通知.Size = New System.Drawing.Size(708, 140)
        Me.Panel_計画通知.TabIndex = 3
        Me.Panel_計画通知.Visible = False
        '
        'Label_計画通知
        '
        Me.Label_計画通知.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_計画通知.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_計画通知.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_計画通知.ForeColor = System.Drawing.Color.White
        Me.Label_計画通知.Location = New System.Drawing.Point(0, 0)
        Me.Label_計画通知.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画通知.Name = "Label_計画通知"
        Me.Label_計画通知.Size = New System.Drawing.Size(708, 25)
        Me.Label_計画通知.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_計画通知.TabIndex = 0
        Me.Label_計画通知.Text = "　計画通知"
        Me.Label_計画通知.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_計画通知
        '
        Me.TableLayoutPanel_計画通知.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_計画通知.ColumnCount = 2
        Me.TableLayoutPanel_計画通知.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_計画通知.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_計画通知.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel_計画通知.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel_計画通知.Location = New System.Drawing.Point(5, 31)
        Me.TableLayoutPanel_計画通知.Name = "TableLayoutPanel_計画通知"
        Me.TableLayoutPanel_計画通知.RowCount = 2
        Me.TableLayoutPanel_計画通知.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel_計画通知.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel_計画通知.Size = New System.Drawing.Size(600, 106)
        Me.TableLayoutPanel_計画通知.TabIndex = 0
        '
        'Panel2
        '
        Me.TableLayoutPanel_計画通知.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Controls.Add(Me.Label_計画通知_省エネ計画通知書番号2)
        Me.Panel2.Controls.Add(Me.Label_計画通知_省エネ計画通知書番号1)
        Me.Panel2.Controls.Add(Me.Label_計画通知_省エネ計画通知書番号_説明)
        Me.Panel2.Controls.Add(Me.Label_計画通知_省エネ計画通知書番号)
        Me.Panel2.Controls.Add(Me.TextBox_計画通知_省エネ計画通知書番号)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(598, 46)
        Me.Panel2.TabIndex = 0
        '
        'Label_計画通知_省エネ計画通知書番号2
        '
        Me.Label_計画通知_省エネ計画通知書番号2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_計画通知_省エネ計画通知書番号2.AutoSize = True
        Me.Label_計画通知_省エネ計画通知書番号2.Location = New System.Drawing.Point(536, 6)
        Me.Label_計画通知_省エネ計画通知書番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画通知_省エネ計画通知書番号2.Name = "Label_計画通知_省エネ計画通知書番号2"
        Me.Label_計画通知_省エネ計画通知書番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_計画通知_省エネ計画通知書番号2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画通知_省エネ計画通知書番号2.TabIndex = 0
        Me.Label_計画通知_省エネ計画通知書番号2.Text = "号"
        Me.Label_計画通知_省エネ計画通知書番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_計画通知_省エネ計画通知書番号1
        '
        Me.Label_計画通知_省エネ計画通知書番号1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_計画通知_省エネ計画通知書番号1.AutoSize = True
        Me.Label_計画通知_省エネ計画通知書番号1.Location = New System.Drawing.Point(203, 6)
        Me.Label_計画通知_省エネ計画通知書番号1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_計画通知_省エネ計画通知書番号1.Name = "Label_計画通知_省エネ計画通知書番号1"
        Me.Label_計画通知_省エネ計画通知書番号1.Size = New System.Drawing.Size(17, 12)
        Me.Label_計画通知_省エネ計画通知書番号1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画通知_省エネ計画通知書番号1.TabIndex = 0
        Me.Label_計画通知_省エネ計画通知書番号1.Text = "第"
        Me.Label_計画通知_省エネ計画通知書番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_計画通知_省エネ計画通知書番号_説明
        '
        Me.Label_計画通知_省エネ計画通知書番号_説明.AutoSize = True
        Me.Label_計画通知_省エネ計画通知書番号_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_計画通知_省エネ計画通知書番号_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_計画通知_省エネ計画通知書番号_説明.Location = New System.Drawing.Point(203, 28)
        Me.Label_計画通知_省エネ計画通知書番号_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画通知_省エネ計画通知書番号_説明.Name = "Label_計画通知_省エネ計画通知書番号_説明"
        Me.Label_計画通知_省エネ計画通知書番号_説明.Size = New System.Drawing.Size(328, 12)
        Me.Label_計画通知_省エネ計画通知書番号_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_計画通知_省エネ計画通知書番号_説明.TabIndex = 0
        Me.Label_計画通知_省エネ計画通知書番号_説明.Text = "※行政庁での文書管理番号（行政庁によってはないこともあります。）"
        '
        'Label_計画通知_省エネ計画通知書番号
        '
        Me.Label_計画通知_省エネ計画通知書番号.AutoSize = True
        Me.Label_計画通知_省エネ計画通知書番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_計画通知_省エネ計画通知書番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画通知_省エネ計画通知書番号.Name = "Label_計画通知_省エネ計画通知書番号"
        Me.Label_計画通知_省エネ計画通知書番号.Size = New System.Drawing.Size(120, 12)
        Me.Label_計画通知_省エネ計画通知書番号.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画通知_省エネ計画通知書番号.TabIndex = 0
        Me.Label_計画通知_省エネ計画通知書番号.Text = "省エネ計画通知書番号"
        Me.Label_計画通知_省エネ計画通知書番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_計画通知_省エネ計画通知書番号
        '
        Me.TextBox_計画通知_省エネ計画通知書番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_計画通知_省エネ計画通知書番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_計画通知_省エネ計画通知書番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_計画通知_省エネ計画通知書番号.Location = New System.Drawing.Point(223, 3)
        Me.TextBox_計画通知_省エネ計画通知書番号.MaxLength = 50
        Me.TextBox_計画通知_省エネ計画通知書番号.MultiTextWidthB = 0
        Me.TextBox_計画通知_省エネ計画通知書番号.Name = "TextBox_計画通知_省エネ計画通知書番号"
        Me.TextBox_計画通知_省エネ計画通知書番号.Size = New System.Drawing.Size(310, 19)
        Me.TextBox_計画通知_省エネ計画通知書番号.TabIndex = 1
        '
        'Panel3
        '
        Me.TableLayoutPanel_計画通知.SetColumnSpan(Me.Panel3, 2)
        Me.Panel3.Controls.Add(Me.Label_計画通知_省エネ計画通知年月日_説明)
        Me.Panel3.Controls.Add(Me.JapaneseCalendarControl_計画通知_省エネ計画通知年月日)
        Me.Panel3.Controls.Add(Me.Label_計画通知_省エネ計画通知年月日)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 48)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(598, 57)
        Me.Panel3.TabIndex = 1
        '
        'Label_計画通知_省エネ計画通知年月日_説明
        '
        Me.Label_計画通知_省エネ計画通知年月日_説明.AutoSize = True
        Me.Label_計画通知_省エネ計画通知年月日_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_計画通知_省エネ計画通知年月日_説明.ForeColor = System.Drawing.Color.Blue
        Me.Label_計画通知_省エネ計画通知年月日_説明.Location = New System.Drawing.Point(203, 28)
        Me.Label_計画通知_省エネ計画通知年月日_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画通知_省エネ計画通知年月日_説明.Name = "Label_計画通知_省エネ計画通知年月日_説明"
        Me.Label_計画通知_省エネ計画通知年月日_説明.Size = New System.Drawing.Size(325, 24)
        Me.Label_計画通知_省エネ計画通知年月日_説明.Style = JALMETRO.NormalLabel.EnumStyle.Description
        Me.Label_計画通知_省エネ計画通知年月日_説明.TabIndex = 0
        Me.Label_計画通知_省エネ計画通知年月日_説明.Text = "※文書管理番号の発番日（特にない場合は未記入としてください。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※建築確認の計画通知番号ではありません"
        '
        'JapaneseCalendarControl_計画通知_省エネ計画通知年月日
        '
        Me.JapaneseCalendarControl_計画通知_省エネ計画通知年月日.Location = New System.Drawing.Point(203, 3)
        Me.JapaneseCalendarControl_計画通知_省エネ計画通知年月日.Name = "JapaneseCalendarControl_計画通知_省エネ計画通知年月日"
        Me.JapaneseCalendarControl_計画通知_省エネ計画通知年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_計画通知_省エネ計画通知年月日.TabIndex = 1
        '
        'Label_計画通知_省エネ計画通知年月日
        '
        Me.Label_計画通知_省エネ計画通知年月日.AutoSize = True
        Me.Label_計画通知_省エネ計画通知年月日.Location = New System.Drawing.Point(15, 6)
        Me.Label_計画通知_省エネ計画通知年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画通知_省エネ計画通知年月日.Name = "Label_計画通知_省エネ計画通知年月日"
        Me.Label_計画通知_省エネ計画通知年月日.Size = New System.Drawing.Size(120, 12)
        Me.Label_計画通知_省エネ計画通知年月日.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画通知_省エネ計画通知年月日.TabIndex = 0
        Me.Label_計画通知_省エネ計画通知年月日.Text = "省エネ計画通知年月日"
        Me.Label_計画通知_省エネ計画通知年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel_計画変更
        '
        Me.FlowLayoutPanel_計画変更.AutoSize = True
        Me.FlowLayoutPanel_計画変更.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_計画変更.Controls.Add(Me.Label_計画変更)
        Me.FlowLayoutPanel_計画変更.Controls.Add(Me.TableLayoutPanel_変更計画)
        Me.FlowLayoutPanel_計画変更.Controls.Add(Me.TableLayoutPanel_軽微変更)
        Me.FlowLayoutPanel_計画変更.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_計画変更.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_計画変更.Location = New System.Drawing.Point(0, 516)
        Me.FlowLayoutPanel_計画変更.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.FlowLayoutPanel_計画変更.Name = "FlowLayoutPanel_計画変更"
        Me.FlowLayoutPanel_計画変更.Size = New System.Drawing.Size(706, 465)
        Me.FlowLayoutPanel_計画変更.TabIndex = 4
        Me.FlowLayoutPanel_計画変更.Visible = False
        '
        'Label_計画変更
        '
        Me.Label_計画変更.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label_計画変更.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_計画変更.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_計画変更.ForeColor = System.Drawing.Color.White
        Me.Label_計画変更.Location = New System.Drawing.Point(0, 0)
        Me.Label_計画変更.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画変更.Name = "Label_計画変更"
        Me.Label_計画変更.Size = New System.Drawing.Size(706, 25)
        Me.Label_計画変更.Style = JALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_計画変更.TabIndex = 0
        Me.Label_計画変更.Text = "　計画変更"
        Me.Label_計画変更.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_変更計画
        '
        Me.TableLayoutPanel_変更計画.AutoSize = True
        Me.TableLayoutPanel_変更計画.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_変更計画.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_変更計画.ColumnCount = 1
        Me.TableLayoutPanel_変更計画.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 695.0!))
        Me.TableLayoutPanel_変更計画.Controls.Add(Me.Panel_変更計画_適合判定通知書交付者, 0, 2)
        Me.TableLayoutPanel_変更計画.Controls.Add(Me.Panel_変更計画_計画変更の概要, 0, 3)
        Me.TableLayoutPanel_変更計画.Controls.Add(Me.Panel_変更計画_Base適合判定通知書番号, 0, 0)
        Me.TableLayoutPanel_変更計画.Controls.Add(Me.Panel_変更計画_適合判定通知書交付年月日, 0, 1)
        Me.TableLayoutPanel_変更計画.Location = New System.Drawing.Point(3, 28)
        Me.TableLayoutPanel_変更計画.Margin = New System.Windows.Forms.Padding(3, 3, 3, 13)
        Me.TableLayoutPanel_変更計画.Name = "TableLayoutPanel_変更計画"
        Me.TableLayoutPanel_変更計画.RowCount = 4
        Me.TableLayoutPanel_変更計画.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_変更計画.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_変更計画.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel_変更計画.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel_変更計画.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_変更計画.Size = New System.Drawing.Size(700, 204)
        Me.TableLayoutPanel_変更計画.TabIndex = 1
        '
        'Panel_変更計画_適合判定通知書交付者
        '
        Me.Panel_変更計画_適合判定通知書交付者.Controls.Add(Me.LinkLabel_変更計画_交付者について)
        Me.Panel_変更計画_適合判定通知書交付者.Controls.Add(Me.TextBox_変更計画_適合判定通知書交付者_代表者名)
        Me.Panel_変更計画_適合判定通知書交付者.Controls.Add(Me.Label_変更計画_適合判定通知書交付者)
        Me.Panel_変更計画_適合判定通知書交付者.Controls.Add(Me.TextBox_変更計画_適合判定通知書交付者_機関名)
        Me.Panel_変更計画_適合判定通知書交付者.Controls.Add(Me.Label_変更計画_適合判定通知書交付者_機関名)
        Me.Panel_変更計画_適合判定通知書交付者.Controls.Add(Me.Label_変更計画_適合判定通知書交付者_代表社名)
        Me.Panel_変更計画_適合判定通知書交付者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_変更計画_適合判定通知書交付者.Location = New System.Drawing.Point(1, 52)
        Me.Panel_変更計画_適合判定通知書交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_変更計画_適合判定通知書交付者.Name = "Panel_変更計画_適合判定通知書交付者"
        Me.Panel_変更計画_適合判定通知書交付者.Size = New System.Drawing.Size(699, 75)
        Me.Panel_変更計画_適合判定通知書交付者.TabIndex = 2
        '
        'LinkLabel_変更計画_交付者について
        '
        Me.LinkLabel_変更計画_交付者について.AutoSize = True
        Me.LinkLabel_変更計画_交付者について.Location = New System.Drawing.Point(597, 53)
        Me.LinkLabel_変更計画_交付者について.Name = "LinkLabel_変更計画_交付者について"
        Me.LinkLabel_変更計画_交付者について.Size = New System.Drawing.Size(90, 12)
        Me.LinkLabel_変更計画_交付者について.TabIndex = 5
        Me.LinkLabel_変更計画_交付者について.TabStop = True
        Me.LinkLabel_変更計画_交付者について.Text = "※交付者について"
        '
        'TextBox_変更計画_適合判定通知書交付者_代表者名
        '
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名.Location = New System.Drawing.Point(189, 50)
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名.MaxLength = 100
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名.MultiTextWidthB = 0
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名.Name = "TextBox_変更計画_適合判定通知書交付者_代表者名"
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名.Size = New System.Drawing.Size(400, 19)
        Me.TextBox_変更計画_適合判定通知書交付者_代表者名.TabIndex = 4
        '
        'Label_変更計画_適合判定通知書交付者
        '
        Me.Label_変更計画_適合判定通知書交付者.AutoSize = True
        Me.Label_変更計画_適合判定通知書交付者.Location = New System.Drawing.Point(16, 6)
        Me.Label_変更計画_適合判定通知書交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更計画_適合判定通知書交付者.Name = "Label_変更計画_適合判定通知書交付者"
        Me.Label_変更計画_適合判定通知書交付者.Size = New System.Drawing.Size(125, 12)
        Me.Label_変更計画_適合判定通知書交付者.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更計画_適合判定通知書交付者.TabIndex = 0
        Me.Label_変更計画_適合判定通知書交付者.Text = "適合判定通知書交付者"
        Me.Label_変更計画_適合判定通知書交付者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_変更計画_適合判定通知書交付者_機関名
        '
        Me.TextBox_変更計画_適合判定通知書交付者_機関名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更計画_適合判定通知書交付者_機関名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更計画_適合判定通知書交付者_機関名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更計画_適合判定通知書交付者_機関名.Location = New System.Drawing.Point(189, 25)
        Me.TextBox_変更計画_適合判定通知書交付者_機関名.MaxLength = 100
        Me.TextBox_変更計画_適合判定通知書交付者_機関名.MultiTextWidthB = 0
        Me.TextBox_変更計画_適合判定通知書交付者_機関名.Name = "TextBox_変更計画_適合判定通知書交付者_機関名"
        Me.TextBox_変更計画_適合判定通知書交付者_機関名.Size = New System.Drawing.Size(498, 19)
        Me.TextBox_変更計画_適合判定通知書交付者_機関名.TabIndex = 2
        '
        'Label_変更計画_適合判定通知書交付者_機関名
        '
        Me.Label_変更計画_適合判定通知書交付者_機関名.AutoSize = True
        Me.Label_変更計画_適合判定通知書交付者_機関名.Location = New System.Drawing.Point(40, 28)
        Me.Label_変更計画_適合判定通知書交付者_機関名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更計画_適合判定通知書交付者_機関名.Name = "Label_変更計画_適合判定通知書交付者_機関名"
        Me.Label_変更計画_適合判定通知書交付者_機関名.Size = New System.Drawing.Size(41, 12)
        Me.Label_変更計画_適合判定通知書交付者_機関名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更計画_適合判定通知書交付者_機関名.TabIndex = 1
        Me.Label_変更計画_適合判定通知書交付者_機関名.Text = "機関名"
        Me.Label_変更計画_適合判定通知書交付者_機関名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_変更計画_適合判定通知書交付者_代表社名
        '
        Me.Label_変更計画_適合判定通知書交付者_代表社名.AutoSize = True
        Me.Label_変更計画_適合判定通知書交付者_代表社名.Location = New System.Drawing.Point(40, 53)
        Me.Label_変更計画_適合判定通知書交付者_代表社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更計画_適合判定通知書交付者_代表社名.Name = "Label_変更計画_適合判定通知書交付者_代表社名"
        Me.Label_変更計画_適合判定通知書交付者_代表社名.Size = New System.Drawing.Size(53, 12)
        Me.Label_変更計画_適合判定通知書交付者_代表社名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更計画_適合判定通知書交付者_代表社名.TabIndex = 3
        Me.Label_変更計画_適合判定通知書交付者_代表社名.Text = "代表者名"
        Me.Label_変更計画_適合判定通知書交付者_代表社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_変更計画_計画変更の概要
        '
        Me.Panel_変更計画_計画変更の概要.Controls.Add(Me.TextBox_変更計画_計画変更の概要)
        Me.Panel_変更計画_計画変更の概要.Controls.Add(Me.Label_変更計画_計画変更の概要)
        Me.Panel_変更計画_計画変更の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_変更計画_計画変更の概要.Location = New System.Drawing.Point(1, 128)
        Me.Panel_変更計画_計画変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_変更計画_計画変更の概要.Name = "Panel_変更計画_計画変更の概要"
        Me.Panel_変更計画_計画変更の概要.Size = New System.Drawing.Size(698, 75)
        Me.Panel_変更計画_計画変更の概要.TabIndex = 4
        '
        'TextBox_変更計画_計画変更の概要
        '
        Me.TextBox_変更計画_計画変更の概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更計画_計画変更の概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更計画_計画変更の概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更計画_計画変更の概要.Location = New System.Drawing.Point(74, 21)
        Me.TextBox_変更計画_計画変更の概要.MaxLength = 300
        Me.TextBox_変更計画_計画変更の概要.Multiline = True
        Me.TextBox_変更計画_計画変更の概要.MultiTextWidthB = 100
        Me.TextBox_変更計画_計画変更の概要.Name = "TextBox_変更計画_計画変更の概要"
        Me.TextBox_変更計画_計画変更の概要.Size = New System.Drawing.Size(612, 46)
        Me.TextBox_変更計画_計画変更の概要.TabIndex = 1
        '
        'Label_変更計画_計画変更の概要
        '
        Me.Label_変更計画_計画変更の概要.AutoSize = True
        Me.Label_変更計画_計画変更の概要.Location = New System.Drawing.Point(16, 6)
        Me.Label_変更計画_計画変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更計画_計画変更の概要.Name = "Label_変更計画_計画変更の概要"
        Me.Label_変更計画_計画変更の概要.Size = New System.Drawing.Size(87, 12)
        Me.Label_変更計画_計画変更の概要.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更計画_計画変更の概要.TabIndex = 0
        Me.Label_変更計画_計画変更の概要.Text = "計画変更の概要"
        Me.Label_変更計画_計画変更の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_変更計画_Base適合判定通知書番号
        '
        Me.Panel_変更計画_Base適合判定通知書番号.Controls.Add(Me.Label_変更計画_適合判定通知書番号)
        Me.Panel_変更計画_Base適合判定通知書番号.Controls.Add(Me.Panel_変更計画_適合判定通知書番号)
        Me.Panel_変更計画_Base適合判定通知書番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_変更計画_Base適合判定通知書番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_変更計画_Base適合判定通知書番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_変更計画_Base適合判定通知書番号.Name = "Panel_変更計画_Base適合判定通知書番号"
        Me.Panel_変更計画_Base適合判定通知書番号.Size = New System.Drawing.Size(698, 24)
        Me.Panel_変更計画_Base適合判定通知書番号.TabIndex = 0
        '
        'Label_変更計画_適合判定通知書番号
        '
        Me.Label_変更計画_適合判定通知書番号.AutoSize = True
        Me.Label_変更計画_適合判定通知書番号.Location = New System.Drawing.Point(16, 6)
        Me.Label_変更計画_適合判定通知書番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更計画_適合判定通知書番号.Name = "Label_変更計画_適合判定通知書番号"
        Me.Label_変更計画_適合判定通知書番号.Size = New System.Drawing.Size(113, 12)
        Me.Label_変更計画_適合判定通知書番号.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更計画_適合判定通知書番号.TabIndex = 0
        Me.Label_変更計画_適合判定通知書番号.Text = "適合判定通知書番号"
        Me.Label_変更計画_適合判定通知書番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_変更計画_適合判定通知書番号
        '
        Me.Panel_変更計画_適合判定通知書番号.Controls.Add(Me.Label_変更計画_適合判定通知書番号1)
        Me.Panel_変更計画_適合判定通知書番号.Controls.Add(Me.TextBox_変更計画_適合判定通知書番号)
        Me.Panel_変更計画_適合判定通知書番号.Controls.Add(Me.Label_変更計画_適合判定通知書番号2)
        Me.Panel_変更計画_適合判定通知書番号.Location = New System.Drawing.Point(189, 0)
        Me.Panel_変更計画_適合判定通知書番号.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Panel_変更計画_適合判定通知書番号.Name = "Panel_変更計画_適合判定通知書番号"
        Me.Panel_変更計画_適合判定通知書番号.Size = New System.Drawing.Size(361, 24)
        Me.Panel_変更計画_適合判定通知書番号.TabIndex = 0
        Me.Panel_変更計画_適合判定通知書番号.WrapContents = False
        '
        'Label_変更計画_適合判定通知書番号1
        '
        Me.Label_変更計画_適合判定通知書番号1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_変更計画_適合判定通知書番号1.AutoSize = True
        Me.Label_変更計画_適合判定通知書番号1.Location = New System.Drawing.Point(0, 6)
        Me.Label_変更計画_適合判定通知書番号1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_変更計画_適合判定通知書番号1.Name = "Label_変更計画_適合判定通知書番号1"
        Me.Label_変更計画_適合判定通知書番号1.Size = New System.Drawing.Size(17, 12)
        Me.Label_変更計画_適合判定通知書番号1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更計画_適合判定通知書番号1.TabIndex = 0
        Me.Label_変更計画_適合判定通知書番号1.Text = "第"
        Me.Label_変更計画_適合判定通知書番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_変更計画_適合判定通知書番号
        '
        Me.TextBox_変更計画_適合判定通知書番号.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_変更計画_適合判定通知書番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更計画_適合判定通知書番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更計画_適合判定通知書番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更計画_適合判定通知書番号.Location = New System.Drawing.Point(20, 3)
        Me.TextBox_変更計画_適合判定通知書番号.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TextBox_変更計画_適合判定通知書番号.MaxLength = 30
        Me.TextBox_変更計画_適合判定通知書番号.MultiTextWidthB = 0
        Me.TextBox_変更計画_適合判定通知書番号.Name = "TextBox_変更計画_適合判定通知書番号"
        Me.TextBox_変更計画_適合判定通知書番号.Size = New System.Drawing.Size(185, 19)
        Me.TextBox_変更計画_適合判定通知書番号.TabIndex = 1
        '
        'Label_変更計画_適合判定通知書番号2
        '
        Me.Label_変更計画_適合判定通知書番号2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_変更計画_適合判定通知書番号2.AutoSize = True
        Me.Label_変更計画_適合判定通知書番号2.Location = New System.Drawing.Point(208, 6)
        Me.Label_変更計画_適合判定通知書番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更計画_適合判定通知書番号2.Name = "Label_変更計画_適合判定通知書番号2"
        Me.Label_変更計画_適合判定通知書番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_変更計画_適合判定通知書番号2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更計画_適合判定通知書番号2.TabIndex = 2
        Me.Label_変更計画_適合判定通知書番号2.Text = "号"
        Me.Label_変更計画_適合判定通知書番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_変更計画_適合判定通知書交付年月日
        '
        Me.Panel_変更計画_適合判定通知書交付年月日.Controls.Add(Me.Label_変更計画_適合判定通知書交付年月日)
        Me.Panel_変更計画_適合判定通知書交付年月日.Controls.Add(Me.JapaneseCalendarControl_変更計画_適合判定通知書交付年月日)
        Me.Panel_変更計画_適合判定通知書交付年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_変更計画_適合判定通知書交付年月日.Location = New System.Drawing.Point(1, 26)
        Me.Panel_変更計画_適合判定通知書交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_変更計画_適合判定通知書交付年月日.Name = "Panel_変更計画_適合判定通知書交付年月日"
        Me.Panel_変更計画_適合判定通知書交付年月日.Size = New System.Drawing.Size(698, 25)
        Me.Panel_変更計画_適合判定通知書交付年月日.TabIndex = 1
        '
        'Label_変更計画_適合判定通知書交付年月日
        '
        Me.Label_変更計画_適合判定通知書交付年月日.AutoSize = True
        Me.Label_変更計画_適合判定通知書交付年月日.Location = New System.Drawing.Point(16, 6)
        Me.Label_変更計画_適合判定通知書交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更計画_適合判定通知書交付年月日.Name = "Label_変更計画_適合判定通知書交付年月日"
        Me.Label_変更計画_適合判定通知書交付年月日.Size = New System.Drawing.Size(149, 12)
        Me.Label_変更計画_適合判定通知書交付年月日.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更計画_適合判定通知書交付年月日.TabIndex = 0
        Me.Label_変更計画_適合判定通知書交付年月日.Text = "適合判定通知書交付年月日"
        Me.Label_変更計画_適合判定通知書交付年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_変更計画_適合判定通知書交付年月日
        '
        Me.JapaneseCalendarControl_変更計画_適合判定通知書交付年月日.Location = New System.Drawing.Point(189, 4)
        Me.JapaneseCalendarControl_変更計画_適合判定通知書交付年月日.Name = "JapaneseCalendarControl_変更計画_適合判定通知書交付年月日"
        Me.JapaneseCalendarControl_変更計画_適合判定通知書交付年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_変更計画_適合判定通知書交付年月日.TabIndex = 1
        '
        'TableLayoutPanel_軽微変更
        '
        Me.TableLayoutPanel_軽微変更.AutoSize = True
        Me.TableLayoutPanel_軽微変更.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_軽微変更.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_軽微変更.ColumnCount = 1
        Me.TableLayoutPanel_軽微変更.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 695.0!))
        Me.TableLayoutPanel_軽微変更.Controls.Add(Me.Panel_軽微変更_軽微な変更の概要, 0, 3)
        Me.TableLayoutPanel_軽微変更.Controls.Add(Me.Panel_軽微変更_適合判定通知書交付者, 0, 2)
        Me.TableLayoutPanel_軽微変更.Controls.Add(Me.Panel_軽微変更_Base適合判定通知書番号, 0, 0)
        Me.TableLayoutPanel_軽微変更.Controls.Add(Me.Panel_軽微変更_適合判定通知書交付年月日, 0, 1)
        Me.TableLayoutPanel_軽微変更.Location = New System.Drawing.Point(3, 248)
        Me.TableLayoutPanel_軽微変更.Margin = New System.Windows.Forms.Padding(3, 3, 3, 13)
        Me.TableLayoutPanel_軽微変更.Name = "TableLayoutPanel_軽微変更"
        Me.TableLayoutPanel_軽微変更.RowCount = 4
        Me.TableLayoutPanel_軽微変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_軽微変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_軽微変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel_軽微変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel_軽微変更.Size = New System.Drawing.Size(697, 204)
        Me.TableLayoutPanel_軽微変更.TabIndex = 2
        '
        'Panel_軽微変更_軽微な変更の概要
        '
        Me.Panel_軽微変更_軽微な変更の概要.Controls.Add(Me.TextBox_軽微変更_軽微な変更の概要)
        Me.Panel_軽微変更_軽微な変更の概要.Controls.Add(Me.Label_軽微変更_軽微な変更の概要)
        Me.Panel_軽微変更_軽微な変更の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_軽微変更_軽微な変更の概要.Location = New System.Drawing.Point(1, 128)
        Me.Panel_軽微変更_軽微な変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_軽微変更_軽微な変更の概要.Name = "Panel_軽微変更_軽微な変更の概要"
        Me.Panel_軽微変更_軽微な変更の概要.Size = New System.Drawing.Size(695, 75)
        Me.Panel_軽微変更_軽微な変更の概要.TabIndex = 3
        '
        'TextBox_軽微変更_軽微な変更の概要
        '
        Me.TextBox_軽微変更_軽微な変更の概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_軽微変更_軽微な変更の概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_軽微変更_軽微な変更の概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_軽微変更_軽微な変更の概要.Location = New System.Drawing.Point(74, 21)
        Me.TextBox_軽微変更_軽微な変更の概要.MaxLength = 300
        Me.TextBox_軽微変更_軽微な変更の概要.Multiline = True
        Me.TextBox_軽微変更_軽微な変更の概要.MultiTextWidthB = 100
        Me.TextBox_軽微変更_軽微な変更の概要.Name = "TextBox_軽微変更_軽微な変更の概要"
        Me.TextBox_軽微変更_軽微な変更の概要.Size = New System.Drawing.Size(612, 46)
        Me.TextBox_軽微変更_軽微な変更の概要.TabIndex = 1
        '
        'Label_軽微変更_軽微な変更の概要
        '
        Me.Label_軽微変更_軽微な変更の概要.AutoSize = True
        Me.Label_軽微変更_軽微な変更の概要.Location = New System.Drawing.Point(16, 6)
        Me.Label_軽微変更_軽微な変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_軽微変更_軽微な変更の概要.Name = "Label_軽微変更_軽微な変更の概要"
        Me.Label_軽微変更_軽微な変更の概要.Size = New System.Drawing.Size(97, 12)
        Me.Label_軽微変更_軽微な変更の概要.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_軽微変更_軽微な変更の概要.TabIndex = 0
        Me.Label_軽微変更_軽微な変更の概要.Text = "軽微な変更の概要"
        Me.Label_軽微変更_軽微な変更の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_軽微変更_適合判定通知書交付者
        '
        Me.Panel_軽微変更_適合判定通知書交付者.Controls.Add(Me.LinkLabel_軽微変更_交付者について)
        Me.Panel_軽微変更_適合判定通知書交付者.Controls.Add(Me.TextBox_軽微変更_適合判定通知書交付者_代表者名)
        Me.Panel_軽微変更_適合判定通知書交付者.Controls.Add(Me.Label_軽微変更_適合判定通知書交付者)
        Me.Panel_軽微変更_適合判定通知書交付者.Controls.Add(Me.TextBox_軽微変更_適合判定通知書交付者_機関名)
        Me.Panel_軽微変更_適合判定通知書交付者.Controls.Add(Me.Label_軽微変更_適合判定通知書交付者_機関名)
        Me.Panel_軽微変更_適合判定通知書交付者.Controls.Add(Me.Label_軽微変更_適合判定通知書交付者_代表社名)
        Me.Panel_軽微変更_適合判定通知書交付者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_軽微変更_適合判定通知書交付者.Location = New System.Drawing.Point(1, 52)
        Me.Panel_軽微変更_適合判定通知書交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_軽微変更_適合判定通知書交付者.Name = "Panel_軽微変更_適合判定通知書交付者"
        Me.Panel_軽微変更_適合判定通知書交付者.Size = New System.Drawing.Size(695, 75)
        Me.Panel_軽微変更_適合判定通知書交付者.TabIndex = 2
        '
        'LinkLabel_軽微変更_交付者について
        '
        Me.LinkLabel_軽微変更_交付者について.AutoSize = True
        Me.LinkLabel_軽微変更_交付者について.Location = New System.Drawing.Point(600, 53)
        Me.LinkLabel_軽微変更_交付者について.Name = "LinkLabel_軽微変更_交付者について"
        Me.LinkLabel_軽微変更_交付者について.Size = New System.Drawing.Size(90, 12)
        Me.LinkLabel_軽微変更_交付者について.TabIndex = 5
        Me.LinkLabel_軽微変更_交付者について.TabStop = True
        Me.LinkLabel_軽微変更_交付者について.Text = "※交付者について"
        '
        'TextBox_軽微変更_適合判定通知書交付者_代表者名
        '
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名.Location = New System.Drawing.Point(189, 50)
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名.MaxLength = 100
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名.MultiTextWidthB = 0
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名.Name = "TextBox_軽微変更_適合判定通知書交付者_代表者名"
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名.Size = New System.Drawing.Size(400, 19)
        Me.TextBox_軽微変更_適合判定通知書交付者_代表者名.TabIndex = 4
        '
        'Label_軽微変更_適合判定通知書交付者
        '
        Me.Label_軽微変更_適合判定通知書交付者.AutoSize = True
        Me.Label_軽微変更_適合判定通知書交付者.Location = New System.Drawing.Point(16, 6)
        Me.Label_軽微変更_適合判定通知書交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_軽微変更_適合判定通知書交付者.Name = "Label_軽微変更_適合判定通知書交付者"
        Me.Label_軽微変更_適合判定通知書交付者.Size = New System.Drawing.Size(255, 12)
        Me.Label_軽微変更_適合判定通知書交付者.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_軽微変更_適合判定通知書交付者.TabIndex = 0
        Me.Label_軽微変更_適合判定通知書交付者.Text = "適合判定通知書又は軽微変更該当証明書交付者"
        Me.Label_軽微変更_適合判定通知書交付者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_軽微変更_適合判定通知書交付者_機関名
        '
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名.Location = New System.Drawing.Point(189, 25)
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名.MaxLength = 100
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名.MultiTextWidthB = 0
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名.Name = "TextBox_軽微変更_適合判定通知書交付者_機関名"
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名.Size = New System.Drawing.Size(498, 19)
        Me.TextBox_軽微変更_適合判定通知書交付者_機関名.TabIndex = 2
        '
        'Label_軽微変更_適合判定通知書交付者_機関名
        '
        Me.Label_軽微変更_適合判定通知書交付者_機関名.AutoSize = True
        Me.Label_軽微変更_適合判定通知書交付者_機関名.Location = New System.Drawing.Point(40, 28)
        Me.Label_軽微変更_適合判定通知書交付者_機関名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_軽微変更_適合判定通知書交付者_機関名.Name = "Label_軽微変更_適合判定通知書交付者_機関名"
        Me.Label_軽微変更_適合判定通知書交付者_機関名.Size = New System.Drawing.Size(41, 12)
        Me.Label_軽微変更_適合判定通知書交付者_機関名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_軽微変更_適合判定通知書交付者_機関名.TabIndex = 1
        Me.Label_軽微変更_適合判定通知書交付者_機関名.Text = "機関名"
        Me.Label_軽微変更_適合判定通知書交付者_機関名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_軽微変更_適合判定通知書交付者_代表社名
        '
        Me.Label_軽微変更_適合判定通知書交付者_代表社名.AutoSize = True
        Me.Label_軽微変更_適合判定通知書交付者_代表社名.Location = New System.Drawing.Point(40, 53)
        Me.Label_軽微変更_適合判定通知書交付者_代表社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_軽微変更_適合判定通知書交付者_代表社名.Name = "Label_軽微変更_適合判定通知書交付者_代表社名"
        Me.Label_軽微変更_適合判定通知書交付者_代表社名.Size = New System.Drawing.Size(53, 12)
        Me.Label_軽微変更_適合判定通知書交付者_代表社名.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_軽微変更_適合判定通知書交付者_代表社名.TabIndex = 3
        Me.Label_軽微変更_適合判定通知書交付者_代表社名.Text = "代表者名"
        Me.Label_軽微変更_適合判定通知書交付者_代表社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_軽微変更_Base適合判定通知書番号
        '
        Me.Panel_軽微変更_Base適合判定通知書番号.Controls.Add(Me.Label_軽微変更_適合判定通知書番号)
        Me.Panel_軽微変更_Base適合判定通知書番号.Controls.Add(Me.Panel_軽微変更_適合判定通知書番号)
        Me.Panel_軽微変更_Base適合判定通知書番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_軽微変更_Base適合判定通知書番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_軽微変更_Base適合判定通知書番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_軽微変更_Base適合判定通知書番号.Name = "Panel_軽微変更_Base適合判定通知書番号"
        Me.Panel_軽微変更_Base適合判定通知書番号.Size = New System.Drawing.Size(695, 24)
        Me.Panel_軽微変更_Base適合判定通知書番号.TabIndex = 0
        '
        'Label_軽微変更_適合判定通知書番号
        '
        Me.Label_軽微変更_適合判定通知書番号.AutoSize = True
        Me.Label_軽微変更_適合判定通知書番号.Location = New System.Drawing.Point(16, 6)
        Me.Label_軽微変更_適合判定通知書番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_軽微変更_適合判定通知書番号.Name = "Label_軽微変更_適合判定通知書番号"
        Me.Label_軽微変更_適合判定通知書番号.Size = New System.Drawing.Size(243, 12)
        Me.Label_軽微変更_適合判定通知書番号.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_軽微変更_適合判定通知書番号.TabIndex = 0
        Me.Label_軽微変更_適合判定通知書番号.Text = "適合判定通知書又は軽微変更該当証明書番号"
        Me.Label_軽微変更_適合判定通知書番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_軽微変更_適合判定通知書番号
        '
        Me.Panel_軽微変更_適合判定通知書番号.Controls.Add(Me.Label_軽微変更_適合判定通知書番号1)
        Me.Panel_軽微変更_適合判定通知書番号.Controls.Add(Me.TextBox_軽微変更_適合判定通知書番号)
        Me.Panel_軽微変更_適合判定通知書番号.Controls.Add(Me.Label_軽微変更_適合判定通知書番号2)
        Me.Panel_軽微変更_適合判定通知書番号.Location = New System.Drawing.Point(300, 0)
        Me.Panel_軽微変更_適合判定通知書番号.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Panel_軽微変更_適合判定通知書番号.Name = "Panel_軽微変更_適合判定通知書番号"
        Me.Panel_軽微変更_適合判定通知書番号.Size = New System.Drawing.Size(361, 24)
        Me.Panel_軽微変更_適合判定通知書番号.TabIndex = 0
        Me.Panel_軽微変更_適合判定通知書番号.WrapContents = False
        '
        'Label_軽微変更_適合判定通知書番号1
        '
        Me.Label_軽微変更_適合判定通知書番号1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_軽微変更_適合判定通知書番号1.AutoSize = True
        Me.Label_軽微変更_適合判定通知書番号1.Location = New System.Drawing.Point(0, 6)
        Me.Label_軽微変更_適合判定通知書番号1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_軽微変更_適合判定通知書番号1.Name = "Label_軽微変更_適合判定通知書番号1"
        Me.Label_軽微変更_適合判定通知書番号1.Size = New System.Drawing.Size(17, 12)
        Me.Label_軽微変更_適合判定通知書番号1.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_軽微変更_適合判定通知書番号1.TabIndex = 0
        Me.Label_軽微変更_適合判定通知書番号1.Text = "第"
        Me.Label_軽微変更_適合判定通知書番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_軽微変更_適合判定通知書番号
        '
        Me.TextBox_軽微変更_適合判定通知書番号.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_軽微変更_適合判定通知書番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_軽微変更_適合判定通知書番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_軽微変更_適合判定通知書番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_軽微変更_適合判定通知書番号.Location = New System.Drawing.Point(20, 3)
        Me.TextBox_軽微変更_適合判定通知書番号.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TextBox_軽微変更_適合判定通知書番号.MaxLength = 21
        Me.TextBox_軽微変更_適合判定通知書番号.MultiTextWidthB = 0
        Me.TextBox_軽微変更_適合判定通知書番号.Name = "TextBox_軽微変更_適合判定通知書番号"
        Me.TextBox_軽微変更_適合判定通知書番号.Size = New System.Drawing.Size(185, 19)
        Me.TextBox_軽微変更_適合判定通知書番号.TabIndex = 1
        '
        'Label_軽微変更_適合判定通知書番号2
        '
        Me.Label_軽微変更_適合判定通知書番号2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_軽微変更_適合判定通知書番号2.AutoSize = True
        Me.Label_軽微変更_適合判定通知書番号2.Location = New System.Drawing.Point(208, 6)
        Me.Label_軽微変更_適合判定通知書番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_軽微変更_適合判定通知書番号2.Name = "Label_軽微変更_適合判定通知書番号2"
        Me.Label_軽微変更_適合判定通知書番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_軽微変更_適合判定通知書番号2.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_軽微変更_適合判定通知書番号2.TabIndex = 2
        Me.Label_軽微変更_適合判定通知書番号2.Text = "号"
        Me.Label_軽微変更_適合判定通知書番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_軽微変更_適合判定通知書交付年月日
        '
        Me.Panel_軽微変更_適合判定通知書交付年月日.Controls.Add(Me.Label_軽微変更_適合判定通知書交付年月日)
        Me.Panel_軽微変更_適合判定通知書交付年月日.Controls.Add(Me.JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日)
        Me.Panel_軽微変更_適合判定通知書交付年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_軽微変更_適合判定通知書交付年月日.Location = New System.Drawing.Point(1, 26)
        Me.Panel_軽微変更_適合判定通知書交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_軽微変更_適合判定通知書交付年月日.Name = "Panel_軽微変更_適合判定通知書交付年月日"
        Me.Panel_軽微変更_適合判定通知書交付年月日.Size = New System.Drawing.Size(695, 25)
        Me.Panel_軽微変更_適合判定通知書交付年月日.TabIndex = 1
        '
        'Label_軽微変更_適合判定通知書交付年月日
        '
        Me.Label_軽微変更_適合判定通知書交付年月日.AutoSize = True
        Me.Label_軽微変更_適合判定通知書交付年月日.Location = New System.Drawing.Point(16, 6)
        Me.Label_軽微変更_適合判定通知書交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_軽微変更_適合判定通知書交付年月日.Name = "Label_軽微変更_適合判定通知書交付年月日"
        Me.Label_軽微変更_適合判定通知書交付年月日.Size = New System.Drawing.Size(279, 12)
        Me.Label_軽微変更_適合判定通知書交付年月日.Style = JALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_軽微変更_適合判定通知書交付年月日.TabIndex = 0
        Me.Label_軽微変更_適合判定通知書交付年月日.Text = "適合判定通知書又は軽微変更該当証明書交付年月日"
        Me.Label_軽微変更_適合判定通知書交付年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日
        '
        Me.JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日.Location = New System.Drawing.Point(300, 4)
        Me.JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日.Name = "JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日"
        Me.JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日.TabIndex = 1
        '
        '入力フォーム_表紙
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_第一面)
        Me.Name = "入力フォーム_表紙"
        Me.Size = New System.Drawing.Size(709, 991)
        Me.FlowLayoutPanel_第一面.ResumeLayout(False)
        Me.FlowLayoutPanel_第一面.PerformLayout()
        Me.TableLayoutPanel_申請日.ResumeLayout(False)
        Me.Panel_設計者.ResumeLayout(False)
        Me.TableLayoutPanel_設計者.ResumeLayout(False)
        Me.Panel_設計者_会社名.ResumeLayout(False)
        Me.Panel_設計者_会社名.PerformLayout()
        Me.Panel_設計者_氏名.ResumeLayout(False)
        Me.Panel_設計者_氏名.PerformLayout()
        Me.Panel_計画通知.ResumeLayout(False)
        Me.TableLayoutPanel_計画通知.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.FlowLayoutPanel_計画変更.ResumeLayout(False)
        Me.FlowLayoutPanel_計画変更.PerformLayout()
        Me.TableLayoutPanel_変更計画.ResumeLayout(False)
        Me.Panel_変更計画_適合判定通知書交付者.ResumeLayout(False)
        Me.Panel_変更計画_適合判定通知書交付者.PerformLayout()
        Me.Panel_変更計画_計画変更の概要.ResumeLayout(False)
        Me.Panel_変更計画_計画変更の概要.PerformLayout()
        Me.Panel_変更計画_Base適合判定通知書番号.ResumeLayout(False)
        Me.Panel_変更計画_Base適合判定通知書番号.PerformLayout()
        Me.Panel_変更計画_適合判定通知書番号.ResumeLayout(False)
        Me.Panel_変更計画_適合判定通知書番号.PerformLayout()
        Me.Panel_変更計画_適合判定通知書交付年月日.ResumeLayout(False)
        Me.Panel_変更計画_適合判定通知書交付年月日.PerformLayout()
        Me.TableLayoutPanel_軽微変更.ResumeLayout(False)
        Me.Panel_軽微変更_軽微な変更の概要.ResumeLayout(False)
        Me.Panel_軽微変更_軽微な変更の概要.PerformLayout()
        Me.Panel_軽微変更_適合判定通知書交付者.ResumeLayout(False)
        Me.Panel_軽微変更_適合判定通知書交付者.PerformLayout()
        Me.Panel_軽微変更_Base適合判定通知書番号.ResumeLayout(False)
        Me.Panel_軽微変更_Base適合判定通知書番号.PerformLayout()
        Me.Panel_軽微変更_適合判定通知書番号.ResumeLayout(False)
        Me.Panel_軽微変更_適合判定通知書番号.PerformLayout()
        Me.Panel_軽微変更_適合判定通知書交付年月日.ResumeLayout(False)
        Me.Panel_軽微変更_適合判定通知書交付年月日.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel_第一面 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel_申請日 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents JapaneseCalendarControl_申請日 As JALMETRO.JapaneseCalendarControl
    Friend WithEvents Label_申請日 As JALMETRO.NormalLabel
    Friend WithEvents 入力フォーム_申請者 As JALMETRO.入力フォーム_申請者
    Friend WithEvents Panel_設計者 As System.Windows.Forms.Panel
    Friend WithEvents Label_設計者 As JALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_設計者 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_設計者_氏名 As JALMETRO.NormalTextBox
    Friend WithEvents Label_設計者_氏名 As JALMETRO.NormalLabel
    Friend WithEvents Label_設計者_会社名 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_設計者_会社名 As JALMETRO.NormalTextBox
    Friend WithEvents TableLayoutPanel_変更計画 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_変更計画_適合判定通知書交付者_代表社名 As JALMETRO.NormalLabel
    Friend WithEvents Label_変更計画_適合判定通知書交付者_機関名 As JALMETRO.NormalLabel
    Friend WithEvents Label_変更計画_適合判定通知書交付年月日 As JALMETRO.NormalLabel
    Friend WithEvents Label_変更計画_適合判定通知書番号 As JALMETRO.NormalLabel
    Friend WithEvents Label_変更計画_適合判定通知書交付者 As JALMETRO.NormalLabel
    Friend WithEvents Label_計画変更 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_変更計画_適合判定通知書交付者_代表者名 As JALMETRO.NormalTextBox
    Friend WithEvents TextBox_変更計画_適合判定通知書交付者_機関名 As JALMETRO.NormalTextBox
    Friend WithEvents Panel_変更計画_適合判定通知書番号 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_変更計画_適合判定通知書番号1 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_変更計画_適合判定通知書番号 As JALMETRO.NormalTextBox
    Friend WithEvents Label_変更計画_適合判定通知書番号2 As JALMETRO.NormalLabel
    Friend WithEvents JapaneseCalendarControl_変更計画_適合判定通知書交付年月日 As JALMETRO.JapaneseCalendarControl
    Friend WithEvents Panel_変更計画_適合判定通知書交付者 As System.Windows.Forms.Panel
    Friend WithEvents Panel_設計者_会社名 As System.Windows.Forms.Panel
    Friend WithEvents Panel_設計者_氏名 As System.Windows.Forms.Panel
    Friend WithEvents Panel_変更計画_適合判定通知書交付年月日 As System.Windows.Forms.Panel
    Friend WithEvents Panel_変更計画_Base適合判定通知書番号 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel_計画変更 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel_変更計画_計画変更の概要 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_変更計画_計画変更の概要 As JALMETRO.NormalTextBox
    Friend WithEvents Label_変更計画_計画変更の概要 As JALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_軽微変更 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_軽微変更_適合判定通知書交付者 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_軽微変更_適合判定通知書交付者_代表者名 As JALMETRO.NormalTextBox
    Friend WithEvents Label_軽微変更_適合判定通知書交付者 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_軽微変更_適合判定通知書交付者_機関名 As JALMETRO.NormalTextBox
    Friend WithEvents Label_軽微変更_適合判定通知書交付者_機関名 As JALMETRO.NormalLabel
    Friend WithEvents Label_軽微変更_適合判定通知書交付者_代表社名 As JALMETRO.NormalLabel
    Friend WithEvents Panel_軽微変更_Base適合判定通知書番号 As System.Windows.Forms.Panel
    Friend WithEvents Label_軽微変更_適合判定通知書番号 As JALMETRO.NormalLabel
    Friend WithEvents Panel_軽微変更_適合判定通知書番号 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_軽微変更_適合判定通知書番号1 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_軽微変更_適合判定通知書番号 As JALMETRO.NormalTextBox
    Friend WithEvents Label_軽微変更_適合判定通知書番号2 As JALMETRO.NormalLabel
    Friend WithEvents Panel_軽微変更_適合判定通知書交付年月日 As System.Windows.Forms.Panel
    Friend WithEvents Label_軽微変更_適合判定通知書交付年月日 As JALMETRO.NormalLabel
    Friend WithEvents JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日 As JALMETRO.JapaneseCalendarControl
    Friend WithEvents LinkLabel_軽微変更_交付者について As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_変更計画_交付者について As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_軽微変更_軽微な変更の概要 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_軽微変更_軽微な変更の概要 As JALMETRO.NormalTextBox
    Friend WithEvents Label_軽微変更_軽微な変更の概要 As JALMETRO.NormalLabel
    Friend WithEvents Panel_計画通知 As System.Windows.Forms.Panel
    Friend WithEvents Label_計画通知 As JALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_計画通知 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label_計画通知_省エネ計画通知書番号 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_計画通知_省エネ計画通知書番号 As JALMETRO.NormalTextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents JapaneseCalendarControl_計画通知_省エネ計画通知年月日 As JALMETRO.JapaneseCalendarControl
    Friend WithEvents Label_計画通知_省エネ計画通知年月日 As JALMETRO.NormalLabel
    Friend WithEvents Label_計画通知_省エネ計画通知書番号_説明 As JALMETRO.NormalLabel
    Friend WithEvents Label_計画通知_省エネ計画通知年月日_説明 As JALMETRO.NormalLabel
    Friend WithEvents Label_計画通知_省エネ計画通知書番号2 As JALMETRO.NormalLabel
    Friend WithEvents Label_計画通知_省エネ計画通知書番号1 As JALMETRO.NormalLabel

End Class
