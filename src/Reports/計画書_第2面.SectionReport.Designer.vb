Namespace Reports
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 計画書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
End Namespace
