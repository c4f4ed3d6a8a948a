Namespace Reports
Partial Public Class 計画書_第5面
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Designerで設定したコントロール"
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
#End Region

End Class
End Namespace
