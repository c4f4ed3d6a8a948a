' Fills the fourth page of the consolidated plan report from an XML data source while its detail
' section is being formatted. Detail_Format passes every field through ModTools.NothingToEmpty
' before testing it. Code fields choose one text box to mark with "■". The free-text use entries
' are joined into one line. One code is looked up in a selection-list XML file, and the two
' envelope baseline values are shown as a pair.
Imports System.Xml.XPath
Imports GrapeCity.ActiveReports

Namespace Reports
Partial Public Class 計画書_第4面_集約版
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls are declared WithEvents so the report can raise their events into this class. Only
    ''' those whose Text is set in Detail_Format change from their design-time content.
    ''' </summary>
    Private WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label129 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_外皮性能集計表_外皮基準値_UA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_外皮性能集計表_外皮基準値_HAC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_備考_複合建築物における非住宅部分の床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_備考_上記床面積から開放部分を除いた床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label133 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak1 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Seventh box of the exterior-wall applied-standard group; only Case "7" in Detail_Format
    ''' marks it.
    ''' </summary>
    Private WithEvents TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Fifth box of the primary-energy applied-standard group; only Case "5" in Detail_Format marks
    ''' it.
    ''' </summary>
    Private WithEvents TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Runs as the detail section is formatted, and every value comes from the current record of
    ''' the bound data source. Check boxes are only ever given "■", so a box that is not selected
    ''' keeps its design-time text.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format


        ' Me.DataSource is converted to XMLDataSource here, so the report must be bound to one.
        ' ds.Field then reads each slash-separated path from the current record.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource
        Me.TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport

        ''非住宅の用途の部分を集約
        Dim sb As New System.Text.StringBuilder

        ' There are three use entries, each made of a summary (概要) and a division (区分). Each
        ' division is shown in parentheses after its summary.
        Dim category0 As String = ModTools.NothingToEmpty(ds.Field("非住宅部分の用途/区分1"))
        Dim category1 As String = ModTools.NothingToEmpty(ds.Field("非住宅部分の用途/概要1"))
        Dim category2 As String = ModTools.NothingToEmpty(ds.Field("非住宅部分の用途/区分2"))
        Dim category3 As String = ModTools.NothingToEmpty(ds.Field("非住宅部分の用途/概要2"))
        Dim category4 As String = ModTools.NothingToEmpty(ds.Field("非住宅部分の用途/区分3"))
        Dim category5 As String = ModTools.NothingToEmpty(ds.Field("非住宅部分の用途/概要3"))

        '1
        sb.Append(category1)
        ' The first summary is appended even when empty, so a division on its own yields text
        ' starting with " ( ". For example, summary "Office" with division "A" gives "Office ( A
        ' )".
        If Not String.IsNullOrEmpty(category0) Then
            sb.AppendFormat(" ( {0} )", category0)
        End If

        '2
        If Not String.IsNullOrEmpty(category3) Then
            ' Later entries are preceded by four spaces. With entry 2 as "Shop" and "B", the text
            ' becomes "Office ( A )    Shop ( B )". A division whose summary is empty is appended
            ' straight after the previous entry.
            sb.AppendFormat("    {0}", category3)
        End If
        If Not String.IsNullOrEmpty(category2) Then
            sb.AppendFormat(" ( {0} )", category2)
        End If

        '3
        If Not String.IsNullOrEmpty(category5) Then
            sb.AppendFormat("    {0}", category5)
        End If
        If Not String.IsNullOrEmpty(category4) Then
            sb.AppendFormat(" ( {0} )", category4)
        End If

        ' If all six fields are empty, the box is set to an empty string.
        Me.TextBox_非住宅部分の用途.Text = sb.ToString

        '建築物の用途
        ' The codes are compared as exact strings, so "01" or " 1" match no case and mark nothing.
        ' Any code outside 1–4 also leaves every box unmarked.
        Select Case ModTools.NothingToEmpty(ds.Field("建築物のエネルギー消費性能/建築物の用途"))
            ' The cases are mutually exclusive, so at most one purpose box receives "■" per
            ' record.
            Case "1"
                'TextBox_建築物の用途_非住宅建築物
                TextBox_建築物の用途_非住宅建築物.Text = "■"
            Case "2"
                'TextBox_建築物の用途_複合建築物
                TextBox_建築物の用途_複合建築物.Text = "■"
            Case "3"
                'TextBox_建築物の用途_一戸建ての住宅
                TextBox_建築物の用途_一戸建ての住宅.Text = "■"
            Case "4"
                'TextBox_建築物の用途_共同住宅等
                TextBox_建築物の用途_共同住宅等.Text = "■"
        End Select

        '非住宅部分_適用した基準
        ' Only codes 1–4 are handled. Any other value, including empty, leaves all four
        ' applied-standard boxes unmarked.
        Select Case ModTools.NothingToEmpty(ds.Field("建築物のエネルギー消費性能/非住宅部分/適用した基準"))
            ' Each applied-standard code maps to the box with the same numeric suffix.
            Case "1"
                'TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_1
                TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Text = "■"
            Case "2"
                'TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_2
                TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Text = "■"
            Case "3"
                'TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_3
                TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Text = "■"
            Case "4"
                'TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_4
                TextBox_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Text = "■"
        End Select

        '非住宅部分_モデル建物法
        ' Only codes 1 and 2 are handled. Any other value marks neither model-building-method box.
        Select Case ModTools.NothingToEmpty(ds.Field("建築物のエネルギー消費性能/非住宅部分/モデル建物法"))
            ' Code "1" marks box _1 and code "2" marks box _2; the two are never marked together.
            Case "1"
                'TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1
                TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Text = "■"
            Case "2"
                'TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2
                TextBox_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Text = "■"
        End Select

        '住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準
        ' This field uses codes 1–7, with one text box for each code. Adding a code needs both a
        ' new box and a new case here.
        Select Case ModTools.NothingToEmpty(ds.Field("建築物のエネルギー消費性能/住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項/適用した基準"))
            Case "1"
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.Text = "■"
            Case "2"
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Text = "■"
            Case "3"
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Text = "■"
            Case "4"
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Text = "■"
            Case "5"
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Text = "■"
            Case "6"
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Text = "■"
            Case "7"
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Text = "■"
        End Select

        '住宅部分_一次エネルギー消費量に関する事項_適用した基準
        ' This field uses codes 1–5. Unlisted values mark nothing.
        Select Case ModTools.NothingToEmpty(ds.Field("建築物のエネルギー消費性能/住宅部分_一次エネルギー消費量に関する事項/適用した基準"))
            Case "1"
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Text = "■"
            Case "2"
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Text = "■"
            Case "3"
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Text = "■"
            Case "4"
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Text = "■"
            Case "5"
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Text = "■"
        End Select

        ''住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等
        Dim 数値の区分等 As String = ModTools.NothingToEmpty(ds.Field("建築物のエネルギー消費性能/住宅部分_一次エネルギー消費量に関する事項/基準省令第4条第3項に掲げる数値の区分等"))
        ' The lookup runs only when a code is present. An empty field leaves this box at its
        ' design-time text.
        If Not String.IsNullOrEmpty(数値の区分等) Then
            ' The code is inserted unquoted into the XPath predicate, so @ID is compared as a
            ' number: "3" matches an Item whose ID is "3" or "03". The list file path comes from
            ' AppSettings.GetFilePath_選択リスト, and the file is parsed again on every call.
            Dim xElem = XElement.Load(AppSettings.GetFilePath_選択リスト()).XPathSelectElement(String.Format("./基準省令第4条第3項に掲げる数値の区分等/Item[@ID={0}]", 数値の区分等))
            ' Value returns the matched Item element's entire text content, including text in any
            ' child elements.
            Me.TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Text = xElem.Value
        End If


        ' The UA and HAC baselines are read as strings and shown without any number formatting.
        Dim 外皮基準値_UA As String = ModTools.NothingToEmpty(ds.Field("建築物のエネルギー消費性能/外皮性能/外皮基準値_UA"))
        Dim 外皮基準値_HAC As String = ModTools.NothingToEmpty(ds.Field("建築物のエネルギー消費性能/外皮性能/外皮基準値_HAC"))

        ' A dash replaces an empty value only when its partner is filled, so a value never appears
        ' beside a blank. UA "0.87" with HAC "" shows 0.87 and ―. Two empty fields leave both
        ' boxes blank, and two filled fields show both values.
        Me.TextBox_外皮性能集計表_外皮基準値_UA.Text = If(String.IsNullOrEmpty(外皮基準値_UA) AndAlso (Not String.IsNullOrEmpty(外皮基準値_HAC)), "―", 外皮基準値_UA)
        ' This mirrors the UA rule with the roles swapped. HAC "1.2" with UA "" sets this box to
        ' 1.2, while the line above puts ― in the UA box.
        Me.TextBox_外皮性能集計表_外皮基準値_HAC.Text = If(String.IsNullOrEmpty(外皮基準値_HAC) AndAlso (Not String.IsNullOrEmpty(外皮基準値_UA)), "―", 外皮基準値_HAC)

    End Sub

End Class
End Namespace
