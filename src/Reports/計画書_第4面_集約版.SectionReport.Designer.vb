Namespace Reports
'''<summary>
'''計画書_第4面_集約版 の概要の説明です。
'''</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 計画書_第4面_集約版
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
End Namespace
