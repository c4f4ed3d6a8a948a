' Writes the report version text into the page header, and when the report ends disposes both
' picture controls and clears their images.
Namespace Reports
Partial Public Class 計画書_第4面

    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Runs on each header format, so every page shows the same version.
        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport
    End Sub

    Private Sub 建築計画概要書_第4面_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd

        Picture_付近見取図.Dispose()
        Picture_付近見取図.Image = Nothing

        Picture_配置図.Dispose()
        Picture_配置図.Image = Nothing

    End Sub

End Class
End Namespace
