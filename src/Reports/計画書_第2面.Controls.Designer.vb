Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
	''' <summary>
	''' 計画書_第2面.
	''' </summary>
Partial Public Class 計画書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport
	#Region "ActiveReports デザイナで生成されたコード"
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox_建築主_フリガナ As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_建築主_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_建築主_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_建築主_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_建築主_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox_代理者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_代理者_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_代理者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_代理者_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_代理者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_設計者_作成又は確認した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox_その他の設計者_設計者_1_作成又は確認した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox_その他の設計者_設計者_1_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_その他の設計者_設計者_1_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_その他の設計者_設計者_1_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox_その他の設計者_設計者_2_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
	#End Region
End Class
End Namespace
