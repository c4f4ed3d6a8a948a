Namespace Reports
Partial Public Class 変更計画書_第1面

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Me.TextBox_検査機関名_発行者名.Text = GetBottomText()

        ' The report's DataSource is used as an XMLDataSource here.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        '申請者
        Dim unManageSections(0) As RequesterControlsList.UnManageSection
        unManageSections(0) = New RequesterControlsList.UnManageSection(Label_設計者氏名, TextBox_設計者_住所, TextBox_設計者_会社名, TextBox_設計者_氏名, Label_設計者_印)

        Dim seinshMMLong As New 表紙_申請者(unManageSections)

        ' The applicant subreport reads the same XML data source as this page.
        seinshMMLong.DataSource = ds
        SubReport_申請者.Report = seinshMMLong

        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport

        TextBox_申請日.Text = ConvertJapanCalendar(ds.Field("申請日", False))

        Label_受付欄_日付.Text = String.Empty
        Label_適合判定通知書番号欄_日付.Text = String.Empty


        TextBox_計画変更_変更計画書_適合判定通知書交付年月日.Text = ConvertJapanCalendar(ds.Field("計画変更_変更計画書/適合判定通知書交付年月日", False))
        TextBox_計画変更_変更計画書_適合判定通知書交付者.Text = NothingToEmpty(ds.Field("計画変更_変更計画書/適合判定通知書交付者_機関名", False)) & "  " & NothingToEmpty(ds.Field("計画変更_変更計画書/適合判定通知書交付者_代表者名", False))

        If Not String.IsNullOrEmpty(Me.TextBox_計画変更_変更計画書_適合判定通知書番号.Text) Then
            Me.TextBox_計画変更_変更計画書_適合判定通知書番号.Text = "第　" & Me.TextBox_計画変更_変更計画書_適合判定通知書番号.Text & "　号"
        End If

    End Sub

End Class
End Namespace
