' Fills the first page of the plan change notice each time the detail band is formatted, reading
' dates, names and numbers from the report's XML data source. Dates go through
' ModTools.ConvertJapanCalendar, and the applicant subreport is bound to the same data source.
Namespace Reports
Partial Public Class 計画変更通知書_第1面

    Public Sub New()
        InitializeComponent()
    End Sub

    'TFS #9165 開始 2016.02.24
    '明細_Format
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' The issuing body's footer text comes from ModTools.GetBottomText.
        TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText()

        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        ' The designer's label and text boxes are handed to the applicant subreport as one
        ' UnManageSection, and the subreport shares this report's data source.
        Dim rpt申請者 As New 表紙_申請者(New RequesterControlsList.UnManageSection() {New RequesterControlsList.UnManageSection(Me.Label_設計者氏名, Me.TextBox_設計者_住所, Me.TextBox_設計者_会社名, Me.TextBox_設計者_氏名, Me.Label_設計者_印)})
        rpt申請者.DataSource = ds
        SubReport_申請者.Report = rpt申請者

        'バージョン
        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport

        '申請日
        TextBox_申請日.Text = ModTools.ConvertJapanCalendar(ds.Field("申請日", False))

        '計画通知_省エネ計画通知年月日
        TextBox_計画通知_省エネ計画通知年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("計画通知/省エネ計画通知年月日", False))

        ' Both date labels are blanked on each format, so these boxes print empty.
        Label_受付欄_日付.Text = String.Empty
        Label_適合判定通知書番号欄_日付.Text = String.Empty

        '計画変更通知_交付年月日
        TextBox_計画変更_変更計画書_適合判定通知書交付年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("計画変更_変更計画書/適合判定通知書交付年月日", False))

        '計画変更通知_交付者
        ' 計画変更_変更計画書/適合判定通知書交付者_機関名 + "  "+ 計画変更_変更計画書/適合判定通知書交付者_代表者名
        TextBox_計画変更_変更計画書_適合判定通知書交付者.Text = (ModTools.NothingToEmpty(ds.Field("計画変更_変更計画書/適合判定通知書交付者_機関名", False)) + "  " +
                                                          ModTools.NothingToEmpty(ds.Field("計画変更_変更計画書/適合判定通知書交付者_代表者名", False)))

        'TFS #7591 適合番号――適合年月日　改行追加　開始
        '計画変更_変更計画書/適合判定通知書番号
        If Not String.IsNullOrEmpty(TextBox_計画変更_変更計画書_適合判定通知書番号.Text) Then
            TextBox_計画変更_変更計画書_適合判定通知書番号.Text = "第" & ChrW(12288) & TextBox_計画変更_変更計画書_適合判定通知書番号.Text & ChrW(12288) & "号"
        End If

        '計画通知_省エネ計画通知書番号
        If Not String.IsNullOrEmpty(TextBox_計画通知_省エネ計画通知書番号.Text) Then
            TextBox_計画通知_省エネ計画通知書番号.Text = "第" & ChrW(12288) & TextBox_計画通知_省エネ計画通知書番号.Text & ChrW(12288) & "号"
        End If
        'TFS #7591 適合番号――適合年月日　改行追加　終了

    End Sub
    'TFS #9165 終了 2016.02.24

End Class
End Namespace
