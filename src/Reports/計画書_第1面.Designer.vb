Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 計画書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    '修正するには、ActiveReports デザイナを使用してください。
    'コード エディタを使用しないでください。
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReports デザイナ で必要です
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_受付欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_適合判定通知書番号欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_発行者名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_計画書第一面_様式第一 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認申請書_建築物_記載内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_設計者氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_設計者_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SubReport_申請者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_バージョン As GrapeCity.ActiveReports.SectionReportModel.TextBox

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第1面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.SubReport_申請者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_設計者氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_設計者_印 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_受付欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_適合判定通知書番号欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_発行者名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_計画書第一面_様式第一 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_バージョン = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_設計者氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_設計者_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_適合判定通知書番号欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_計画書第一面_様式第一, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認申請書_建築物_記載内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport_申請者, Me.Label2, Me.Label3, Me.Label_設計者氏名, Me.TextBox_設計者_氏名, Me.Label_設計者_印, Me.TextBox_設計者_会社名, Me.Label12, Me.Label14, Me.Label15, Me.Label_受付欄_日付, Me.Label17, Me.Label18, Me.Label_適合判定通知書番号欄_日付, Me.Label20, Me.Label21, Me.TextBox_申請日, Me.TextBox_検査機関名_発行者名, Me.TextBox_計画書第一面_様式第一, Me.TextBox_検査機関名_確認申請書_建築物_記載内容, Me.Shape3, Me.Shape4, Me.Label6, Me.Label1, Me.TextBox_設計者_住所, Me.TextBox_バージョン})
        Me.Detail.Height = 11.61417!
        Me.Detail.Name = "Detail"
        '
        'SubReport_申請者
        '
        Me.SubReport_申請者.CloseBorder = False
        Me.SubReport_申請者.Height = 3.149606!
        Me.SubReport_申請者.Left = 0.0!
        Me.SubReport_申請者.Name = "SubReport_申請者"
        Me.SubReport_申請者.Report = Nothing
        Me.SubReport_申請者.ReportName = "SubReport_申請者"
        Me.SubReport_申請者.Top = 2.086614!
        Me.SubReport_申請者.Width = 8.26811!
        '
        'Label2
        '
        Me.Label2.Height = 0.2795672!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.149606!
        Me.Label2.MultiLine = False
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; font-weight: normal; text-align: center; v" & _
            "ertical-align: middle; ddo-char-set: 128"
        Me.Label2.Text = "（第一面）"
        Me.Label2.Top = 0.8661417!
        Me.Label2.Width = 1.968504!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.149606!
        Me.Label3.MultiLine = False
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label3.Text = "計画書"
        Me.Label3.Top = 1.259843!
        Me.Label3.Width = 1.968504!
        '
        'Label_設計者氏名
        '
        Me.Label_設計者氏名.Height = 0.2000003!
        Me.Label_設計者氏名.HyperLink = Nothing
        Me.Label_設計者氏名.Left = 0.6141733!
        Me.Label_設計者氏名.Name = "Label_設計者氏名"
        Me.Label_設計者氏名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_設計者氏名.Text = "設計者氏名"
        Me.Label_設計者氏名.Top = 5.355512!
        Me.Label_設計者氏名.Width = 0.7590551!
        '
        'TextBox_設計者_氏名
        '
        Me.TextBox_設計者_氏名.CanGrow = False
        Me.TextBox_設計者_氏名.DataField = "設計者/氏名"
        Me.TextBox_設計者_氏名.Height = 0.1999998!
        Me.TextBox_設計者_氏名.Left = 1.373622!
        Me.TextBox_設計者_氏名.MultiLine = False
        Me.TextBox_設計者_氏名.Name = "TextBox_設計者_氏名"
        Me.TextBox_設計者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_氏名.Text = Nothing
        Me.TextBox_設計者_氏名.Top = 5.555532!
        Me.TextBox_設計者_氏名.Width = 6.302756!
        '
        'Label_設計者_印
        '
        Me.Label_設計者_印.Height = 0.1999998!
        Me.Label_設計者_印.HyperLink = Nothing
        Me.Label_設計者_印.Left = 7.67662!
        Me.Label_設計者_印.Name = "Label_設計者_印"
        Me.Label_設計者_印.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label_設計者_印.Text = "印"
        Me.Label_設計者_印.Top = 5.55537!
        Me.Label_設計者_印.Visible = False
        Me.Label_設計者_印.Width = 0.1968504!
        '
        'TextBox_設計者_会社名
        '
        Me.TextBox_設計者_会社名.CanGrow = False
        Me.TextBox_設計者_会社名.DataField = "設計者/会社名"
        Me.TextBox_設計者_会社名.Height = 0.1999998!
        Me.TextBox_設計者_会社名.Left = 1.373227!
        Me.TextBox_設計者_会社名.MultiLine = False
        Me.TextBox_設計者_会社名.Name = "TextBox_設計者_会社名"
        Me.TextBox_設計者_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: left; vertical-align: middle; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_会社名.Text = Nothing
        Me.TextBox_設計者_会社名.Top = 5.355137!
        Me.TextBox_設計者_会社名.Width = 6.302756!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.3149606!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5901575!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label12.Text = "受付欄"
        Me.Label12.Top = 9.025985!
        Me.Label12.Width = 2.999213!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.3149606!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 6.595671!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label14.Text = "決裁欄"
        Me.Label14.Top = 9.025985!
        Me.Label14.Width = 1.283071!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.3149606!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.592126!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label15.Text = "適合判定通知書番号欄"
        Me.Label15.Top = 9.025989!
        Me.Label15.Width = 2.999213!
        '
        'Label_受付欄_日付
        '
        Me.Label_受付欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Height = 0.3149606!
        Me.Label_受付欄_日付.HyperLink = Nothing
        Me.Label_受付欄_日付.Left = 0.5901576!
        Me.Label_受付欄_日付.Name = "Label_受付欄_日付"
        Me.Label_受付欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label_受付欄_日付.Text = "　　 　　年　　　月　　　日"
        Me.Label_受付欄_日付.Top = 9.340945!
        Me.Label_受付欄_日付.Width = 2.999213!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.3149606!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.5901577!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle" & _
            "; ddo-char-set: 128"
        Me.Label17.Text = " 第 ABC-　 　　　　 　　　　　　　-E5 号"
        Me.Label17.Top = 9.655902!
        Me.Label17.Width = 2.999213!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.6551145!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.5901575!
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 5, 0, 0)
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: top; d" & _
            "do-char-set: 128"
        Me.Label18.Text = " 係員氏名"
        Me.Label18.Top = 9.970872!
        Me.Label18.Width = 2.999213!
        '
        'Label_適合判定通知書番号欄_日付
        '
        Me.Label_適合判定通知書番号欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_適合判定通知書番号欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_適合判定通知書番号欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_適合判定通知書番号欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_適合判定通知書番号欄_日付.Height = 0.3149606!
        Me.Label_適合判定通知書番号欄_日付.HyperLink = Nothing
        Me.Label_適合判定通知書番号欄_日付.Left = 3.592126!
        Me.Label_適合判定通知書番号欄_日付.Name = "Label_適合判定通知書番号欄_日付"
        Me.Label_適合判定通知書番号欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label_適合判定通知書番号欄_日付.Text = "　　 　　年　　　月　　　日"
        Me.Label_適合判定通知書番号欄_日付.Top = 9.340945!
        Me.Label_適合判定通知書番号欄_日付.Width = 2.999213!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.3149606!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.592126!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle;" & _
            " ddo-char-set: 128"
        Me.Label20.Text = " 第 　　　　 　　　 　　　　　　　　　号"
        Me.Label20.Top = 9.655902!
        Me.Label20.Width = 2.999213!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.6551145!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.592126!
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 5, 0, 0)
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: top; d" & _
            "do-char-set: 128"
        Me.Label21.Text = " 係員氏名"
        Me.Label21.Top = 9.970872!
        Me.Label21.Width = 2.999213!
        '
        'TextBox_申請日
        '
        Me.TextBox_申請日.CanGrow = False
        Me.TextBox_申請日.Height = 0.1999998!
        Me.TextBox_申請日.Left = 5.629921!
        Me.TextBox_申請日.MultiLine = False
        Me.TextBox_申請日.Name = "TextBox_申請日"
        Me.TextBox_申請日.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: right; vertical-align: middl" & _
            "e; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請日.Text = Nothing
        Me.TextBox_申請日.Top = 1.574803!
        Me.TextBox_申請日.Width = 2.229!
        '
        'TextBox_検査機関名_発行者名
        '
        Me.TextBox_検査機関名_発行者名.CanGrow = False
        Me.TextBox_検査機関名_発行者名.Height = 0.1999998!
        Me.TextBox_検査機関名_発行者名.Left = 0.9055118!
        Me.TextBox_検査機関名_発行者名.MultiLine = False
        Me.TextBox_検査機関名_発行者名.Name = "TextBox_検査機関名_発行者名"
        Me.TextBox_検査機関名_発行者名.OutputFormat = resources.GetString("TextBox_検査機関名_発行者名.OutputFormat")
        Me.TextBox_検査機関名_発行者名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: no" & _
            "wrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_発行者名.Text = Nothing
        Me.TextBox_検査機関名_発行者名.Top = 1.811024!
        Me.TextBox_検査機関名_発行者名.Width = 6.711!
        '
        'TextBox_計画書第一面_様式第一
        '
        Me.TextBox_計画書第一面_様式第一.Height = 0.3565748!
        Me.TextBox_計画書第一面_様式第一.Left = 0.5905512!
        Me.TextBox_計画書第一面_様式第一.Name = "TextBox_計画書第一面_様式第一"
        Me.TextBox_計画書第一面_様式第一.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middl" & _
            "e; ddo-char-set: 128"
        Me.TextBox_計画書第一面_様式第一.Text = "様式第一（第三条第一項関係）（日本産業規格Ａ列４番）"
        Me.TextBox_計画書第一面_様式第一.Top = 0.3937008!
        Me.TextBox_計画書第一面_様式第一.Width = 5.11811!
        '
        'TextBox_検査機関名_確認申請書_建築物_記載内容
        '
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.CanGrow = False
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Height = 0.6145669!
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Left = 0.5905512!
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.LineSpacing = 2.0!
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Name = "TextBox_検査機関名_確認申請書_建築物_記載内容"
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.OutputFormat = resources.GetString("TextBox_検査機関名_確認申請書_建築物_記載内容.OutputFormat")
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: inh" & _
            "erit; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Text = "　建築物のエネルギー消費性能の向上等に関する法律第11条第１項（同法第14条第２項において読み替" & _
            "えて適用する場合を含む。）の規定により、建築物エネルギー消費性能確保計画を提出します。この計画書及び添付図書に記載の事項は、事実に相違ありません。"
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Top = 5.984252!
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Width = 7.259449!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937008!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905512!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937008!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 11.22047!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937008!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 1.285036!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.595669!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label6.Text = ""
        Me.Label6.Top = 9.340945!
        Me.Label6.Width = 1.283071!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.5901575!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt"
        Me.Label1.Text = "（本欄には記入しないでください。）"
        Me.Label1.Top = 8.814174!
        Me.Label1.Width = 2.635433!
        '
        'TextBox_設計者_住所
        '
        Me.TextBox_設計者_住所.CanGrow = False
        Me.TextBox_設計者_住所.Height = 0.01968504!
        Me.TextBox_設計者_住所.Left = 1.373228!
        Me.TextBox_設計者_住所.MultiLine = False
        Me.TextBox_設計者_住所.Name = "TextBox_設計者_住所"
        Me.TextBox_設計者_住所.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_住所.Text = Nothing
        Me.TextBox_設計者_住所.Top = 5.331891!
        Me.TextBox_設計者_住所.Width = 6.302756!
        '
        'TextBox_バージョン
        '
        Me.TextBox_バージョン.CanGrow = False
        Me.TextBox_バージョン.Height = 0.1968504!
        Me.TextBox_バージョン.Left = 5.905512!
        Me.TextBox_バージョン.MultiLine = False
        Me.TextBox_バージョン.Name = "TextBox_バージョン"
        Me.TextBox_バージョン.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: bottom" & _
            "; white-space: nowrap; ddo-char-set: 1"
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
        '計画書_第1面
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
        Me.PrintWidth = 8.26811!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; c" & _
                    "olor: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_設計者氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_設計者_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_適合判定通知書番号欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_計画書第一面_様式第一, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認申請書_建築物_記載内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
