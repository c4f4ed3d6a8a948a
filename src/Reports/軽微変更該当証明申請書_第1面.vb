Namespace Reports
Public Class 軽微変更該当証明申請書_第1面

    ''' <summary>
    ''' Runs when the detail section is formatted; it reads fields from the report's XML data source
    ''' and writes them into the controls.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText()

        ' DirectCast throws unless the data source is an XMLDataSource.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DirectCast(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        ' A one-element array wraps the 設計者 label and text boxes and goes to the 表紙_申請者 subreport,
        ' which is given this report's own XML data source.
        Dim unm(0) As RequesterControlsList.UnManageSection
        unm(0) = New RequesterControlsList.UnManageSection(Label_設計者氏名, TextBox_設計者_住所, TextBox_設計者_会社名, TextBox_設計者_氏名, Label_設計者_印)
        Dim subRpt As New 表紙_申請者(unm)
        subRpt.DataSource = ds
        Me.SubReport_申請者.Report = subRpt

        'コントロールへのデータセット。
        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport
        TextBox_申請日.Text = ModTools.ConvertJapanCalendar(ds.Field("申請日", False))
        ' This and the next line blank the designed 年月日 placeholders.
        Label_受付欄_日付.Text = String.Empty
        Label_適合判定通知書番号欄_日付.Text = String.Empty
        ' Both the 交付年月日 here and the 申請日 above go through ConvertJapanCalendar before display.
        TextBox_計画変更_軽微変更該当証明申請書_適合判定通知書交付年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("計画変更_軽微変更該当証明申請書/適合判定通知書交付年月日", False))
        ' Missing parts become empty, but the two-space separator always prints.
        TextBox_計画変更_軽微変更該当証明申請書_適合判定通知書交付者.Text = ModTools.NothingToEmpty(ds.Field("計画変更_軽微変更該当証明申請書/適合判定通知書交付者_機関名", False)) & "  " & _
                                                                               ModTools.NothingToEmpty(ds.Field("計画変更_軽微変更該当証明申請書/適合判定通知書交付者_代表者名", False))
        If Not String.IsNullOrEmpty(TextBox_計画変更_軽微変更該当証明申請書_適合判定通知書番号.Text) Then TextBox_計画変更_軽微変更該当証明申請書_適合判定通知書番号.Text = "第" & "　" & TextBox_計画変更_軽微変更該当証明申請書_適合判定通知書番号.Text & "　" & "号"

    End Sub
End Class
End Namespace
