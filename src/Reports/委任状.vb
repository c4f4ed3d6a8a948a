Imports GrapeCity.ActiveReports

Namespace Reports
''' <summary>
''' Report class whose only shown logic is the Detail section's format handler, which fills up to
''' three appointer slots and the three business marks from the XML data source.
''' </summary>
Public Class 委任状
    ''' <summary>
    ''' ActiveReports raises this as it lays out each Detail section. Nothing here sets Visible back
    ''' to False, so any slot shown depends on the designer's default of hidden for slots 1 and 3.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' DataSource must be an XMLDataSource, since the count below reads a node list from it.
        Dim XmlDs As Data.XMLDataSource = Me.DataSource

        ' バージョン
        TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport

        ' その他の委任者
        Dim cnt As Integer = CType(XmlDs.Field("その他の委任者/委任者", True), System.Xml.XmlNodeList).Count
        ' With no other appointers, the one appointer prints in slot 2, the only slot the designer
        ' leaves visible, so slots 1 and 3 stay hidden and blank.
        If cnt = 0 Then
            ' 委任者は常に1アイテムはある。
            TextBox_委任者_委任者_2_日付.Text = ModTools.ConvertJapanCalendar(XmlDs.Field("委任者/日付"))
            ' Every slot uses ConvertJapanCalendar for the date and NothingToEmpty for the name
            ' and address.
            TextBox_委任者_委任者_2_氏名.Text = ModTools.NothingToEmpty(XmlDs.Field("委任者/氏名"))
            TextBox_委任者_委任者_2_住所.Text = ModTools.NothingToEmpty(XmlDs.Field("委任者/住所"))
        ElseIf cnt = 1 Then
            ' Slot 3 stays hidden here, so two appointers fill slots 1 and 2.
            TextBox_委任者_委任者_1_氏名.Visible = True
            ' Only the name and address labels have a matching Label control to reveal; the date
            ' textbox has none.
            TextBox_委任者_委任者_1_住所.Visible = True
            TextBox_委任者_委任者_1_日付.Visible = True
            Label_委任者_1_氏名.Visible = True
            Label_委任者_1_住所.Visible = True

            ' When other appointers exist, the main appointer moves up to slot 1 so that slot 2
            ' can hold the first other one.
            TextBox_委任者_委任者_1_日付.Text = ModTools.ConvertJapanCalendar(XmlDs.Field("委任者/日付"))
            TextBox_委任者_委任者_1_氏名.Text = ModTools.NothingToEmpty(XmlDs.Field("委任者/氏名"))
            TextBox_委任者_委任者_1_住所.Text = ModTools.NothingToEmpty(XmlDs.Field("委任者/住所"))

            ' XPath positions start at 1, so [1] is the first other appointer.
            TextBox_委任者_委任者_2_日付.Text = ModTools.ConvertJapanCalendar(XmlDs.Field("その他の委任者/委任者[1]/日付"))
            TextBox_委任者_委任者_2_氏名.Text = ModTools.NothingToEmpty(XmlDs.Field("その他の委任者/委任者[1]/氏名"))
            TextBox_委任者_委任者_2_住所.Text = ModTools.NothingToEmpty(XmlDs.Field("その他の委任者/委任者[1]/住所"))
        ElseIf cnt >= 2 Then
            ' 委任者を3枠以上入力していた場合
            TextBox_委任者_委任者_1_氏名.Visible = True
            ' The count is never negative, so these three branches cover every case. For example,
            ' with cnt = 4 only other appointers [1] and [2] are printed, because there are three
            ' slots in all.
            TextBox_委任者_委任者_1_住所.Visible = True
            TextBox_委任者_委任者_1_日付.Visible = True
            Label_委任者_1_氏名.Visible = True
            Label_委任者_1_住所.Visible = True

            ' Slot 3 is made visible only in this branch.
            TextBox_委任者_委任者_3_氏名.Visible = True
            TextBox_委任者_委任者_3_住所.Visible = True
            TextBox_委任者_委任者_3_日付.Visible = True
            Label_委任者_3_氏名.Visible = True
            Label_委任者_3_住所.Visible = True

            TextBox_委任者_委任者_1_日付.Text = ModTools.ConvertJapanCalendar(XmlDs.Field("委任者/日付"))
            TextBox_委任者_委任者_1_氏名.Text = ModTools.NothingToEmpty(XmlDs.Field("委任者/氏名"))
            TextBox_委任者_委任者_1_住所.Text = ModTools.NothingToEmpty(XmlDs.Field("委任者/住所"))

            TextBox_委任者_委任者_2_日付.Text = ModTools.ConvertJapanCalendar(XmlDs.Field("その他の委任者/委任者[1]/日付"))
            TextBox_委任者_委任者_2_氏名.Text = ModTools.NothingToEmpty(XmlDs.Field("その他の委任者/委任者[1]/氏名"))
            TextBox_委任者_委任者_2_住所.Text = ModTools.NothingToEmpty(XmlDs.Field("その他の委任者/委任者[1]/住所"))

            ' [2] is the second other appointer, which fills the last slot.
            TextBox_委任者_委任者_3_日付.Text = ModTools.ConvertJapanCalendar(XmlDs.Field("その他の委任者/委任者[2]/日付"))
            TextBox_委任者_委任者_3_氏名.Text = ModTools.NothingToEmpty(XmlDs.Field("その他の委任者/委任者[2]/氏名"))
            TextBox_委任者_委任者_3_住所.Text = ModTools.NothingToEmpty(XmlDs.Field("その他の委任者/委任者[2]/住所"))
        End If


        ' 委任する業務
        ModTools.decisionDyeBlack_square(XmlDs.Field("委任する業務/計画書に関する手続きその他業務全て"), TextBox_計画書に関する手続き)
        ' Each call hands the helper the field value and its target textbox, and the helper
        ' decides how to mark that box.
        ModTools.decisionDyeBlack_square(XmlDs.Field("委任する業務/軽微変更該当証明申請業務"), TextBox_軽微変更該当証明申請業務)
        ModTools.decisionDyeBlack_square(XmlDs.Field("委任する業務/その他"), TextBox_その他)
    End Sub
End Class
End Namespace
