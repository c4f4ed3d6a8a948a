' Fills the report's detail section from an XML data source each time ActiveReports formats that
' section. Detail_Format reads values by XPath-style paths and joins name and address parts into
' single text boxes. It then marks one of two check boxes for the 確認の申請 status and, last of all,
' rewraps the long texts with NewWordWrap. The order matters: text is assembled first and wrapped
' last, so wrapping sees the full joined strings.
Namespace Reports
Partial Public Class 計画書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Text boxes for the second and third entries under その他の設計者. In Detail_Format, their 郵便番号 and
    ''' 電話番号 boxes go through SpaceTrim and their 作成又は確認した設計図書 boxes go through NewWordWrap.
    ''' </summary>
    Private WithEvents TextBox_その他の設計者_設計者_2_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_作成又は確認した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_作成又は確認した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_建築士事務所名_登録先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_資格_登録先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Detail_Format never touches these numbered labels or the shapes and lines declared below.
    ''' </summary>
    Private WithEvents Label245 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label247 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label248 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label251 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label252 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label268 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Check-mark boxes for the 確認の申請 status. Detail_Format writes ■ into one and □ into the other,
    ''' but only when the status is "1" or "2".
    ''' </summary>
    Private WithEvents TextBox_確認の申請の申請_申請済 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label269 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_確認の申請の申請_未申請 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label270 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_構造計算適合性判定機関_申請済_左かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Receives 確認の申請/判定機関 only when the status is "1", while TextBox_確認の申請_未申請 receives it only
    ''' when the status is "2", so Detail_Format fills at most one of the two.
    ''' </summary>
    Private WithEvents TextBox_確認の申請_申請済 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_構造計算適合性判定機関_申請済_右かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_構造計算適合性判定機関_未申請_左かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_確認の申請_未申請 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_構造計算適合性判定機関_未申請_右かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Set to GlobalConst.ApplicationVersionForReport on every Detail format.
    ''' </summary>
    Private WithEvents TextBox_バージョン As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Handles the Detail section's Format event, which ActiveReports raises before the section is
    ''' rendered.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' DataSource is converted to XMLDataSource implicitly. A source of another type makes this
        ' line throw InvalidCastException, and Nothing yields Nothing, so the first Field call
        ' below would then fail.
        Dim obj_xml As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        'バージョン
        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport

        ' SpaceTrim receives the control itself, not its text, and runs before any text is
        ' assembled. None of these twelve boxes is reassigned later in this handler.
        SpaceTrim(TextBox_建築主_郵便番号)
        SpaceTrim(TextBox_建築主_電話番号)
        SpaceTrim(TextBox_代理者_郵便番号)
        SpaceTrim(TextBox_代理者_電話番号)
        SpaceTrim(TextBox_設計者_郵便番号)
        SpaceTrim(TextBox_設計者_電話番号)
        SpaceTrim(TextBox_その他の設計者_設計者_1_郵便番号)
        SpaceTrim(TextBox_その他の設計者_設計者_1_電話番号)
        SpaceTrim(TextBox_その他の設計者_設計者_2_郵便番号)
        SpaceTrim(TextBox_その他の設計者_設計者_2_電話番号)
        SpaceTrim(TextBox_その他の設計者_設計者_3_郵便番号)
        SpaceTrim(TextBox_その他の設計者_設計者_3_電話番号)


        '建築主
        TextBox_建築主_フリガナ.Text = NothingToEmpty(obj_xml.Field("建築主/会社名のフリガナ", False)) _
                                & " " & NothingToEmpty(obj_xml.Field("建築主/氏名のフリガナ", False))

        ' Company name and person name are joined with one literal space, so "A" and "B" give "A
        ' B". The space is always added, so two empty parts still leave " " for NewWordWrap to
        ' receive later.
        TextBox_建築主_氏名.Text = NothingToEmpty(obj_xml.Field("建築主/会社名", False)) _
                                & " " & NothingToEmpty(obj_xml.Field("建築主/氏名", False))

        ' Address parts are joined in the order 都道府県, 市区郡, 区町村, 番地 with no separator, so "X", "Y",
        ' "Z" and "1" give "XYZ1".
        TextBox_建築主_住所.Text = NothingToEmpty(obj_xml.Field("建築主/住所_都道府県", False)) _
                                & NothingToEmpty(obj_xml.Field("建築主/住所_市区郡", False)) _
                                & NothingToEmpty(obj_xml.Field("建築主/住所_区町村", False)) _
                                & NothingToEmpty(obj_xml.Field("建築主/住所_番地", False))

        '代理者
        TextBox_代理者_住所.Text = NothingToEmpty(obj_xml.Field("代理者/所在地_都道府県", False)) _
                                & NothingToEmpty(obj_xml.Field("代理者/所在地_市区郡", False)) _
                                & NothingToEmpty(obj_xml.Field("代理者/所在地_区町村", False)) _
                                & NothingToEmpty(obj_xml.Field("代理者/所在地_番地", False))

        '設計者
        TextBox_設計者_所在地.Text = NothingToEmpty(obj_xml.Field("設計者/所在地_都道府県", False)) _
                                 & NothingToEmpty(obj_xml.Field("設計者/所在地_市区郡", False)) _
                                 & NothingToEmpty(obj_xml.Field("設計者/所在地_区町村", False)) _
                                 & NothingToEmpty(obj_xml.Field("設計者/所在地_番地", False))


        ' The XPath indexes [1], [2] and [3] select the first three 設計者 elements under その他の設計者.
        ' Each fills its own text box with the same four-part join.
        TextBox_その他の設計者_設計者_1_所在地.Text = NothingToEmpty(obj_xml.Field("その他の設計者/設計者[1]/所在地_都道府県", False)) _
                                              & NothingToEmpty(obj_xml.Field("その他の設計者/設計者[1]/所在地_市区郡", False)) _
                                              & NothingToEmpty(obj_xml.Field("その他の設計者/設計者[1]/所在地_区町村", False)) _
                                              & NothingToEmpty(obj_xml.Field("その他の設計者/設計者[1]/所在地_番地", False))
        TextBox_その他の設計者_設計者_2_所在地.Text = NothingToEmpty(obj_xml.Field("その他の設計者/設計者[2]/所在地_都道府県", False)) _
                                           & NothingToEmpty(obj_xml.Field("その他の設計者/設計者[2]/所在地_市区郡", False)) _
                                           & NothingToEmpty(obj_xml.Field("その他の設計者/設計者[2]/所在地_区町村", False)) _
                                           & NothingToEmpty(obj_xml.Field("その他の設計者/設計者[2]/所在地_番地", False))
        TextBox_その他の設計者_設計者_3_所在地.Text = NothingToEmpty(obj_xml.Field("その他の設計者/設計者[3]/所在地_都道府県", False)) _
                                           & NothingToEmpty(obj_xml.Field("その他の設計者/設計者[3]/所在地_市区郡", False)) _
                                           & NothingToEmpty(obj_xml.Field("その他の設計者/設計者[3]/所在地_区町村", False)) _
                                           & NothingToEmpty(obj_xml.Field("その他の設計者/設計者[3]/所在地_番地", False))

        ' Building name and remarks are separated by Environment.NewLine, so the remarks start on
        ' a second line. When both parts are empty strings, the box still holds that line break.
        TextBox_備考.Text = NothingToEmpty(obj_xml.Field("備考/建築物の名称", False)) & System.Environment.NewLine & NothingToEmpty(obj_xml.Field("備考/備考", False))

        '確認の申請
        If NothingToEmpty(obj_xml.Field("確認の申請/確認の申請", False)) = "1" Then '申請済
            TextBox_確認の申請の申請_申請済.Text = "■"
            TextBox_確認の申請の申請_未申請.Text = "□"
            ' 判定機関 goes to the 申請済 box here and to the 未申請 box in the "2" branch, so the other box
            ' is never written.
            TextBox_確認の申請_申請済.Text = NothingToEmpty(obj_xml.Field("確認の申請/判定機関", False))

        ElseIf NothingToEmpty(obj_xml.Field("確認の申請/確認の申請", False)) = "2" Then '未申請
            TextBox_確認の申請の申請_申請済.Text = "□"
            TextBox_確認の申請の申請_未申請.Text = "■"
            TextBox_確認の申請_未申請.Text = NothingToEmpty(obj_xml.Field("確認の申請/判定機関", False))

        End If

        'こちらについてもセルの文字がはみ出さないように改行を入れる
        TextBox_建築主_氏名.Text = ModTools.NewWordWrap(TextBox_建築主_氏名.Text, 101)
        ' Wrapping runs after every assignment, so it applies to the fully joined strings. The 建築主
        ' boxes pass 101 as NewWordWrap's second argument.
        TextBox_建築主_フリガナ.Text = ModTools.NewWordWrap(TextBox_建築主_フリガナ.Text, 101)
        TextBox_建築主_住所.Text = ModTools.NewWordWrap(TextBox_建築主_住所.Text, 101)
        ' The 代理者, 設計者 and その他の設計者 boxes pass 87, a smaller value than the 101 used for the 建築主
        ' boxes above.
        TextBox_代理者_住所.Text = ModTools.NewWordWrap(TextBox_代理者_住所.Text, 87)
        TextBox_設計者_所在地.Text = ModTools.NewWordWrap(TextBox_設計者_所在地.Text, 87)
        ' Detail_Format assigns no text to the 作成又は確認した設計図書 boxes, so NewWordWrap wraps whatever
        ' text they already carry at this point.
        TextBox_設計者_作成又は確認した設計図書.Text = ModTools.NewWordWrap(TextBox_設計者_作成又は確認した設計図書.Text, 87)
        TextBox_その他の設計者_設計者_1_所在地.Text = ModTools.NewWordWrap(TextBox_その他の設計者_設計者_1_所在地.Text, 87)
        TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = ModTools.NewWordWrap(TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 87)
        TextBox_その他の設計者_設計者_2_所在地.Text = ModTools.NewWordWrap(TextBox_その他の設計者_設計者_2_所在地.Text, 87)
        TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = ModTools.NewWordWrap(TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 87)
        TextBox_その他の設計者_設計者_3_所在地.Text = ModTools.NewWordWrap(TextBox_その他の設計者_設計者_3_所在地.Text, 87)
        ' The third その他の設計者 entry is the last one wrapped. This handler neither reads nor wraps a
        ' fourth entry.
        TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = ModTools.NewWordWrap(TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 87)
    End Sub

End Class

End Namespace
