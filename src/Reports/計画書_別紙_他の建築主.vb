' Fills each detail band from the bound XML record by joining address parts and pairing company
' and person names and readings, then wrapping the results at width 95, while the page header
' shows the application version.
Namespace Reports
Public Class 計画書_別紙_他の建築主

    'ページヘッダーの書式設定イベント
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport
    End Sub


    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The report's DataSource is used as an XML data source, and each Field call below reads a
        ' named field from it.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        '文字列連結(ややこしい改行等は自動的に空白に置換)
        TextBox_住所.Text = ModTools.NothingToEmpty(ds.Field("住所_都道府県", False)) & ModTools.NothingToEmpty(ds.Field("住所_市区郡", False)) & ModTools.NothingToEmpty(ds.Field("住所_区町村", False)) & ModTools.NothingToEmpty(ds.Field("住所_番地", False))

        '電話番号はフォーマットのまま印字する
        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)

        '会社名のフリガナと氏名のフリガナを合成
        TextBox_フリガナ.Text = ModTools.NothingToEmpty(ds.Field("会社名のフリガナ", False)) & "  " & ModTools.NothingToEmpty(ds.Field("氏名のフリガナ", False))
        '会社名と氏名を合成
        TextBox_氏名.Text = ModTools.NothingToEmpty(ds.Field("会社名", False)) & "  " & ModTools.NothingToEmpty(ds.Field("氏名", False))

        '長文カット（必要に応じて改行挿入）
        TextBox_氏名.Text = ModTools.NewWordWrap(TextBox_氏名.Text, 95)
        ' The reading is wrapped only after joining, so the company reading, the two-space gap and
        ' the person reading are measured against 95 together.
        TextBox_フリガナ.Text = ModTools.NewWordWrap(TextBox_フリガナ.Text, 95)
        ' The address is likewise wrapped as one string after its four parts are joined.
        TextBox_住所.Text = ModTools.NewWordWrap(TextBox_住所.Text, 95)
    End Sub


End Class
End Namespace
