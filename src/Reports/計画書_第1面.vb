' Fills the detail section each time it formats: footer text, a requester subreport sharing this
' report's XML data, the version, and the application date converted by
' ModTools.ConvertJapanCalendar.
Namespace Reports
Public Class 計画書_第1面

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Me.TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText()

        ' CType throws InvalidCastException if DataSource is not an XMLDataSource.
        Dim xds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        Dim sarray(0) As RequesterControlsList.UnManageSection
        sarray(0) = New RequesterControlsList.UnManageSection( _
                           Label_設計者氏名, TextBox_設計者_住所, TextBox_設計者_会社名, TextBox_設計者_氏名, Label_設計者_印)
        Dim osr As New 表紙_申請者(sarray)
        ' The subreport reads the same XMLDataSource instance as this report.
        osr.DataSource = xds
        Me.SubReport_申請者.Report = osr

        'バージョン
        Me.TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport

        '申請日
        Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(xds.Field("申請日", False))

        ' Both date labels are blanked on every format.
        Me.Label_受付欄_日付.Text = String.Empty
        Me.Label_適合判定通知書番号欄_日付.Text = String.Empty

    End Sub

End Class
End Namespace
