Imports JALMETRO.ModTools

Imports GrapeCity.ActiveReports

Namespace Reports
Public Class 計画通知書_第1面

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        '一番下のテキスト
        TextBox_検査機関名_発行者名.Text = GetBottomText()

        '申請者
        Dim xmldata = CType(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        ' The five designer controls are handed over as one UnManageSection, so the subreport
        ' fills them from the same XML source assigned just below.
        Dim reportSection As New 表紙_申請者(New RequesterControlsList.UnManageSection() _
                                                              {New RequesterControlsList.UnManageSection( _
                                                              Label_設計者氏名, _
                                                             TextBox_設計者_住所, _
                                                             TextBox_設計者_会社名, _
                                                             TextBox_設計者_氏名, _
                                                             Label_設計者_印)})
        reportSection.DataSource = xmldata
        SubReport_申請者.Report = reportSection

        'テキストボックスセット
        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport
        TextBox_申請日.Text = ConvertJapanCalendar(xmldata.Field("申請日", False))
        TextBox_計画通知_省エネ計画通知年月日.Text = ConvertJapanCalendar(xmldata.Field("計画通知/省エネ計画通知年月日", False))

        '受付・決裁欄テキスト(本欄には記入しないでください。/日付)
        Label_受付欄_日付.Text = String.Empty
        Label_適合判定通知書番号欄_日付.Text = String.Empty

        If Not String.IsNullOrEmpty(TextBox_計画通知_省エネ計画通知書番号.Text) Then
            TextBox_計画通知_省エネ計画通知書番号.Text = "第　" & TextBox_計画通知_省エネ計画通知書番号.Text & "　号"
        End If
    End Sub

End Class
End Namespace
