Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Partial Public Class 表紙_申請者
    Inherits GrapeCity.ActiveReports.SectionReport

    'GrapeCity.ActiveReports.SectionReport は dispose をオーバーライドして、
    'コンポーネントのリストをクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    '注記: 以下のプロシージャは GrapeCity.ActiveReports.SectionReport に必須です。
    'Microsoft Windows Forms を使用して変更できます。
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(表紙_申請者))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox_申請者_6_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_6_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_5_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_5_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_4_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_4_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_3_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_2_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_申請者氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_1_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_申請者_1_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_2_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_3_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_4_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_5_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_6_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.TextBox_申請者_6_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_6_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_5_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_5_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_4_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_4_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_3_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_3_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_2_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_2_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_申請者氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_1_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_1_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_1_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_2_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_3_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_4_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_5_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_6_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_申請者_6_会社名, Me.TextBox_申請者_6_氏名, Me.Label_印_6, Me.TextBox_申請者_5_会社名, Me.TextBox_申請者_5_氏名, Me.Label_印_5, Me.TextBox_申請者_4_会社名, Me.TextBox_申請者_4_氏名, Me.Label_印_4, Me.TextBox_申請者_3_会社名, Me.TextBox_申請者_3_氏名, Me.Label_印_3, Me.TextBox_申請者_2_会社名, Me.TextBox_申請者_2_氏名, Me.Label_印_2, Me.Label_申請者氏名, Me.TextBox_申請者_1_会社名, Me.TextBox_申請者_1_氏名, Me.Label_印_1, Me.Shape3, Me.Shape4, Me.TextBox_申請者_1_住所, Me.TextBox_申請者_2_住所, Me.TextBox_申請者_3_住所, Me.TextBox_申請者_4_住所, Me.TextBox_申請者_5_住所, Me.TextBox_申請者_6_住所})
        Me.Detail.Height = 3.149606!
        Me.Detail.Name = "Detail"
        '
        'TextBox_申請者_6_会社名
        '
        Me.TextBox_申請者_6_会社名.CanGrow = False
        Me.TextBox_申請者_6_会社名.Height = 0.1633858!
        Me.TextBox_申請者_6_会社名.Left = 1.350394!
        Me.TextBox_申請者_6_会社名.MultiLine = False
        Me.TextBox_申請者_6_会社名.Name = "TextBox_申請者_6_会社名"
        Me.TextBox_申請者_6_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_6_会社名.Text = Nothing
        Me.TextBox_申請者_6_会社名.Top = 2.794882!
        Me.TextBox_申請者_6_会社名.Visible = False
        Me.TextBox_申請者_6_会社名.Width = 6.302756!
        '
        'TextBox_申請者_6_氏名
        '
        Me.TextBox_申請者_6_氏名.CanGrow = False
        Me.TextBox_申請者_6_氏名.Height = 0.1633858!
        Me.TextBox_申請者_6_氏名.Left = 1.350394!
        Me.TextBox_申請者_6_氏名.MultiLine = False
        Me.TextBox_申請者_6_氏名.Name = "TextBox_申請者_6_氏名"
        Me.TextBox_申請者_6_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_6_氏名.Text = Nothing
        Me.TextBox_申請者_6_氏名.Top = 2.964567!
        Me.TextBox_申請者_6_氏名.Visible = False
        Me.TextBox_申請者_6_氏名.Width = 6.302756!
        '
        'Label_印_6
        '
        Me.Label_印_6.Height = 0.1999998!
        Me.Label_印_6.HyperLink = Nothing
        Me.Label_印_6.Left = 7.651968!
        Me.Label_印_6.Name = "Label_印_6"
        Me.Label_印_6.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 128"
        Me.Label_印_6.Text = "印"
        Me.Label_印_6.Top = 2.910236!
        Me.Label_印_6.Visible = False
        Me.Label_印_6.Width = 0.1968504!
        '
        'TextBox_申請者_5_会社名
        '
        Me.TextBox_申請者_5_会社名.CanGrow = False
        Me.TextBox_申請者_5_会社名.Height = 0.1633858!
        Me.TextBox_申請者_5_会社名.Left = 1.350394!
        Me.TextBox_申請者_5_会社名.MultiLine = False
        Me.TextBox_申請者_5_会社名.Name = "TextBox_申請者_5_会社名"
        Me.TextBox_申請者_5_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_5_会社名.Text = Nothing
        Me.TextBox_申請者_5_会社名.Top = 2.275197!
        Me.TextBox_申請者_5_会社名.Visible = False
        Me.TextBox_申請者_5_会社名.Width = 6.302756!
        '
        'TextBox_申請者_5_氏名
        '
        Me.TextBox_申請者_5_氏名.CanGrow = False
        Me.TextBox_申請者_5_氏名.Height = 0.1633858!
        Me.TextBox_申請者_5_氏名.Left = 1.350394!
        Me.TextBox_申請者_5_氏名.MultiLine = False
        Me.TextBox_申請者_5_氏名.Name = "TextBox_申請者_5_氏名"
        Me.TextBox_申請者_5_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_5_氏名.Text = Nothing
        Me.TextBox_申請者_5_氏名.Top = 2.425197!
        Me.TextBox_申請者_5_氏名.Visible = False
        Me.TextBox_申請者_5_氏名.Width = 6.302756!
        '
        'Label_印_5
        '
        Me.Label_印_5.Height = 0.1999998!
        Me.Label_印_5.HyperLink = Nothing
        Me.Label_印_5.Left = 7.653544!
        Me.Label_印_5.Name = "Label_印_5"
        Me.Label_印_5.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 128"
        Me.Label_印_5.Text = "印"
        Me.Label_印_5.Top = 2.404331!
        Me.Label_印_5.Visible = False
        Me.Label_印_5.Width = 0.1968504!
        '
        'TextBox_申請者_4_会社名
        '
        Me.TextBox_申請者_4_会社名.CanGrow = False
        Me.TextBox_申請者_4_会社名.Height = 0.1633858!
        Me.TextBox_申請者_4_会社名.Left = 1.350394!
        Me.TextBox_申請者_4_会社名.MultiLine = False
        Me.TextBox_申請者_4_会社名.Name = "TextBox_申請者_4_会社名"
        Me.TextBox_申請者_4_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_4_会社名.Text = Nothing
        Me.TextBox_申請者_4_会社名.Top = 1.755906!
        Me.TextBox_申請者_4_会社名.Visible = False
        Me.TextBox_申請者_4_会社名.Width = 6.302756!
        '
        'TextBox_申請者_4_氏名
        '
        Me.TextBox_申請者_4_氏名.CanGrow = False
        Me.TextBox_申請者_4_氏名.Height = 0.1633858!
        Me.TextBox_申請者_4_氏名.Left = 1.350394!
        Me.TextBox_申請者_4_氏名.MultiLine = False
        Me.TextBox_申請者_4_氏名.Name = "TextBox_申請者_4_氏名"
        Me.TextBox_申請者_4_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_4_氏名.Text = Nothing
        Me.TextBox_申請者_4_氏名.Top = 1.920866!
        Me.TextBox_申請者_4_氏名.Visible = False
        Me.TextBox_申請者_4_氏名.Width = 6.302756!
        '
        'Label_印_4
        '
        Me.Label_印_4.Height = 0.1999998!
        Me.Label_印_4.HyperLink = Nothing
        Me.Label_印_4.Left = 7.651969!
        Me.Label_印_4.Name = "Label_印_4"
        Me.Label_印_4.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 128"
        Me.Label_印_4.Text = "印"
        Me.Label_印_4.Top = 1.890551!
        Me.Label_印_4.Visible = False
        Me.Label_印_4.Width = 0.1968504!
        '
        'TextBox_申請者_3_会社名
        '
        Me.TextBox_申請者_3_会社名.CanGrow = False
        Me.TextBox_申請者_3_会社名.Height = 0.1633858!
        Me.TextBox_申請者_3_会社名.Left = 1.350394!
        Me.TextBox_申請者_3_会社名.MultiLine = False
        Me.TextBox_申請者_3_会社名.Name = "TextBox_申請者_3_会社名"
        Me.TextBox_申請者_3_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_3_会社名.Text = Nothing
        Me.TextBox_申請者_3_会社名.Top = 1.22441!
        Me.TextBox_申請者_3_会社名.Visible = False
        Me.TextBox_申請者_3_会社名.Width = 6.302756!
        '
        'TextBox_申請者_3_氏名
        '
        Me.TextBox_申請者_3_氏名.CanGrow = False
        Me.TextBox_申請者_3_氏名.Height = 0.1633858!
        Me.TextBox_申請者_3_氏名.Left = 1.350394!
        Me.TextBox_申請者_3_氏名.MultiLine = False
        Me.TextBox_申請者_3_氏名.Name = "TextBox_申請者_3_氏名"
        Me.TextBox_申請者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_3_氏名.Text = Nothing
        Me.TextBox_申請者_3_氏名.Top = 1.377953!
        Me.TextBox_申請者_3_氏名.Visible = False
        Me.TextBox_申請者_3_氏名.Width = 6.302756!
        '
        'Label_印_3
        '
        Me.Label_印_3.Height = 0.1999998!
        Me.Label_印_3.HyperLink = Nothing
        Me.Label_印_3.Left = 7.651969!
        Me.Label_印_3.Name = "Label_印_3"
        Me.Label_印_3.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 128"
        Me.Label_印_3.Text = "印"
        Me.Label_印_3.Top = 1.354331!
        Me.Label_印_3.Visible = False
        Me.Label_印_3.Width = 0.1968504!
        '
        'TextBox_申請者_2_会社名
        '
        Me.TextBox_申請者_2_会社名.CanGrow = False
        Me.TextBox_申請者_2_会社名.Height = 0.1633858!
        Me.TextBox_申請者_2_会社名.Left = 1.350394!
        Me.TextBox_申請者_2_会社名.MultiLine = False
        Me.TextBox_申請者_2_会社名.Name = "TextBox_申請者_2_会社名"
        Me.TextBox_申請者_2_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_2_会社名.Text = Nothing
        Me.TextBox_申請者_2_会社名.Top = 0.6877953!
        Me.TextBox_申請者_2_会社名.Visible = False
        Me.TextBox_申請者_2_会社名.Width = 6.302756!
        '
        'TextBox_申請者_2_氏名
        '
        Me.TextBox_申請者_2_氏名.CanGrow = False
        Me.TextBox_申請者_2_氏名.Height = 0.1633858!
        Me.TextBox_申請者_2_氏名.Left = 1.350394!
        Me.TextBox_申請者_2_氏名.MultiLine = False
        Me.TextBox_申請者_2_氏名.Name = "TextBox_申請者_2_氏名"
        Me.TextBox_申請者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_2_氏名.Text = Nothing
        Me.TextBox_申請者_2_氏名.Top = 0.8464568!
        Me.TextBox_申請者_2_氏名.Visible = False
        Me.TextBox_申請者_2_氏名.Width = 6.302756!
        '
        'Label_印_2
        '
        Me.Label_印_2.Height = 0.1999998!
        Me.Label_印_2.HyperLink = Nothing
        Me.Label_印_2.Left = 7.651969!
        Me.Label_印_2.Name = "Label_印_2"
        Me.Label_印_2.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 128"
        Me.Label_印_2.Text = "印"
        Me.Label_印_2.Top = 0.8255906!
        Me.Label_印_2.Visible = False
        Me.Label_印_2.Width = 0.1968504!
        '
        'Label_申請者氏名
        '
        Me.Label_申請者氏名.Height = 0.7086614!
        Me.Label_申請者氏名.HyperLink = Nothing
        Me.Label_申請者氏名.Left = 0.5910001!
        Me.Label_申請者氏名.LineSpacing = 1.5!
        Me.Label_申請者氏名.Name = "Label_申請者氏名"
        Me.Label_申請者氏名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_申請者氏名.Text = "提出者の住所又は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "主たる事務所の所在地" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "提出者の氏名又は名称" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "代表者の氏名"
        Me.Label_申請者氏名.Top = 0.0!
        Me.Label_申請者氏名.Width = 1.496063!
        '
        'TextBox_申請者_1_会社名
        '
        Me.TextBox_申請者_1_会社名.CanGrow = False
        Me.TextBox_申請者_1_会社名.Height = 0.1633858!
        Me.TextBox_申請者_1_会社名.Left = 1.350394!
        Me.TextBox_申請者_1_会社名.MultiLine = False
        Me.TextBox_申請者_1_会社名.Name = "TextBox_申請者_1_会社名"
        Me.TextBox_申請者_1_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_1_会社名.Text = Nothing
        Me.TextBox_申請者_1_会社名.Top = 0.1653543!
        Me.TextBox_申請者_1_会社名.Visible = False
        Me.TextBox_申請者_1_会社名.Width = 6.303!
        '
        'TextBox_申請者_1_氏名
        '
        Me.TextBox_申請者_1_氏名.CanGrow = False
        Me.TextBox_申請者_1_氏名.Height = 0.1633858!
        Me.TextBox_申請者_1_氏名.Left = 1.350394!
        Me.TextBox_申請者_1_氏名.MultiLine = False
        Me.TextBox_申請者_1_氏名.Name = "TextBox_申請者_1_氏名"
        Me.TextBox_申請者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_1_氏名.Text = Nothing
        Me.TextBox_申請者_1_氏名.Top = 0.3267716!
        Me.TextBox_申請者_1_氏名.Visible = False
        Me.TextBox_申請者_1_氏名.Width = 6.302756!
        '
        'Label_印_1
        '
        Me.Label_印_1.Height = 0.1999998!
        Me.Label_印_1.HyperLink = Nothing
        Me.Label_印_1.Left = 7.651969!
        Me.Label_印_1.Name = "Label_印_1"
        Me.Label_印_1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle;" & _
            " ddo-char-set: 128"
        Me.Label_印_1.Text = "印"
        Me.Label_印_1.Top = 0.2992126!
        Me.Label_印_1.Visible = False
        Me.Label_印_1.Width = 0.1968504!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.87441!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 2.716536!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'TextBox_申請者_1_住所
        '
        Me.TextBox_申請者_1_住所.CanGrow = False
        Me.TextBox_申請者_1_住所.Height = 0.1633858!
        Me.TextBox_申請者_1_住所.Left = 1.350394!
        Me.TextBox_申請者_1_住所.MultiLine = False
        Me.TextBox_申請者_1_住所.Name = "TextBox_申請者_1_住所"
        Me.TextBox_申請者_1_住所.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_1_住所.Text = Nothing
        Me.TextBox_申請者_1_住所.Top = 0.0!
        Me.TextBox_申請者_1_住所.Visible = False
        Me.TextBox_申請者_1_住所.Width = 6.303!
        '
        'TextBox_申請者_2_住所
        '
        Me.TextBox_申請者_2_住所.CanGrow = False
        Me.TextBox_申請者_2_住所.Height = 0.1633858!
        Me.TextBox_申請者_2_住所.Left = 1.350394!
        Me.TextBox_申請者_2_住所.MultiLine = False
        Me.TextBox_申請者_2_住所.Name = "TextBox_申請者_2_住所"
        Me.TextBox_申請者_2_住所.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_2_住所.Text = Nothing
        Me.TextBox_申請者_2_住所.Top = 0.5244095!
        Me.TextBox_申請者_2_住所.Visible = False
        Me.TextBox_申請者_2_住所.Width = 6.302756!
        '
        'TextBox_申請者_3_住所
        '
        Me.TextBox_申請者_3_住所.CanGrow = False
        Me.TextBox_申請者_3_住所.Height = 0.1633858!
        Me.TextBox_申請者_3_住所.Left = 1.350394!
        Me.TextBox_申請者_3_住所.MultiLine = False
        Me.TextBox_申請者_3_住所.Name = "TextBox_申請者_3_住所"
        Me.TextBox_申請者_3_住所.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_3_住所.Text = Nothing
        Me.TextBox_申請者_3_住所.Top = 1.061024!
        Me.TextBox_申請者_3_住所.Visible = False
        Me.TextBox_申請者_3_住所.Width = 6.302756!
        '
        'TextBox_申請者_4_住所
        '
        Me.TextBox_申請者_4_住所.CanGrow = False
        Me.TextBox_申請者_4_住所.Height = 0.1633858!
        Me.TextBox_申請者_4_住所.Left = 1.350394!
        Me.TextBox_申請者_4_住所.MultiLine = False
        Me.TextBox_申請者_4_住所.Name = "TextBox_申請者_4_住所"
        Me.TextBox_申請者_4_住所.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_4_住所.Text = Nothing
        Me.TextBox_申請者_4_住所.Top = 1.59252!
        Me.TextBox_申請者_4_住所.Visible = False
        Me.TextBox_申請者_4_住所.Width = 6.302756!
        '
        'TextBox_申請者_5_住所
        '
        Me.TextBox_申請者_5_住所.CanGrow = False
        Me.TextBox_申請者_5_住所.Height = 0.1633858!
        Me.TextBox_申請者_5_住所.Left = 1.350394!
        Me.TextBox_申請者_5_住所.MultiLine = False
        Me.TextBox_申請者_5_住所.Name = "TextBox_申請者_5_住所"
        Me.TextBox_申請者_5_住所.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_5_住所.Text = Nothing
        Me.TextBox_申請者_5_住所.Top = 2.114174!
        Me.TextBox_申請者_5_住所.Visible = False
        Me.TextBox_申請者_5_住所.Width = 6.302756!
        '
        'TextBox_申請者_6_住所
        '
        Me.TextBox_申請者_6_住所.CanGrow = False
        Me.TextBox_申請者_6_住所.Height = 0.1633858!
        Me.TextBox_申請者_6_住所.Left = 1.350394!
        Me.TextBox_申請者_6_住所.MultiLine = False
        Me.TextBox_申請者_6_住所.Name = "TextBox_申請者_6_住所"
        Me.TextBox_申請者_6_住所.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_6_住所.Text = Nothing
        Me.TextBox_申請者_6_住所.Top = 2.631496!
        Me.TextBox_申請者_6_住所.Visible = False
        Me.TextBox_申請者_6_住所.Width = 6.302756!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        '表紙_申請者
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.268111!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; co" & _
            "lor: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_申請者_6_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_6_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_5_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_5_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_4_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_4_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_3_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_3_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_2_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_2_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_申請者氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_1_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_1_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_1_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_2_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_3_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_4_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_5_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_6_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents TextBox_申請者_6_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_6_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_5_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_5_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_4_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_4_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_3_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_2_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_1_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox_申請者_1_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_2_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_3_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_4_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_5_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_6_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_申請者氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
