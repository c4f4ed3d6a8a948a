Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 委任状
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です。
    'ActiveReports デザイナーにて変更することができます。
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(委任状))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の名称 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_敷地の地名地番 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任先_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任先_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任先_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任者_委任者_1_日付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任者_委任者_1_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_1_住所 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_委任者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任者_委任者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_1_印 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任状_記載内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任者_委任者_2_日付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任者_委任者_2_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_2_住所 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_委任者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任者_委任者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_2_印 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任者_委任者_3_日付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任者_委任者_3_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_3_住所 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_委任者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任者_委任者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_3_印 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_軽微変更該当証明申請業務 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_計画書に関する手続き = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他_業務内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_バージョン = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_敷地の地名地番, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任先_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任先_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任先_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_1_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_1_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_1_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_1_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_1_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_1_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任状_記載内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_2_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_2_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_2_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_2_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_2_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_2_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_3_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_3_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_3_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_3_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_3_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_3_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_軽微変更該当証明申請業務, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_計画書に関する手続き, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他_業務内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label14, Me.Label13, Me.Label1, Me.Label4, Me.Label6, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label15, Me.TextBox_建築物の名称, Me.TextBox_敷地の地名地番, Me.TextBox_委任先_氏名, Me.TextBox_委任先_会社名, Me.TextBox_委任先_住所, Me.TextBox_委任者_委任者_1_日付, Me.TextBox_委任者_委任者_1_住所, Me.Label_委任者_1_住所, Me.Label_委任者_1_氏名, Me.TextBox_委任者_委任者_1_氏名, Me.Label_委任者_1_印, Me.TextBox_委任状_記載内容, Me.TextBox_委任者_委任者_2_日付, Me.TextBox_委任者_委任者_2_住所, Me.Label_委任者_2_住所, Me.Label_委任者_2_氏名, Me.TextBox_委任者_委任者_2_氏名, Me.Label_委任者_2_印, Me.TextBox_委任者_委任者_3_日付, Me.TextBox_委任者_委任者_3_住所, Me.Label_委任者_3_住所, Me.Label_委任者_3_氏名, Me.TextBox_委任者_委任者_3_氏名, Me.Label_委任者_3_印, Me.Label2, Me.Label3, Me.TextBox_その他, Me.TextBox_軽微変更該当証明申請業務, Me.TextBox_計画書に関する手続き, Me.Label5, Me.Label7, Me.Label12, Me.TextBox_その他_業務内容, Me.TextBox1, Me.TextBox_バージョン})
        Me.Detail.Height = 11.69!
        Me.Detail.Name = "Detail"
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.8283464!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.226378!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = ""
        Me.Label14.Text = ""
        Me.Label14.Top = 3.692914!
        Me.Label14.Width = 5.270079!
        '
        'Label13
        '
        Me.Label13.Height = 0.2!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 7.362188!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 11pt"
        Me.Label13.Text = "）"
        Me.Label13.Top = 4.176377!
        Me.Label13.Width = 0.1023622!
        '
        'Label1
        '
        Me.Label1.CharacterSpacing = 3.0!
        Me.Label1.Height = 0.283!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "委任状　兼　同意書"
        Me.Label1.Top = 0.8905513!
        Me.Label1.Width = 8.240001!
        '
        'Label4
        '
        Me.Label4.Height = 0.2000001!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; ddo-char-set: 128"
        Me.Label4.Text = "記"
        Me.Label4.Top = 3.307086!
        Me.Label4.Width = 8.24!
        '
        'Label6
        '
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.CharacterSpacing = 1.0!
        Me.Label6.Height = 0.3603225!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.226378!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middl" & _
    "e; ddo-char-set: 128"
        Me.Label6.Text = "（会社名）"
        Me.Label6.Top = 6.219686!
        Me.Label6.Width = 1.196047!
        '
        'Label8
        '
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.CharacterSpacing = 1.0!
        Me.Label8.Height = 0.4901572!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.8342519!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middl" & _
    "e; ddo-char-set: 128"
        Me.Label8.Text = "建築物の名称"
        Me.Label8.Top = 4.52126!
        Me.Label8.Width = 1.392!
        '
        'Label9
        '
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.CharacterSpacing = 1.0!
        Me.Label9.Height = 0.8370082!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.8342519!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middl" & _
    "e; ddo-char-set: 128"
        Me.Label9.Text = "敷地の地名地番"
        Me.Label9.Top = 5.011417!
        Me.Label9.Width = 1.392!
        '
        'Label10
        '
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.CharacterSpacing = 1.0!
        Me.Label10.Height = 0.3602362!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.226378!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middl" & _
    "e; ddo-char-set: 128"
        Me.Label10.Text = "（氏　名）"
        Me.Label10.Top = 5.848425!
        Me.Label10.Width = 1.196047!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.CharacterSpacing = 1.0!
        Me.Label11.Height = 0.8370082!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.226378!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middl" & _
    "e; ddo-char-set: 128"
        Me.Label11.Text = "（住　所）"
        Me.Label11.Top = 6.579921!
        Me.Label11.Width = 1.196047!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.CharacterSpacing = 1.0!
        Me.Label15.Height = 1.568393!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.8342519!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middl" & _
    "e; white-space: nowrap; ddo-char-set: 128; ddo-wrap-mode: nowrap"
        Me.Label15.Text = "委任先"
        Me.Label15.Top = 5.848425!
        Me.Label15.Width = 1.392!
        '
        'TextBox_建築物の名称
        '
        Me.TextBox_建築物の名称.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_建築物の名称.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_建築物の名称.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_建築物の名称.CanGrow = False
        Me.TextBox_建築物の名称.DataField = "建築物の名称"
        Me.TextBox_建築物の名称.Height = 0.4901572!
        Me.TextBox_建築物の名称.Left = 2.226378!
        Me.TextBox_建築物の名称.Name = "TextBox_建築物の名称"
        Me.TextBox_建築物の名称.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit" & _
    "; ddo-char-set: 128"
        Me.TextBox_建築物の名称.Text = Nothing
        Me.TextBox_建築物の名称.Top = 4.52126!
        Me.TextBox_建築物の名称.Width = 5.27!
        '
        'TextBox_敷地の地名地番
        '
        Me.TextBox_敷地の地名地番.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_敷地の地名地番.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_敷地の地名地番.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_敷地の地名地番.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_敷地の地名地番.CanGrow = False
        Me.TextBox_敷地の地名地番.DataField = "敷地の地名地番"
        Me.TextBox_敷地の地名地番.Height = 0.8370082!
        Me.TextBox_敷地の地名地番.Left = 2.226378!
        Me.TextBox_敷地の地名地番.Name = "TextBox_敷地の地名地番"
        Me.TextBox_敷地の地名地番.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit" & _
    "; ddo-char-set: 128"
        Me.TextBox_敷地の地名地番.Text = Nothing
        Me.TextBox_敷地の地名地番.Top = 5.011417!
        Me.TextBox_敷地の地名地番.Width = 5.27!
        '
        'TextBox_委任先_氏名
        '
        Me.TextBox_委任先_氏名.Border.BottomColor = System.Drawing.Color.LightGray
        Me.TextBox_委任先_氏名.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_氏名.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_氏名.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_氏名.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_氏名.CanGrow = False
        Me.TextBox_委任先_氏名.DataField = "委任先/氏名"
        Me.TextBox_委任先_氏名.Height = 0.3602362!
        Me.TextBox_委任先_氏名.Left = 3.424016!
        Me.TextBox_委任先_氏名.Name = "TextBox_委任先_氏名"
        Me.TextBox_委任先_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit" & _
    "; ddo-char-set: 128"
        Me.TextBox_委任先_氏名.Text = Nothing
        Me.TextBox_委任先_氏名.Top = 5.848425!
        Me.TextBox_委任先_氏名.Width = 4.073953!
        '
        'TextBox_委任先_会社名
        '
        Me.TextBox_委任先_会社名.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_会社名.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_会社名.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_会社名.CanGrow = False
        Me.TextBox_委任先_会社名.DataField = "委任先/会社名"
        Me.TextBox_委任先_会社名.Height = 0.3603225!
        Me.TextBox_委任先_会社名.Left = 3.424016!
        Me.TextBox_委任先_会社名.Name = "TextBox_委任先_会社名"
        Me.TextBox_委任先_会社名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit" & _
    "; ddo-char-set: 128"
        Me.TextBox_委任先_会社名.Text = Nothing
        Me.TextBox_委任先_会社名.Top = 6.219686!
        Me.TextBox_委任先_会社名.Width = 4.073954!
        '
        'TextBox_委任先_住所
        '
        Me.TextBox_委任先_住所.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_住所.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_住所.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_住所.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_住所.CanGrow = False
        Me.TextBox_委任先_住所.DataField = "委任先/住所"
        Me.TextBox_委任先_住所.Height = 0.8370082!
        Me.TextBox_委任先_住所.Left = 3.424016!
        Me.TextBox_委任先_住所.Name = "TextBox_委任先_住所"
        Me.TextBox_委任先_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit" & _
    "; ddo-char-set: 128"
        Me.TextBox_委任先_住所.Text = Nothing
        Me.TextBox_委任先_住所.Top = 6.579922!
        Me.TextBox_委任先_住所.Width = 4.074016!
        '
        'TextBox_委任者_委任者_1_日付
        '
        Me.TextBox_委任者_委任者_1_日付.CanGrow = False
        Me.TextBox_委任者_委任者_1_日付.Height = 0.2!
        Me.TextBox_委任者_委任者_1_日付.Left = 0.906!
        Me.TextBox_委任者_委任者_1_日付.MultiLine = False
        Me.TextBox_委任者_委任者_1_日付.Name = "TextBox_委任者_委任者_1_日付"
        Me.TextBox_委任者_委任者_1_日付.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; " & _
    "white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_1_日付.Text = Nothing
        Me.TextBox_委任者_委任者_1_日付.Top = 7.522866!
        Me.TextBox_委任者_委任者_1_日付.Visible = False
        Me.TextBox_委任者_委任者_1_日付.Width = 2.221!
        '
        'TextBox_委任者_委任者_1_住所
        '
        Me.TextBox_委任者_委任者_1_住所.CanGrow = False
        Me.TextBox_委任者_委任者_1_住所.Height = 0.4749999!
        Me.TextBox_委任者_委任者_1_住所.Left = 2.006299!
        Me.TextBox_委任者_委任者_1_住所.Name = "TextBox_委任者_委任者_1_住所"
        Me.TextBox_委任者_委任者_1_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; whit" & _
    "e-space: inherit; ddo-char-set: 128; ddo-wrap-mode: inherit"
        Me.TextBox_委任者_委任者_1_住所.Text = Nothing
        Me.TextBox_委任者_委任者_1_住所.Top = 7.838977!
        Me.TextBox_委任者_委任者_1_住所.Visible = False
        Me.TextBox_委任者_委任者_1_住所.Width = 5.236221!
        '
        'Label_委任者_1_住所
        '
        Me.Label_委任者_1_住所.Height = 0.2000003!
        Me.Label_委任者_1_住所.HyperLink = Nothing
        Me.Label_委任者_1_住所.Left = 1.446457!
        Me.Label_委任者_1_住所.Name = "Label_委任者_1_住所"
        Me.Label_委任者_1_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle;" & _
    " ddo-char-set: 128"
        Me.Label_委任者_1_住所.Text = "住　所"
        Me.Label_委任者_1_住所.Top = 7.838977!
        Me.Label_委任者_1_住所.Visible = False
        Me.Label_委任者_1_住所.Width = 0.5600002!
        '
        'Label_委任者_1_氏名
        '
        Me.Label_委任者_1_氏名.Height = 0.2000003!
        Me.Label_委任者_1_氏名.HyperLink = Nothing
        Me.Label_委任者_1_氏名.Left = 1.446457!
        Me.Label_委任者_1_氏名.Name = "Label_委任者_1_氏名"
        Me.Label_委任者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle;" & _
    " ddo-char-set: 128"
        Me.Label_委任者_1_氏名.Text = "氏　名"
        Me.Label_委任者_1_氏名.Top = 8.313812!
        Me.Label_委任者_1_氏名.Visible = False
        Me.Label_委任者_1_氏名.Width = 0.5600002!
        '
        'TextBox_委任者_委任者_1_氏名
        '
        Me.TextBox_委任者_委任者_1_氏名.CanGrow = False
        Me.TextBox_委任者_委任者_1_氏名.Height = 0.4749999!
        Me.TextBox_委任者_委任者_1_氏名.Left = 2.006299!
        Me.TextBox_委任者_委任者_1_氏名.Name = "TextBox_委任者_委任者_1_氏名"
        Me.TextBox_委任者_委任者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; whit" & _
    "e-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_1_氏名.Text = Nothing
        Me.TextBox_委任者_委任者_1_氏名.Top = 8.313868!
        Me.TextBox_委任者_委任者_1_氏名.Visible = False
        Me.TextBox_委任者_委任者_1_氏名.Width = 5.236221!
        '
        'Label_委任者_1_印
        '
        Me.Label_委任者_1_印.Height = 0.2!
        Me.Label_委任者_1_印.HyperLink = Nothing
        Me.Label_委任者_1_印.Left = 7.24252!
        Me.Label_委任者_1_印.Name = "Label_委任者_1_印"
        Me.Label_委任者_1_印.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; " & _
    "ddo-char-set: 128"
        Me.Label_委任者_1_印.Text = "印"
        Me.Label_委任者_1_印.Top = 8.588977!
        Me.Label_委任者_1_印.Visible = False
        Me.Label_委任者_1_印.Width = 0.2!
        '
        'TextBox_委任状_記載内容
        '
        Me.TextBox_委任状_記載内容.CanGrow = False
        Me.TextBox_委任状_記載内容.Height = 0.4!
        Me.TextBox_委任状_記載内容.Left = 0.9059056!
        Me.TextBox_委任状_記載内容.LineSpacing = 2.0!
        Me.TextBox_委任状_記載内容.Name = "TextBox_委任状_記載内容"
        Me.TextBox_委任状_記載内容.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: justify; vertical-align: midd" & _
    "le; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任状_記載内容.Text = "　私は下記の者を代理人と定め、サンプル審査株式会社に対する建築物エネルギー消費性能適合性判定に関" & _
    "する手続き及び交付される文書の受領の権限を委任します。"
        Me.TextBox_委任状_記載内容.Top = 1.777166!
        Me.TextBox_委任状_記載内容.Width = 6.334252!
        '
        'TextBox_委任者_委任者_2_日付
        '
        Me.TextBox_委任者_委任者_2_日付.CanGrow = False
        Me.TextBox_委任者_委任者_2_日付.Height = 0.2!
        Me.TextBox_委任者_委任者_2_日付.Left = 0.906!
        Me.TextBox_委任者_委任者_2_日付.MultiLine = False
        Me.TextBox_委任者_委任者_2_日付.Name = "TextBox_委任者_委任者_2_日付"
        Me.TextBox_委任者_委任者_2_日付.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; " & _
    "white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_2_日付.Text = Nothing
        Me.TextBox_委任者_委任者_2_日付.Top = 8.859095!
        Me.TextBox_委任者_委任者_2_日付.Width = 2.221!
        '
        'TextBox_委任者_委任者_2_住所
        '
        Me.TextBox_委任者_委任者_2_住所.CanGrow = False
        Me.TextBox_委任者_委任者_2_住所.Height = 0.4749999!
        Me.TextBox_委任者_委任者_2_住所.Left = 2.006299!
        Me.TextBox_委任者_委任者_2_住所.Name = "TextBox_委任者_委任者_2_住所"
        Me.TextBox_委任者_委任者_2_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; whit" & _
    "e-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_2_住所.Text = Nothing
        Me.TextBox_委任者_委任者_2_住所.Top = 9.173096!
        Me.TextBox_委任者_委任者_2_住所.Width = 5.236221!
        '
        'Label_委任者_2_住所
        '
        Me.Label_委任者_2_住所.Height = 0.2000003!
        Me.Label_委任者_2_住所.HyperLink = Nothing
        Me.Label_委任者_2_住所.Left = 1.446457!
        Me.Label_委任者_2_住所.Name = "Label_委任者_2_住所"
        Me.Label_委任者_2_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle;" & _
    " ddo-char-set: 128"
        Me.Label_委任者_2_住所.Text = "住　所"
        Me.Label_委任者_2_住所.Top = 9.173096!
        Me.Label_委任者_2_住所.Width = 0.5600002!
        '
        'Label_委任者_2_氏名
        '
        Me.Label_委任者_2_氏名.Height = 0.2000003!
        Me.Label_委任者_2_氏名.HyperLink = Nothing
        Me.Label_委任者_2_氏名.Left = 1.446457!
        Me.Label_委任者_2_氏名.Name = "Label_委任者_2_氏名"
        Me.Label_委任者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle;" & _
    " ddo-char-set: 128"
        Me.Label_委任者_2_氏名.Text = "氏　名"
        Me.Label_委任者_2_氏名.Top = 9.648096!
        Me.Label_委任者_2_氏名.Width = 0.5600002!
        '
        'TextBox_委任者_委任者_2_氏名
        '
        Me.TextBox_委任者_委任者_2_氏名.CanGrow = False
        Me.TextBox_委任者_委任者_2_氏名.Height = 0.4749999!
        Me.TextBox_委任者_委任者_2_氏名.Left = 2.006299!
        Me.TextBox_委任者_委任者_2_氏名.Name = "TextBox_委任者_委任者_2_氏名"
        Me.TextBox_委任者_委任者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; whit" & _
    "e-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_2_氏名.Text = Nothing
        Me.TextBox_委任者_委任者_2_氏名.Top = 9.648094!
        Me.TextBox_委任者_委任者_2_氏名.Width = 5.236221!
        '
        'Label_委任者_2_印
        '
        Me.Label_委任者_2_印.Height = 0.2!
        Me.Label_委任者_2_印.HyperLink = Nothing
        Me.Label_委任者_2_印.Left = 7.24252!
        Me.Label_委任者_2_印.Name = "Label_委任者_2_印"
        Me.Label_委任者_2_印.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; " & _
    "ddo-char-set: 128"
        Me.Label_委任者_2_印.Text = "印"
        Me.Label_委任者_2_印.Top = 9.923229!
        Me.Label_委任者_2_印.Visible = False
        Me.Label_委任者_2_印.Width = 0.2!
        '
        'TextBox_委任者_委任者_3_日付
        '
        Me.TextBox_委任者_委任者_3_日付.CanGrow = False
        Me.TextBox_委任者_委任者_3_日付.Height = 0.2!
        Me.TextBox_委任者_委任者_3_日付.Left = 0.906!
        Me.TextBox_委任者_委任者_3_日付.MultiLine = False
        Me.TextBox_委任者_委任者_3_日付.Name = "TextBox_委任者_委任者_3_日付"
        Me.TextBox_委任者_委任者_3_日付.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; " & _
    "white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_3_日付.Text = Nothing
        Me.TextBox_委任者_委任者_3_日付.Top = 10.19295!
        Me.TextBox_委任者_委任者_3_日付.Visible = False
        Me.TextBox_委任者_委任者_3_日付.Width = 2.221!
        '
        'TextBox_委任者_委任者_3_住所
        '
        Me.TextBox_委任者_委任者_3_住所.CanGrow = False
        Me.TextBox_委任者_委任者_3_住所.Height = 0.4749999!
        Me.TextBox_委任者_委任者_3_住所.Left = 2.006299!
        Me.TextBox_委任者_委任者_3_住所.Name = "TextBox_委任者_委任者_3_住所"
        Me.TextBox_委任者_委任者_3_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; whit" & _
    "e-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_3_住所.Text = Nothing
        Me.TextBox_委任者_委任者_3_住所.Top = 10.49696!
        Me.TextBox_委任者_委任者_3_住所.Visible = False
        Me.TextBox_委任者_委任者_3_住所.Width = 5.236221!
        '
        'Label_委任者_3_住所
        '
        Me.Label_委任者_3_住所.Height = 0.2000003!
        Me.Label_委任者_3_住所.HyperLink = Nothing
        Me.Label_委任者_3_住所.Left = 1.446457!
        Me.Label_委任者_3_住所.Name = "Label_委任者_3_住所"
        Me.Label_委任者_3_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle;" & _
    " ddo-char-set: 128"
        Me.Label_委任者_3_住所.Text = "住　所"
        Me.Label_委任者_3_住所.Top = 10.49696!
        Me.Label_委任者_3_住所.Visible = False
        Me.Label_委任者_3_住所.Width = 0.5600002!
        '
        'Label_委任者_3_氏名
        '
        Me.Label_委任者_3_氏名.Height = 0.2000003!
        Me.Label_委任者_3_氏名.HyperLink = Nothing
        Me.Label_委任者_3_氏名.Left = 1.446457!
        Me.Label_委任者_3_氏名.Name = "Label_委任者_3_氏名"
        Me.Label_委任者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle;" & _
    " ddo-char-set: 128"
        Me.Label_委任者_3_氏名.Text = "氏　名"
        Me.Label_委任者_3_氏名.Top = 10.97196!
        Me.Label_委任者_3_氏名.Visible = False
        Me.Label_委任者_3_氏名.Width = 0.5600002!
        '
        'TextBox_委任者_委任者_3_氏名
        '
        Me.TextBox_委任者_委任者_3_氏名.CanGrow = False
        Me.TextBox_委任者_委任者_3_氏名.Height = 0.4749999!
        Me.TextBox_委任者_委任者_3_氏名.Left = 2.006299!
        Me.TextBox_委任者_委任者_3_氏名.Name = "TextBox_委任者_委任者_3_氏名"
        Me.TextBox_委任者_委任者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; whit" & _
    "e-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_3_氏名.Text = Nothing
        Me.TextBox_委任者_委任者_3_氏名.Top = 10.97196!
        Me.TextBox_委任者_委任者_3_氏名.Visible = False
        Me.TextBox_委任者_委任者_3_氏名.Width = 5.236221!
        '
        'Label_委任者_3_印
        '
        Me.Label_委任者_3_印.Height = 0.2!
        Me.Label_委任者_3_印.HyperLink = Nothing
        Me.Label_委任者_3_印.Left = 7.24252!
        Me.Label_委任者_3_印.Name = "Label_委任者_3_印"
        Me.Label_委任者_3_印.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; " & _
    "ddo-char-set: 128"
        Me.Label_委任者_3_印.Text = "印"
        Me.Label_委任者_3_印.Top = 11.24689!
        Me.Label_委任者_3_印.Visible = False
        Me.Label_委任者_3_印.Width = 0.2!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.CharacterSpacing = 1.0!
        Me.Label2.Height = 0.8283463!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.834252!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle;" & _
    " ddo-char-set: 128"
        Me.Label2.Text = "委任する業務"
        Me.Label2.Top = 3.692913!
        Me.Label2.Width = 1.392126!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.9251969!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8pt"
        Me.Label3.Text = "（該当項目をチェック）"
        Me.Label3.Top = 4.2!
        Me.Label3.Width = 1.26063!
        '
        'TextBox_その他
        '
        Me.TextBox_その他.CanGrow = False
        Me.TextBox_その他.Height = 0.16!
        Me.TextBox_その他.Left = 2.305118!
        Me.TextBox_その他.MultiLine = False
        Me.TextBox_その他.Name = "TextBox_その他"
        Me.TextBox_その他.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他.Text = "□"
        Me.TextBox_その他.Top = 4.192125!
        Me.TextBox_その他.Width = 0.1598425!
        '
        'TextBox_軽微変更該当証明申請業務
        '
        Me.TextBox_軽微変更該当証明申請業務.CanGrow = False
        Me.TextBox_軽微変更該当証明申請業務.Height = 0.16!
        Me.TextBox_軽微変更該当証明申請業務.Left = 2.305118!
        Me.TextBox_軽微変更該当証明申請業務.MultiLine = False
        Me.TextBox_軽微変更該当証明申請業務.Name = "TextBox_軽微変更該当証明申請業務"
        Me.TextBox_軽微変更該当証明申請業務.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_軽微変更該当証明申請業務.Text = "□"
        Me.TextBox_軽微変更該当証明申請業務.Top = 3.983859!
        Me.TextBox_軽微変更該当証明申請業務.Width = 0.1598425!
        '
        'TextBox_計画書に関する手続き
        '
        Me.TextBox_計画書に関する手続き.CanGrow = False
        Me.TextBox_計画書に関する手続き.Height = 0.16!
        Me.TextBox_計画書に関する手続き.Left = 2.305118!
        Me.TextBox_計画書に関する手続き.MultiLine = False
        Me.TextBox_計画書に関する手続き.Name = "TextBox_計画書に関する手続き"
        Me.TextBox_計画書に関する手続き.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_計画書に関する手続き.Text = "□"
        Me.TextBox_計画書に関する手続き.Top = 3.765355!
        Me.TextBox_計画書に関する手続き.Width = 0.1598425!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.499983!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 11pt"
        Me.Label5.Text = "計画書に関する手続きその他業務全て（変更計画書を含む）"
        Me.Label5.Top = 3.75118!
        Me.Label5.Width = 4.927166!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.499983!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 11pt"
        Me.Label7.Text = "軽微変更該当証明申請業務"
        Me.Label7.Top = 3.967716!
        Me.Label7.Width = 4.927166!
        '
        'Label12
        '
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.499983!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 11pt"
        Me.Label12.Text = "その他　（"
        Me.Label12.Top = 4.176377!
        Me.Label12.Width = 0.8125985!
        '
        'TextBox_その他_業務内容
        '
        Me.TextBox_その他_業務内容.DataField = "委任する業務/その他_業務内容"
        Me.TextBox_その他_業務内容.Height = 0.3251968!
        Me.TextBox_その他_業務内容.Left = 3.307069!
        Me.TextBox_その他_業務内容.Name = "TextBox_その他_業務内容"
        Me.TextBox_その他_業務内容.Style = "font-family: ＭＳ 明朝; font-size: 11pt"
        Me.TextBox_その他_業務内容.Text = Nothing
        Me.TextBox_その他_業務内容.Top = 4.176377!
        Me.TextBox_その他_業務内容.Width = 4.037402!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Height = 0.7645668!
        Me.TextBox1.Left = 0.9059056!
        Me.TextBox1.LineSpacing = 2.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: justify; vertical-align: midd" & _
    "le; white-space: inherit; ddo-char-set: 128"
        Me.TextBox1.Text = "　また、建築基準法第６条の２の規定に基づく確認、同法第18条第４項の規定に基づく計画通知、" & _
    "同法第７条の２及び同法第18条第23項の規定に基づく完了検査及び仮使用認定をサンプル審査株式会社へ" & _
    "申請する場合は、同社が指定確認検査機関業務において適合判定通知書の写し及び適合性判定を受けた図書を" & _
    "利用することにあらかじめ同意します。"
        Me.TextBox1.Top = 2.35315!
        Me.TextBox1.Width = 6.334251!
        '
        'TextBox_バージョン
        '
        Me.TextBox_バージョン.CanGrow = False
        Me.TextBox_バージョン.Height = 0.1968504!
        Me.TextBox_バージョン.Left = 5.905512!
        Me.TextBox_バージョン.MultiLine = False
        Me.TextBox_バージョン.Name = "TextBox_バージョン"
        Me.TextBox_バージョン.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: botto" & _
    "m; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox_バージョン.Text = Nothing
        Me.TextBox_バージョン.Top = 0.1968504!
        Me.TextBox_バージョン.Width = 1.968504!
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        '委任状
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.240001!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt" & _
            "; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任先_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任先_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任先_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_1_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_1_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_1_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_1_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_1_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_1_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任状_記載内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_2_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_2_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_2_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_2_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_2_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_2_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_3_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_3_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_3_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_3_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_3_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_3_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_軽微変更該当証明申請業務, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_計画書に関する手続き, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他_業務内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地の地名地番 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任先_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任先_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任先_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_1_日付 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_1_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_1_住所 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_委任者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任者_委任者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_1_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任状_記載内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_2_日付 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_2_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_2_住所 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_委任者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任者_委任者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_2_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任者_委任者_3_日付 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_3_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_3_住所 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_委任者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任者_委任者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_3_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_軽微変更該当証明申請業務 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_計画書に関する手続き As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他_業務内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_バージョン As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
