' Fills one detail record of page 3 of a report from its XML data source each time the section is
' formatted. Address parts are joined into one line and later wrapped. Numeric use and work-type
' codes become filled or empty box glyphs. Dates are passed through a Japanese-calendar
' conversion.
Namespace Reports
Public Class 計画書_第3面

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' Field lookups below use paths relative to the current record of this data source.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        ' バージョン
        Me.TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport

        '1.地名地番
        Me.TextBox_地名地番.Text = ModTools.NothingToEmpty(ds.Field("地名地番/都道府県")) & _
                                ModTools.NothingToEmpty(ds.Field("地名地番/市区郡")) & _
                                ModTools.NothingToEmpty(ds.Field("地名地番/区町村")) & _
                                ModTools.NothingToEmpty(ds.Field("地名地番/番地"))

        '備考
        Me.TextBox_備考.Text = ModTools.NothingToEmpty(ds.Field("備考")) & Environment.NewLine

        ' 6.建築物の用途
        TextBox_建築物の用途_非住宅建築物.Text = "□"
        ' Every box is reset to empty first, so only the box matching the code is filled, and an
        ' unmatched code leaves all boxes empty.
        TextBox_建築物の用途_複合建築物.Text = "□"
        TextBox_建築物の用途_一戸建ての住宅.Text = "□"
        TextBox_建築物の用途_共同住宅等.Text = "□"
        ' For example, code "3" fills only the detached-house box.
        Select Case ModTools.NothingToEmpty(ds.Field("建築物の用途"))
            Case "1"
                Me.TextBox_建築物の用途_非住宅建築物.Text = "■"
            Case "2"
                Me.TextBox_建築物の用途_複合建築物.Text = "■"
            Case "3"
                Me.TextBox_建築物の用途_一戸建ての住宅.Text = "■"
            Case "4"
                Me.TextBox_建築物の用途_共同住宅等.Text = "■"
        End Select

        ' 工事種別
        TextBox_工事種別_新築.Text = "□"
        TextBox_工事種別_増築.Text = "□"
        TextBox_工事種別_改築.Text = "□"
        ' Same pattern: code "2" fills only the extension box.
        Select Case ModTools.NothingToEmpty(ds.Field("工事種別"))
            Case "1"
                Me.TextBox_工事種別_新築.Text = "■"
            Case "2"
                Me.TextBox_工事種別_増築.Text = "■"
            Case "3"
                Me.TextBox_工事種別_改築.Text = "■"
        End Select

        '8.構造
        If Not String.IsNullOrEmpty(TextBox_構造_一部.Text) Then
            ' The label is shown only when the partial-structure box already holds text, since
            ' this method never sets that box.
            Label9.Visible = True
        Else
            Label9.Visible = False
        End If

        '10.工事着手予定年月日
        TextBox_工事着手予定年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("工事着手予定年月日"))

        '11.工事完了予定年月日
        TextBox_工事完了予定年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("工事完了予定年月日"))

        '行折り返し
        Me.TextBox_地名地番.Text = ModTools.NewWordWrap(Me.TextBox_地名地番.Text, 109)

    End Sub

End Class
End Namespace
