' Fills a section report: each page header shows the application version, and each detail pass
' builds a wrapped address from four XML data source fields and tidies the other text boxes. The
' layoutActionCount field carries state between detail passes.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Public Class 計画書_別紙_その他の設計者

    ''' <summary>
    ''' Kept for the life of the report instance and never reset, so only the first three
    ''' Detail_Format passes set PrintSection.
    ''' </summary>
    Dim layoutActionCount As Integer = 0

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport   ' バージョン情報
    End Sub

    ''' <summary>
    ''' DirectCast throws if the report's DataSource is not an XMLDataSource.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        '================================================================================================
        '   Name    :   Detail_Format
        '================================================================================================
        Dim oXDS As GrapeCity.ActiveReports.Data.XMLDataSource = DirectCast(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        '-- 2013/08/21追記-----------------------------------------------------------------------------
        'ページ制御が狂っていたのを修正
        If layoutActionCount < 3 Then
            'メイン
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            ' From the fourth pass onward, LayoutAction is left as the engine set it.
            layoutActionCount += 1

        End If
        '-- 2013/08/21追記-----------------------------------------------------------------------------

        'ニ.郵便番号
        ModTools.SpaceTrim(TextBox_郵便番号)

        'へ.電話番号
        ModTools.SpaceTrim(TextBox_電話番号)


        '--（共通）-----------
        TextBox_所在地.Text = ModTools.NothingToEmpty(oXDS.Field("所在地_都道府県", False)) _
                            & ModTools.NothingToEmpty(oXDS.Field("所在地_市区郡", False)) _
                            & ModTools.NothingToEmpty(oXDS.Field("所在地_区町村", False)) _
                            & ModTools.NothingToEmpty(oXDS.Field("所在地_番地", False))
        ' Wraps the joined address at 95, while the design-documents box below wraps its own text
        ' at 87.
        TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 95)                           'ホ.所在地

        ' ト.作成した設計図書
        ' ---- 2013/08/23追記 ----
        TextBox_作成した設計図書.Text = ModTools.NewWordWrap(TextBox_作成した設計図書.Text, 87)
        ' ---- 2013/08/23追記 ----

    End Sub

End Class
End Namespace
