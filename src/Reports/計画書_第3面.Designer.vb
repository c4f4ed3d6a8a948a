Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 計画書_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    'レポート デザイナーで必要です。
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは、レポート デザイナーで必要です。修正するには、レポート デザイナーを使用します。
    '変更するには、コード エディタを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第3面))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_バージョン = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_地名地番 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_敷地面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の用途_非住宅建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_該当する地域の区分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事種別_新築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_増築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事種別_改築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の階数_地上 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_工事着手予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事完了予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_構造_主要 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_延べ面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の階数_地下 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_構造_一部 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の用途_一戸建ての住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の用途_共同住宅等 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の用途_複合建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        DirectCast(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_地名地番, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_敷地面積, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_建築物の用途_非住宅建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_該当する地域の区分, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_工事種別_新築, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_工事種別_増築, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_工事種別_改築, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_建築物の階数_地上, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_工事着手予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_工事完了予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_構造_主要, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_延べ面積, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_建築物の階数_地下, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_建築面積, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_構造_一部, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_建築物の用途_一戸建ての住宅, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_建築物の用途_共同住宅等, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.TextBox_建築物の用途_複合建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.TextBox_バージョン})
        Me.PageHeader.Height = 0.3937008!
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
        'TextBox_バージョン
        '
        Me.TextBox_バージョン.CanGrow = False
        Me.TextBox_バージョン.Height = 0.1968504!
        Me.TextBox_バージョン.Left = 5.905512!
        Me.TextBox_バージョン.MultiLine = False
        Me.TextBox_バージョン.Name = "TextBox_バージョン"
        Me.TextBox_バージョン.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: bottom; white-sp" & _
    "ace: nowrap; ddo-char-set: 1"
        Me.TextBox_バージョン.Text = Nothing
        Me.TextBox_バージョン.Top = 0.1968504!
        Me.TextBox_バージョン.Width = 1.968504!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Line1, Me.Label3, Me.Label4, Me.Line2, Me.Line3, Me.Label5, Me.TextBox_地名地番, Me.TextBox_敷地面積, Me.Line4, Me.Label11, Me.TextBox_建築物の用途_非住宅建築物, Me.Label12, Me.Line5, Me.Label15, Me.Line6, Me.Label16, Me.TextBox_該当する地域の区分, Me.Line7, Me.Line8, Me.Label60, Me.Line9, Me.Label63, Me.Label64, Me.TextBox_工事種別_新築, Me.TextBox_工事種別_増築, Me.Label65, Me.TextBox_工事種別_改築, Me.Label71, Me.TextBox_建築物の階数_地上, Me.Line11, Me.Label101, Me.Label102, Me.Line15, Me.Line16, Me.Line17, Me.Label108, Me.Line20, Me.TextBox_工事着手予定年月日, Me.TextBox_工事完了予定年月日, Me.TextBox_備考, Me.TextBox_構造_主要, Me.TextBox_延べ面積, Me.Label46, Me.Label47, Me.TextBox_建築物の階数_地下, Me.TextBox_建築面積, Me.Label6, Me.Label7, Me.Label8, Me.TextBox_構造_一部, Me.Label9, Me.Label10, Me.TextBox_建築物の用途_一戸建ての住宅, Me.Label14, Me.TextBox_建築物の用途_共同住宅等, Me.Label17, Me.Label66, Me.TextBox_建築物の用途_複合建築物, Me.Label13})
        Me.Detail.Height = 6.997166!
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.16!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; ddo-char-set: 1"
        Me.Label1.Text = "（第三面）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 8.34!
        '
        'Label2
        '
        Me.Label2.Height = 0.16!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.591!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "[建築物に関する事項]"
        Me.Label2.Top = 0.844!
        Me.Label2.Width = 2.844!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.004!
        Me.Line1.Width = 7.279529!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.87008!
        Me.Line1.Y1 = 1.004!
        Me.Line1.Y2 = 1.004!
        '
        'Label3
        '
        Me.Label3.Height = 0.16!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label3.Text = "【１.地名地番】"
        Me.Label3.Top = 1.069!
        Me.Label3.Width = 0.9804489!
        '
        'Label4
        '
        Me.Label4.Height = 0.16!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.591!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label4.Text = "【２.敷地面積】"
        Me.Label4.Top = 1.575!
        Me.Label4.Width = 0.9804489!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.591!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.488!
        Me.Line2.Width = 7.279529!
        Me.Line2.X1 = 0.591!
        Me.Line2.X2 = 7.870529!
        Me.Line2.Y1 = 1.488!
        Me.Line2.Y2 = 1.488!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.591!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.809!
        Me.Line3.Width = 7.279529!
        Me.Line3.X1 = 0.591!
        Me.Line3.X2 = 7.870529!
        Me.Line3.Y1 = 1.809!
        Me.Line3.Y2 = 1.809!
        '
        'Label5
        '
        Me.Label5.Height = 0.16!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.5905513!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label5.Text = "【３.建築面積】"
        Me.Label5.Top = 1.875071!
        Me.Label5.Width = 0.9944487!
        '
        'TextBox_地名地番
        '
        Me.TextBox_地名地番.CanGrow = False
        Me.TextBox_地名地番.Height = 0.3622047!
        Me.TextBox_地名地番.Left = 1.425984!
        Me.TextBox_地名地番.Name = "TextBox_地名地番"
        Me.TextBox_地名地番.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_地名地番.Text = Nothing
        Me.TextBox_地名地番.Top = 1.068898!
        Me.TextBox_地名地番.Width = 6.444095!
        '
        'TextBox_敷地面積
        '
        Me.TextBox_敷地面積.CanGrow = False
        Me.TextBox_敷地面積.DataField = "敷地面積"
        Me.TextBox_敷地面積.Height = 0.159929!
        Me.TextBox_敷地面積.Left = 1.571!
        Me.TextBox_敷地面積.Name = "TextBox_敷地面積"
        Me.TextBox_敷地面積.OutputFormat = resources.GetString("TextBox_敷地面積.OutputFormat")
        Me.TextBox_敷地面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地面積.Text = Nothing
        Me.TextBox_敷地面積.Top = 1.575!
        Me.TextBox_敷地面積.Width = 1.483!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.591!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.129!
        Me.Line4.Width = 7.279!
        Me.Line4.X1 = 0.591!
        Me.Line4.X2 = 7.87!
        Me.Line4.Y1 = 2.129!
        Me.Line4.Y2 = 2.129!
        '
        'Label11
        '
        Me.Label11.Height = 0.16!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.591!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label11.Text = "【６.建築物の用途】"
        Me.Label11.Top = 2.823!
        Me.Label11.Width = 1.246449!
        '
        'TextBox_建築物の用途_非住宅建築物
        '
        Me.TextBox_建築物の用途_非住宅建築物.CanGrow = False
        Me.TextBox_建築物の用途_非住宅建築物.Height = 0.16!
        Me.TextBox_建築物の用途_非住宅建築物.Left = 2.007874!
        Me.TextBox_建築物の用途_非住宅建築物.MultiLine = False
        Me.TextBox_建築物の用途_非住宅建築物.Name = "TextBox_建築物の用途_非住宅建築物"
        Me.TextBox_建築物の用途_非住宅建築物.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の用途_非住宅建築物.Text = "□"
        Me.TextBox_建築物の用途_非住宅建築物.Top = 2.822835!
        Me.TextBox_建築物の用途_非住宅建築物.Width = 0.1968504!
        '
        'Label12
        '
        Me.Label12.Height = 0.16!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.212599!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "非住宅建築物"
        Me.Label12.Top = 2.822835!
        Me.Label12.Width = 0.984252!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.591!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 2.435!
        Me.Line5.Width = 7.279529!
        Me.Line5.X1 = 0.591!
        Me.Line5.X2 = 7.870529!
        Me.Line5.Y1 = 2.435!
        Me.Line5.Y2 = 2.435!
        '
        'Label15
        '
        Me.Label15.Height = 0.16!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.591!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label15.Text = "【４.延べ面積】"
        Me.Label15.Top = 2.188!
        Me.Label15.Width = 0.98!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.596!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.681!
        Me.Line6.Width = 7.279!
        Me.Line6.X1 = 0.596!
        Me.Line6.X2 = 7.875!
        Me.Line6.Y1 = 3.681!
        Me.Line6.Y2 = 3.681!
        '
        'Label16
        '
        Me.Label16.Height = 0.16!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.5910001!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; text-align: left; te" & _
    "xt-justify: auto; ddo-char-set: 128"
        Me.Label16.Text = "【９.該当する地域の区分】"
        Me.Label16.Top = 3.745898!
        Me.Label16.Width = 1.527!
        '
        'TextBox_該当する地域の区分
        '
        Me.TextBox_該当する地域の区分.CanGrow = False
        Me.TextBox_該当する地域の区分.DataField = "該当する地域の区分"
        Me.TextBox_該当する地域の区分.Height = 0.1600001!
        Me.TextBox_該当する地域の区分.Left = 2.179!
        Me.TextBox_該当する地域の区分.MultiLine = False
        Me.TextBox_該当する地域の区分.Name = "TextBox_該当する地域の区分"
        Me.TextBox_該当する地域の区分.OutputFormat = resources.GetString("TextBox_該当する地域の区分.OutputFormat")
        Me.TextBox_該当する地域の区分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; d" & _
    "do-char-set: 128"
        Me.TextBox_該当する地域の区分.Text = Nothing
        Me.TextBox_該当する地域の区分.Top = 3.746!
        Me.TextBox_該当する地域の区分.Width = 0.3490002!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.5960008!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.069!
        Me.Line7.Width = 7.225229!
        Me.Line7.X1 = 0.5960008!
        Me.Line7.X2 = 7.82123!
        Me.Line7.Y1 = 3.069!
        Me.Line7.Y2 = 3.069!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.591!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.36!
        Me.Line8.Width = 7.279!
        Me.Line8.X1 = 0.591!
        Me.Line8.X2 = 7.87!
        Me.Line8.Y1 = 3.36!
        Me.Line8.Y2 = 3.36!
        '
        'Label60
        '
        Me.Label60.Height = 0.16!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.5955511!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label60.Text = "【８.構造】"
        Me.Label60.Top = 3.436505!
        Me.Label60.Width = 0.7705907!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.5910011!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 3.069!
        Me.Line9.Width = 7.279!
        Me.Line9.X1 = 0.5910011!
        Me.Line9.X2 = 7.870001!
        Me.Line9.Y1 = 3.069!
        Me.Line9.Y2 = 3.069!
        '
        'Label63
        '
        Me.Label63.Height = 0.16!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.591!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label63.Text = "【７.工事種別】"
        Me.Label63.Top = 3.139998!
        Me.Label63.Width = 1.246449!
        '
        'Label64
        '
        Me.Label64.Height = 0.16!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 2.212599!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label64.Text = "新築"
        Me.Label64.Top = 3.140158!
        Me.Label64.Width = 0.3149606!
        '
        'TextBox_工事種別_新築
        '
        Me.TextBox_工事種別_新築.CanGrow = False
        Me.TextBox_工事種別_新築.Height = 0.16!
        Me.TextBox_工事種別_新築.Left = 2.007874!
        Me.TextBox_工事種別_新築.MultiLine = False
        Me.TextBox_工事種別_新築.Name = "TextBox_工事種別_新築"
        Me.TextBox_工事種別_新築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_新築.Text = "□"
        Me.TextBox_工事種別_新築.Top = 3.140157!
        Me.TextBox_工事種別_新築.Width = 0.1968504!
        '
        'TextBox_工事種別_増築
        '
        Me.TextBox_工事種別_増築.CanGrow = False
        Me.TextBox_工事種別_増築.Height = 0.16!
        Me.TextBox_工事種別_増築.Left = 2.795276!
        Me.TextBox_工事種別_増築.MultiLine = False
        Me.TextBox_工事種別_増築.Name = "TextBox_工事種別_増築"
        Me.TextBox_工事種別_増築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_増築.Text = "□"
        Me.TextBox_工事種別_増築.Top = 3.140158!
        Me.TextBox_工事種別_増築.Width = 0.1968504!
        '
        'Label65
        '
        Me.Label65.Height = 0.16!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 3!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label65.Text = "増築"
        Me.Label65.Top = 3.140315!
        Me.Label65.Width = 0.3149606!
        '
        'TextBox_工事種別_改築
        '
        Me.TextBox_工事種別_改築.CanGrow = False
        Me.TextBox_工事種別_改築.Height = 0.16!
        Me.TextBox_工事種別_改築.Left = 3.582677!
        Me.TextBox_工事種別_改築.MultiLine = False
        Me.TextBox_工事種別_改築.Name = "TextBox_工事種別_改築"
        Me.TextBox_工事種別_改築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_改築.Text = "□"
        Me.TextBox_工事種別_改築.Top = 3.140158!
        Me.TextBox_工事種別_改築.Width = 0.1968504!
        '
        'Label71
        '
        Me.Label71.Height = 0.16!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.591!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label71.Text = "【５.建築物の階数】"
        Me.Label71.Top = 2.497505!
        Me.Label71.Width = 1.246449!
        '
        'TextBox_建築物の階数_地上
        '
        Me.TextBox_建築物の階数_地上.CanGrow = False
        Me.TextBox_建築物の階数_地上.DataField = "建築物の階数/地上"
        Me.TextBox_建築物の階数_地上.Height = 0.1599998!
        Me.TextBox_建築物の階数_地上.Left = 2.392!
        Me.TextBox_建築物の階数_地上.MultiLine = False
        Me.TextBox_建築物の階数_地上.Name = "TextBox_建築物の階数_地上"
        Me.TextBox_建築物の階数_地上.OutputFormat = resources.GetString("TextBox_建築物の階数_地上.OutputFormat")
        Me.TextBox_建築物の階数_地上.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; d" & _
    "do-char-set: 128"
        Me.TextBox_建築物の階数_地上.Text = Nothing
        Me.TextBox_建築物の階数_地上.Top = 2.498!
        Me.TextBox_建築物の階数_地上.Width = 0.5830002!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0.591!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 2.751!
        Me.Line11.Width = 7.278999!
        Me.Line11.X1 = 0.591!
        Me.Line11.X2 = 7.869999!
        Me.Line11.Y1 = 2.751!
        Me.Line11.Y2 = 2.751!
        '
        'Label101
        '
        Me.Label101.Height = 0.16!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 0.591!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label101.Text = "【１０.工事着手予定年月日】"
        Me.Label101.Top = 4.054!
        Me.Label101.Width = 1.697165!
        '
        'Label102
        '
        Me.Label102.Height = 0.16!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.59!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label102.Text = "【１１.工事完了予定年月日】"
        Me.Label102.Top = 4.332!
        Me.Label102.Width = 1.697165!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 0.596!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 3.971!
        Me.Line15.Width = 7.279!
        Me.Line15.X1 = 0.596!
        Me.Line15.X2 = 7.875!
        Me.Line15.Y1 = 3.971!
        Me.Line15.Y2 = 3.971!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0.596!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 4.269!
        Me.Line16.Width = 7.279!
        Me.Line16.X1 = 0.596!
        Me.Line16.X2 = 7.875!
        Me.Line16.Y1 = 4.269!
        Me.Line16.Y2 = 4.269!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 0.586!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 4.553!
        Me.Line17.Width = 7.279!
        Me.Line17.X1 = 0.586!
        Me.Line17.X2 = 7.865!
        Me.Line17.Y1 = 4.553!
        Me.Line17.Y2 = 4.553!
        '
        'Label108
        '
        Me.Label108.Height = 0.2!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.5905823!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label108.Text = "【１２.備考】"
        Me.Label108.Top = 4.64988!
        Me.Label108.Width = 1.361418!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0.5864491!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 5.249496!
        Me.Line20.Width = 7.279!
        Me.Line20.X1 = 0.5864491!
        Me.Line20.X2 = 7.865449!
        Me.Line20.Y1 = 5.249496!
        Me.Line20.Y2 = 5.249496!
        '
        'TextBox_工事着手予定年月日
        '
        Me.TextBox_工事着手予定年月日.CanGrow = False
        Me.TextBox_工事着手予定年月日.Height = 0.16!
        Me.TextBox_工事着手予定年月日.Left = 2.184449!
        Me.TextBox_工事着手予定年月日.MultiLine = False
        Me.TextBox_工事着手予定年月日.Name = "TextBox_工事着手予定年月日"
        Me.TextBox_工事着手予定年月日.OutputFormat = resources.GetString("TextBox_工事着手予定年月日.OutputFormat")
        Me.TextBox_工事着手予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事着手予定年月日.Text = Nothing
        Me.TextBox_工事着手予定年月日.Top = 4.054495!
        Me.TextBox_工事着手予定年月日.Width = 2.0!
        '
        'TextBox_工事完了予定年月日
        '
        Me.TextBox_工事完了予定年月日.CanGrow = False
        Me.TextBox_工事完了予定年月日.Height = 0.16!
        Me.TextBox_工事完了予定年月日.Left = 2.179449!
        Me.TextBox_工事完了予定年月日.MultiLine = False
        Me.TextBox_工事完了予定年月日.Name = "TextBox_工事完了予定年月日"
        Me.TextBox_工事完了予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事完了予定年月日.Text = Nothing
        Me.TextBox_工事完了予定年月日.Top = 4.332495!
        Me.TextBox_工事完了予定年月日.Width = 2.0!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.DataField = "備考/備考"
        Me.TextBox_備考.Height = 0.59!
        Me.TextBox_備考.Left = 1.952165!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 4.64988!
        Me.TextBox_備考.Width = 5.917945!
        '
        'TextBox_構造_主要
        '
        Me.TextBox_構造_主要.CanGrow = False
        Me.TextBox_構造_主要.DataField = "構造/主要"
        Me.TextBox_構造_主要.Height = 0.1600001!
        Me.TextBox_構造_主要.Left = 1.366142!
        Me.TextBox_構造_主要.MultiLine = False
        Me.TextBox_構造_主要.Name = "TextBox_構造_主要"
        Me.TextBox_構造_主要.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_構造_主要.Text = Nothing
        Me.TextBox_構造_主要.Top = 3.437008!
        Me.TextBox_構造_主要.Width = 3.031!
        '
        'TextBox_延べ面積
        '
        Me.TextBox_延べ面積.CanGrow = False
        Me.TextBox_延べ面積.DataField = "延べ面積"
        Me.TextBox_延べ面積.Height = 0.16!
        Me.TextBox_延べ面積.Left = 1.585!
        Me.TextBox_延べ面積.Name = "TextBox_延べ面積"
        Me.TextBox_延べ面積.OutputFormat = resources.GetString("TextBox_延べ面積.OutputFormat")
        Me.TextBox_延べ面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_延べ面積.Text = Nothing
        Me.TextBox_延べ面積.Top = 2.188!
        Me.TextBox_延べ面積.Width = 1.483!
        '
        'Label46
        '
        Me.Label46.Height = 0.16!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 3!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label46.Text = "階"
        Me.Label46.Top = 2.498!
        Me.Label46.Width = 0.177!
        '
        'Label47
        '
        Me.Label47.Height = 0.16!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.429!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label47.Text = "階"
        Me.Label47.Top = 2.498!
        Me.Label47.Width = 0.177!
        '
        'TextBox_建築物の階数_地下
        '
        Me.TextBox_建築物の階数_地下.CanGrow = False
        Me.TextBox_建築物の階数_地下.DataField = "建築物の階数/地下"
        Me.TextBox_建築物の階数_地下.Height = 0.16!
        Me.TextBox_建築物の階数_地下.Left = 3.846!
        Me.TextBox_建築物の階数_地下.MultiLine = False
        Me.TextBox_建築物の階数_地下.Name = "TextBox_建築物の階数_地下"
        Me.TextBox_建築物の階数_地下.OutputFormat = resources.GetString("TextBox_建築物の階数_地下.OutputFormat")
        Me.TextBox_建築物の階数_地下.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; d" & _
    "do-char-set: 128"
        Me.TextBox_建築物の階数_地下.Text = Nothing
        Me.TextBox_建築物の階数_地下.Top = 2.498!
        Me.TextBox_建築物の階数_地下.Width = 0.583!
        '
        'TextBox_建築面積
        '
        Me.TextBox_建築面積.CanGrow = False
        Me.TextBox_建築面積.DataField = "建築面積"
        Me.TextBox_建築面積.Height = 0.159929!
        Me.TextBox_建築面積.Left = 1.571!
        Me.TextBox_建築面積.Name = "TextBox_建築面積"
        Me.TextBox_建築面積.OutputFormat = resources.GetString("TextBox_建築面積.OutputFormat")
        Me.TextBox_建築面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_建築面積.Text = Nothing
        Me.TextBox_建築面積.Top = 1.875!
        Me.TextBox_建築面積.Width = 1.483!
        '
        'Label6
        '
        Me.Label6.Height = 0.16!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.606449!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "地域"
        Me.Label6.Top = 3.745495!
        Me.Label6.Width = 0.312!
        '
        'Label7
        '
        Me.Label7.Height = 0.16!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.986!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "(地上)"
        Me.Label7.Top = 2.498!
        Me.Label7.Width = 0.4060001!
        '
        'Label8
        '
        Me.Label8.Height = 0.16!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.44!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "(地下)"
        Me.Label8.Top = 2.498!
        Me.Label8.Width = 0.406!
        '
        'TextBox_構造_一部
        '
        Me.TextBox_構造_一部.CanGrow = False
        Me.TextBox_構造_一部.DataField = "構造/一部"
        Me.TextBox_構造_一部.Height = 0.1600001!
        Me.TextBox_構造_一部.Left = 4.790158!
        Me.TextBox_構造_一部.MultiLine = False
        Me.TextBox_構造_一部.Name = "TextBox_構造_一部"
        Me.TextBox_構造_一部.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_構造_一部.Text = Nothing
        Me.TextBox_構造_一部.Top = 3.436615!
        Me.TextBox_構造_一部.Width = 3.031102!
        '
        'Label9
        '
        Me.Label9.Height = 0.16!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.507874!
        Me.Label9.MultiLine = False
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "一部"
        Me.Label9.Top = 3.437008!
        Me.Label9.Width = 0.2755905!
        '
        'Label10
        '
        Me.Label10.Height = 0.16!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label10.Text = "建築物エネルギー消費性能確保計画"
        Me.Label10.Top = 0.413!
        Me.Label10.Width = 8.34!
        '
        'TextBox_建築物の用途_一戸建ての住宅
        '
        Me.TextBox_建築物の用途_一戸建ての住宅.CanGrow = False
        Me.TextBox_建築物の用途_一戸建ての住宅.Height = 0.16!
        Me.TextBox_建築物の用途_一戸建ての住宅.Left = 3.228346!
        Me.TextBox_建築物の用途_一戸建ての住宅.MultiLine = False
        Me.TextBox_建築物の用途_一戸建ての住宅.Name = "TextBox_建築物の用途_一戸建ての住宅"
        Me.TextBox_建築物の用途_一戸建ての住宅.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の用途_一戸建ての住宅.Text = "□"
        Me.TextBox_建築物の用途_一戸建ての住宅.Top = 2.822835!
        Me.TextBox_建築物の用途_一戸建ての住宅.Width = 0.1968504!
        '
        'Label14
        '
        Me.Label14.Height = 0.16!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.433071!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label14.Text = "一戸建ての住宅"
        Me.Label14.Top = 2.822835!
        Me.Label14.Width = 0.9842521!
        '
        'TextBox_建築物の用途_共同住宅等
        '
        Me.TextBox_建築物の用途_共同住宅等.CanGrow = False
        Me.TextBox_建築物の用途_共同住宅等.Height = 0.16!
        Me.TextBox_建築物の用途_共同住宅等.Left = 4.606299!
        Me.TextBox_建築物の用途_共同住宅等.MultiLine = False
        Me.TextBox_建築物の用途_共同住宅等.Name = "TextBox_建築物の用途_共同住宅等"
        Me.TextBox_建築物の用途_共同住宅等.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の用途_共同住宅等.Text = "□"
        Me.TextBox_建築物の用途_共同住宅等.Top = 2.822835!
        Me.TextBox_建築物の用途_共同住宅等.Width = 0.1968504!
        '
        'Label17
        '
        Me.Label17.Height = 0.16!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.811024!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "共同住宅等"
        Me.Label17.Top = 2.822835!
        Me.Label17.Width = 0.9842521!
        '
        'Label66
        '
        Me.Label66.Height = 0.16!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 3.787402!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label66.Text = "改築"
        Me.Label66.Top = 3.140158!
        Me.Label66.Width = 0.3149606!
        '
        'TextBox_建築物の用途_複合建築物
        '
        Me.TextBox_建築物の用途_複合建築物.CanGrow = False
        Me.TextBox_建築物の用途_複合建築物.Height = 0.16!
        Me.TextBox_建築物の用途_複合建築物.Left = 5.748032!
        Me.TextBox_建築物の用途_複合建築物.MultiLine = False
        Me.TextBox_建築物の用途_複合建築物.Name = "TextBox_建築物の用途_複合建築物"
        Me.TextBox_建築物の用途_複合建築物.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の用途_複合建築物.Text = "□"
        Me.TextBox_建築物の用途_複合建築物.Top = 2.822835!
        Me.TextBox_建築物の用途_複合建築物.Width = 0.1968504!
        '
        'Label13
        '
        Me.Label13.Height = 0.16!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.952756!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "複合建築物"
        Me.Label13.Top = 2.822835!
        Me.Label13.Width = 0.984252!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937007!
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
        '計画書_第3面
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
        Me.PrintWidth = 8.261672!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; colo" & _
            "r: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        DirectCast(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_敷地面積, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_建築物の用途_非住宅建築物, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_該当する地域の区分, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_工事種別_新築, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_工事種別_増築, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_工事種別_改築, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_建築物の階数_地上, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_工事着手予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_工事完了予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_構造_主要, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_延べ面積, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_建築物の階数_地下, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_建築面積, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_構造_一部, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_建築物の用途_一戸建ての住宅, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_建築物の用途_共同住宅等, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.TextBox_建築物の用途_複合建築物, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_地名地番 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の用途_非住宅建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の用途_複合建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_該当する地域の区分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_新築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_増築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_改築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の階数_地上 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_工事着手予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事完了予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造_主要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の階数_地下 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_許可_認定等_法令 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox_建築面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造_一部 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_バージョン As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の用途_一戸建ての住宅 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の用途_共同住宅等 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
