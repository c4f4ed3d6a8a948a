' Fills one page of a plan report from an XML data source each time its detail section is
' formatted. It stamps the application version. It then reads coded selections from XML paths and
' marks the matching check boxes with "■". For some choices it also copies numbers, a converted
' date or free text into the fields next to them. The report's DataSource must be an
' XMLDataSource, because the handler converts it to one before reading any field.
Namespace Reports
Partial Public Class 計画書_第6面
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "レポートデザイナーで設定された項目"
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Filled with the application version on every detail format, whatever the data holds.
    ''' </summary>
    Private WithEvents TextBox_バージョン As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region

    ''' <summary>
    ''' Each field is read with ds.Field(path, False) and passed through NothingToEmpty before
    ''' matching. A code outside the listed cases leaves every box untouched, so that section shows
    ''' no mark.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        With Me.DataSource
            ' The conversion fails at runtime if the report was bound to any other data source
            ' type.
            Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource
            ' バージョン
            Me.TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport
            '基準省令附則第2条の適用
            Select Case NothingToEmpty(ds.Field("基準省令附則第2条の適用の有無/適用の有無", False))
                ' Only "1" and "0" set a mark, and each sets just one of the two boxes.
                Case "1"
                    Me.TextBox_基準省令附則第2条の適用の有無_有.Text = "■"
                Case "0"
                    Me.TextBox_基準省令附則第2条の適用の有無_無.Text = "■"
            End Select

            '基準省令附則第4条の適用
            Select Case NothingToEmpty(ds.Field("基準省令附則第4条の適用の有無/適用の有無", False))
                Case "1"
                    Me.TextBox_基準省令附則第4条の適用の有無_有.Text = "■"
                    ' The completion date is read and converted by ConvertJapanCalendar only when
                    ' the code is "1". For "0" the date field stays as designed.
                    Me.TextBox_基準省令附則第4条の適用の有無_竣工年月日.Text = ConvertJapanCalendar(ds.Field("基準省令附則第4条の適用の有無/竣工年月日", False))
                Case "0"
                    Me.TextBox_基準省令附則第4条の適用の有無_無.Text = "■"
            End Select

            Select Case NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/外壁_窓等を通しての熱の損失の防止に関する事項/外壁_窓等を通しての熱の損失の防止に関する事項_選択", False))
                ' Several codes share one box here. For example, "1" and "2" both mark the イ(1)
                ' box, and "4" marks the イ(2) box.
                Case "1", "2"
                    Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Text = "■"
                Case "3", "4"
                    Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Text = "■"
                Case "5"
                    Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Text = "■"
                Case "6"
                    Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = "■"
                    ' The free-text result is copied only for code "6". Any text stored under the
                    ' other codes is ignored.
                    Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Text = NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/外壁_窓等を通しての熱の損失の防止に関する事項/国土交通大臣が認める方法及びその結果", False))
                Case "7"
                    Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Text = "■"
            End Select


            ' Codes "1" and "2" each read the same 第4条第3項 division field, but mark separate boxes
            ' under their own option. Code "1" fills the reference energy, design energy and BEI,
            ' while code "2" fills only BEI.
            Select Case NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/一次エネルギー消費量に関する事項_選択", False))
                Case "1"
                    Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Text = "■"
                    Select Case NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/基準省令第4条第3項に掲げる数値の区分", False))
                        Case "1"
                            Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Text = "■"
                        Case "2"
                            Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Text = "■"
                    End Select

                    Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Value = NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/基準一次エネルギー消費量", False))
                    Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Value = NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/設計一次エネルギー消費量", False))
                    Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Value = NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/BEI", False))
                Case "2"
                    Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Text = "■"
                    Select Case NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/基準省令第4条第3項に掲げる数値の区分", False))
                        Case "1"
                            Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Text = "■"
                        Case "2"
                            Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Text = "■"
                    End Select
                    Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Value = NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/BEI", False))
                ' Code "3" marks its box and copies no values.
                Case "3"
                    Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Text = "■"
                Case "4"
                    Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = "■"
                    ' As with the wall section, the text is copied only when its own option, "4",
                    ' is chosen.
                    Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果_テキスト.Text = NothingToEmpty(ds.Field("住宅部分のエネルギー消費性能/一次エネルギー消費量に関する事項/国土交通大臣が認める方法及びその結果", False))
            End Select

        End With
    End Sub
End Class
End Namespace
