Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 計画書_別紙_その他の設計者
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents TextBox_作成した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_登録先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_登録先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label245 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_バージョン As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_別紙_その他の設計者))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_作成した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label246 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox_バージョン = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.TextBox_作成した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2, Me.TextBox_作成した設計図書, Me.TextBox_電話番号, Me.TextBox_所在地, Me.TextBox_郵便番号, Me.TextBox_建築士事務所名_事務所名, Me.TextBox_資格_登録先, Me.TextBox_資格_登録番号, Me.TextBox_建築士事務所名_登録先, Me.TextBox_建築士事務所名_登録番号, Me.TextBox_氏名, Me.TextBox_資格_種別, Me.TextBox_建築士事務所名_種別, Me.Label40, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label245, Me.Label246, Me.Label43, Me.Label16, Me.Label41, Me.Label44, Me.Label45, Me.Label14, Me.Label18, Me.Label42, Me.Label17, Me.Label15})
        Me.Detail.Height = 1.656814!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.566536!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 1.566536!
        Me.Line2.Y2 = 1.566536!
        '
        'TextBox_作成した設計図書
        '
        Me.TextBox_作成した設計図書.CanGrow = False
        Me.TextBox_作成した設計図書.DataField = "作成した設計図書"
        Me.TextBox_作成した設計図書.Height = 0.253937!
        Me.TextBox_作成した設計図書.Left = 2.75315!
        Me.TextBox_作成した設計図書.Name = "TextBox_作成した設計図書"
        Me.TextBox_作成した設計図書.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_作成した設計図書.Text = Nothing
        Me.TextBox_作成した設計図書.Top = 1.206693!
        Me.TextBox_作成した設計図書.Width = 5.120866!
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.CanGrow = False
        Me.TextBox_電話番号.DataField = "電話番号"
        Me.TextBox_電話番号.Height = 0.16!
        Me.TextBox_電話番号.Left = 2.033858!
        Me.TextBox_電話番号.MultiLine = False
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_電話番号.Text = Nothing
        Me.TextBox_電話番号.Top = 1.04685!
        Me.TextBox_電話番号.Width = 5.609843!
        '
        'TextBox_所在地
        '
        Me.TextBox_所在地.CanGrow = False
        Me.TextBox_所在地.Height = 0.253937!
        Me.TextBox_所在地.Left = 2.033858!
        Me.TextBox_所在地.Name = "TextBox_所在地"
        Me.TextBox_所在地.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_所在地.Text = Nothing
        Me.TextBox_所在地.Top = 0.7929139!
        Me.TextBox_所在地.Width = 5.609843!
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.CanGrow = False
        Me.TextBox_郵便番号.DataField = "郵便番号"
        Me.TextBox_郵便番号.Height = 0.16!
        Me.TextBox_郵便番号.Left = 2.033858!
        Me.TextBox_郵便番号.MultiLine = False
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_郵便番号.Text = Nothing
        Me.TextBox_郵便番号.Top = 0.6393706!
        Me.TextBox_郵便番号.Width = 5.609843!
        '
        'TextBox_建築士事務所名_事務所名
        '
        Me.TextBox_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_建築士事務所名_事務所名.DataField = "建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Height = 0.16!
        Me.TextBox_建築士事務所名_事務所名.Left = 2.033858!
        Me.TextBox_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_建築士事務所名_事務所名.Name = "TextBox_建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_建築士事務所名_事務所名.Top = 0.4795281!
        Me.TextBox_建築士事務所名_事務所名.Width = 5.858661!
        '
        'TextBox_資格_登録先
        '
        Me.TextBox_資格_登録先.CanGrow = False
        Me.TextBox_資格_登録先.DataField = "資格_登録先"
        Me.TextBox_資格_登録先.Height = 0.16!
        Me.TextBox_資格_登録先.Left = 4.125876!
        Me.TextBox_資格_登録先.MultiLine = False
        Me.TextBox_資格_登録先.Name = "TextBox_資格_登録先"
        Me.TextBox_資格_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資格_登録先.Text = Nothing
        Me.TextBox_資格_登録先.Top = 0!
        Me.TextBox_資格_登録先.Width = 0.8649602!
        '
        'TextBox_資格_登録番号
        '
        Me.TextBox_資格_登録番号.CanGrow = False
        Me.TextBox_資格_登録番号.DataField = "資格_登録番号"
        Me.TextBox_資格_登録番号.Height = 0.16!
        Me.TextBox_資格_登録番号.Left = 5.568789!
        Me.TextBox_資格_登録番号.MultiLine = False
        Me.TextBox_資格_登録番号.Name = "TextBox_資格_登録番号"
        Me.TextBox_資格_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資格_登録番号.Text = Nothing
        Me.TextBox_資格_登録番号.Top = 0!
        Me.TextBox_資格_登録番号.Width = 1.344094!
        '
        'TextBox_建築士事務所名_登録先
        '
        Me.TextBox_建築士事務所名_登録先.CanGrow = False
        Me.TextBox_建築士事務所名_登録先.DataField = "建築士事務所名_登録先"
        Me.TextBox_建築士事務所名_登録先.Height = 0.16!
        Me.TextBox_建築士事務所名_登録先.Left = 4.125876!
        Me.TextBox_建築士事務所名_登録先.MultiLine = False
        Me.TextBox_建築士事務所名_登録先.Name = "TextBox_建築士事務所名_登録先"
        Me.TextBox_建築士事務所名_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_登録先.Text = Nothing
        Me.TextBox_建築士事務所名_登録先.Top = 0.3196768!
        Me.TextBox_建築士事務所名_登録先.Width = 0.6350392!
        '
        'TextBox_建築士事務所名_登録番号
        '
        Me.TextBox_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_建築士事務所名_登録番号.DataField = "建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Height = 0.16!
        Me.TextBox_建築士事務所名_登録番号.Left = 5.568789!
        Me.TextBox_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_建築士事務所名_登録番号.Name = "TextBox_建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_建築士事務所名_登録番号.Top = 0.3196768!
        Me.TextBox_建築士事務所名_登録番号.Width = 1.344094!
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.DataField = "氏名"
        Me.TextBox_氏名.Height = 0.16!
        Me.TextBox_氏名.Left = 2.033858!
        Me.TextBox_氏名.MultiLine = False
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.1598426!
        Me.TextBox_氏名.Width = 5.858661!
        '
        'TextBox_資格_種別
        '
        Me.TextBox_資格_種別.CanGrow = False
        Me.TextBox_資格_種別.DataField = "資格_種別"
        Me.TextBox_資格_種別.Height = 0.16!
        Me.TextBox_資格_種別.Left = 2.233749!
        Me.TextBox_資格_種別.MultiLine = False
        Me.TextBox_資格_種別.Name = "TextBox_資格_種別"
        Me.TextBox_資格_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資格_種別.Text = Nothing
        Me.TextBox_資格_種別.Top = 0!
        Me.TextBox_資格_種別.Width = 0.4681103!
        '
        'TextBox_建築士事務所名_種別
        '
        Me.TextBox_建築士事務所名_種別.CanGrow = False
        Me.TextBox_建築士事務所名_種別.DataField = "建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Height = 0.16!
        Me.TextBox_建築士事務所名_種別.Left = 2.233749!
        Me.TextBox_建築士事務所名_種別.MultiLine = False
        Me.TextBox_建築士事務所名_種別.Name = "TextBox_建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_種別.Text = Nothing
        Me.TextBox_建築士事務所名_種別.Top = 0.3196768!
        Me.TextBox_建築士事務所名_種別.Width = 0.4681103!
        '
        'Label40
        '
        Me.Label40.Height = 0.1599998!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.8385828!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label40.Text = "【ト.作成した設計図書】"
        Me.Label40.Top = 1.206836!
        Me.Label40.Width = 1.78!
        '
        'Label34
        '
        Me.Label34.Height = 0.1599989!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.8385828!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label34.Text = "【へ.電話番号】"
        Me.Label34.Top = 1.04685!
        Me.Label34.Width = 1.031913!
        '
        'Label35
        '
        Me.Label35.Height = 0.1599991!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.8385828!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "【ロ.氏名】"
        Me.Label35.Top = 0.159686!
        Me.Label35.Width = 0.855!
        '
        'Label36
        '
        Me.Label36.Height = 0.1599989!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.8385828!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = "【ハ.建築士事務所名】"
        Me.Label36.Top = 0.3196851!
        Me.Label36.Width = 1.307086!
        '
        'Label37
        '
        Me.Label37.Height = 0.1599989!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.8385828!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label37.Text = "【ニ.郵便番号】"
        Me.Label37.Top = 0.6397638!
        Me.Label37.Width = 1.031913!
        '
        'Label38
        '
        Me.Label38.Height = 0.1599989!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.8385828!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = "【ホ.所在地】"
        Me.Label38.Top = 0.7929134!
        Me.Label38.Width = 0.8549993!
        '
        'Label39
        '
        Me.Label39.Height = 0.1599989!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.8385828!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label39.Text = "【イ.資格】"
        Me.Label39.Top = 0!
        Me.Label39.Width = 0.855!
        '
        'Label245
        '
        Me.Label245.Height = 0.16!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 2.033858!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label245.Text = "（"
        Me.Label245.Top = 8.773804E-05!
        Me.Label245.Width = 0.2!
        '
        'Label246
        '
        Me.Label246.Height = 0.16!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 2.033858!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label246.Text = "（"
        Me.Label246.Top = 0.3196856!
        Me.Label246.Width = 0.2!
        '
        'Label43
        '
        Me.Label43.Height = 0.1599991!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 2.70186!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label43.Text = "）建築士事務所"
        Me.Label43.Top = 0.3196768!
        Me.Label43.Width = 1.224!
        '
        'Label16
        '
        Me.Label16.Height = 0.1599991!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.70186!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "）建築士"
        Me.Label16.Top = 8.773804E-05!
        Me.Label16.Width = 1.224!
        '
        'Label41
        '
        Me.Label41.Height = 0.1599991!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.925859!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label41.Text = "（"
        Me.Label41.Top = 8.773804E-05!
        Me.Label41.Width = 0.1999998!
        '
        'Label44
        '
        Me.Label44.Height = 0.1599991!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.925859!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label44.Text = "（"
        Me.Label44.Top = 0.3196768!
        Me.Label44.Width = 0.2!
        '
        'Label45
        '
        Me.Label45.Height = 0.1599991!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 4.76086!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label45.Text = "）"
        Me.Label45.Top = 0.3196689!
        Me.Label45.Width = 0.1420012!
        '
        'Label14
        '
        Me.Label14.Height = 0.1599998!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.902859!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label14.Text = "知事登録第"
        Me.Label14.Top = 0.3196856!
        Me.Label14.Width = 0.6659985!
        '
        'Label18
        '
        Me.Label18.Height = 0.1599998!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.151859!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label18.Text = "登録第"
        Me.Label18.Top = 8.773804E-05!
        Me.Label18.Width = 0.4169993!
        '
        'Label42
        '
        Me.Label42.Height = 0.1599991!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.99086!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label42.Text = "）"
        Me.Label42.Top = 8.773804E-05!
        Me.Label42.Width = 0.1610003!
        '
        'Label17
        '
        Me.Label17.Height = 0.1599991!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 6.912858!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "号"
        Me.Label17.Top = 8.773804E-05!
        Me.Label17.Width = 0.1989999!
        '
        'Label15
        '
        Me.Label15.Height = 0.1599991!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 6.912858!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label15.Text = "号"
        Me.Label15.Top = 0.3196689!
        Me.Label15.Width = 0.1989999!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label1, Me.TextBox_バージョン})
        Me.PageHeader.Height = 0.5610236!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Label1
        '
        Me.Label1.Height = 0.1653543!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.874016!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8.4pt; text-align: right; vertical-align: bottom; ddo-char-set: 128"
        Me.Label1.Text = "別紙"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 1.0!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.05236221!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.05236221!
        Me.Line1.Y2 = 0.05236221!
        '
        'Label2
        '
        Me.Label2.Height = 0.1598425!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "【３.設計者】"
        Me.Label2.Top = 0.1043307!
        Me.Label2.Width = 0.8051181!
        '
        'Label8
        '
        Me.Label8.Height = 0.146!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.7598425!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "（その他の設計者）"
        Me.Label8.Top = 0.2685039!
        Me.Label8.Width = 1.771!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937008!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label2, Me.Label8})
        Me.GroupHeader1.Height = 0.5180176!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'TextBox_バージョン
        '
        Me.TextBox_バージョン.CanGrow = False
        Me.TextBox_バージョン.Height = 0.1968504!
        Me.TextBox_バージョン.Left = 5.905512!
        Me.TextBox_バージョン.MultiLine = False
        Me.TextBox_バージョン.Name = "TextBox_バージョン"
        Me.TextBox_バージョン.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: bottom; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox_バージョン.Text = Nothing
        Me.TextBox_バージョン.Top = 0.1968504!
        Me.TextBox_バージョン.Width = 1.968504!
        '
        '計画書_別紙_その他の設計者
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.267717!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; font-size: 10.5pt; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_作成した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
