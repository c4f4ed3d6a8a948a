' Moves the sixth page of the plan between its form controls and the `計画書.第六面` entity, keeps the
' seventh-page dwelling list in step with the dwelling count, and builds the preview report. All
' of these members work on the shared `申請書_計画書` object. `Save_住宅部分に関する事項` copies the controls into
' the entity, and the preview button calls it before handing `GetReport` to the `Preview` handler.
' `GetReport` then reads the `//計画書/第六面` node from the file path it is given. The CheckedChanged
' handlers disable and clear each dependent input whenever its radio option is deselected, so Save
' reads only values that belong to the current choice.
Partial Public Class 申請書作成画面_計画書_第六面
    Inherits MasterUserControl

    ''' <summary>
    ''' Each group is first reset to Nothing or empty and then filled only inside the branch of the
    ''' checked radio button. A value typed under an option the user later left therefore never
    ''' reaches the entity, and a group with no option checked is saved as unset.
    ''' </summary>
    Private Sub Save_住宅部分に関する事項()
        Dim target = Me.申請書_計画書.計画書.第六面

        target.建築物の住戸の数 = Me.TextBox_建築物の住戸の数.IntegerValue
        target.住宅部分の床面積.新築_床面積 = Me.TextBox_住宅部分の床面積_新築_床面積.DecimalValue
        target.住宅部分の床面積.新築_開放部分を除いた部分の床面積 = Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.DecimalValue
        target.住宅部分の床面積.増築_全体_床面積 = Me.TextBox_住宅部分の床面積_増築_全体_床面積.DecimalValue
        target.住宅部分の床面積.増築_全体_開放部分を除いた部分の床面積 = Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalValue
        target.住宅部分の床面積.増築_増築部分_床面積 = Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.DecimalValue
        target.住宅部分の床面積.増築_増築部分_開放部分を除いた部分の床面積 = Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalValue
        target.住宅部分の床面積.改築_全体_床面積 = Me.TextBox_住宅部分の床面積_改築_全体_床面積.DecimalValue
        target.住宅部分の床面積.改築_全体_開放部分を除いた部分の床面積 = Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalValue
        target.住宅部分の床面積.改築_改築部分_床面積 = Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.DecimalValue
        target.住宅部分の床面積.改築_改築部分_開放部分を除いた部分の床面積 = Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalValue

        ' Stored as a tri-state value: True for 有, False for 無, and Nothing when neither button is
        ' checked.
        target.基準省令附則第2条の適用の有無.適用の有無 = Nothing
        If Me.RadioButton_基準省令附則第2条の適用の有無_有.Checked Then
            target.基準省令附則第2条の適用の有無.適用の有無 = True
        ElseIf Me.RadioButton_基準省令附則第2条の適用の有無_無.Checked Then
            target.基準省令附則第2条の適用の有無.適用の有無 = False
        End If

        target.基準省令附則第4条の適用の有無.適用の有無 = Nothing
        ' The completion date is kept only when 有 is checked, and it is read from the calendar
        ' control at that moment.
        target.基準省令附則第4条の適用の有無.竣工年月日 = Nothing
        If Me.RadioButton_基準省令附則第4条の適用の有無_有.Checked Then
            target.基準省令附則第4条の適用の有無.適用の有無 = True
            target.基準省令附則第4条の適用の有無.竣工年月日 = Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.GetValue
        ElseIf Me.RadioButton_基準省令附則第4条の適用の有無_無.Checked Then
            target.基準省令附則第4条の適用の有無.適用の有無 = False
        End If

        ' The codes stored for these options are "1", "3", "5", "6" and "7", not consecutive
        ' numbers, so any change to them must match what readers of 第六面 expect.
        target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外壁_窓等を通しての熱の損失の防止に関する事項_選択 = String.Empty
        target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.住棟単位外皮平均熱貫流率 = Nothing
        target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.住棟単位外皮平均熱貫流率_基準値 = Nothing
        target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.住棟単位冷房期平均日射熱取得率 = Nothing
        target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.住棟単位冷房期平均日射熱取得率_基準値 = Nothing
        target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.国土交通大臣が認める方法及びその結果 = String.Empty
        If Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Checked Then
            target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外壁_窓等を通しての熱の損失の防止に関する事項_選択 = "1"
        ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Checked Then
            target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外壁_窓等を通しての熱の損失の防止に関する事項_選択 = "3"
        ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Checked Then
            target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外壁_窓等を通しての熱の損失の防止に関する事項_選択 = "5"
        ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Checked Then
            target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外壁_窓等を通しての熱の損失の防止に関する事項_選択 = "6"
            ' The free-text result is saved only with code "6"; every other choice leaves it as
            ' String.Empty.
            target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.国土交通大臣が認める方法及びその結果 = Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text
        ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Checked Then
            target.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外壁_窓等を通しての熱の損失の防止に関する事項_選択 = "7"
        End If

        ' The codes run "1" to "4" in the same order as the radio buttons. Each option saves only
        ' the detail fields that belong to it.
        target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = String.Empty
        target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準省令第4条第3項に掲げる数値の区分 = Nothing
        target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量 = Nothing
        target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量 = Nothing
        target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI = Nothing
        target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果 = String.Empty
        If Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Checked Then
            target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = "1"
            ' If neither division button is checked, 基準省令第4条第3項に掲げる数値の区分 stays Nothing from the
            ' reset above, even though option "1" is selected.
            If Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Checked Then
                target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準省令第4条第3項に掲げる数値の区分 = "1"
            ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Checked Then
                target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準省令第4条第3項に掲げる数値の区分 = "2"
            End If
            target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量 = Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.DecimalValue
            target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量 = Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.DecimalValue
            target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI = Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.DecimalValue
        ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Checked Then
            target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = "2"
            If Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Checked Then
                target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準省令第4条第3項に掲げる数値の区分 = "1"
            ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Checked Then
                target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準省令第4条第3項に掲げる数値の区分 = "2"
            End If
            ' Option "2" saves the division and BEI but not the two consumption amounts, which
            ' stay Nothing.
            target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI = Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.DecimalValue
        ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Checked Then
            target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = "3"
        ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Checked Then
            target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = "4"
            target.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果 = Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text
        End If

        target.備考 = Me.TextBox_備考.Text

    End Sub

    ''' <summary>
    ''' Brings the seventh-page list into line with the dwelling count without removing any entries.
    ''' Surplus entries get 削除フラグ = True, and entries that are needed again get it cleared.
    ''' </summary>
    Private Sub Button_第七面を作成_Click(sender As System.Object, e As System.EventArgs) Handles Button_第七面を作成.Click
        Try
            ' Counts above 999 are rejected before the list is touched. The check runs only when
            ' the box has text.
            If Not String.IsNullOrEmpty(Me.TextBox_建築物の住戸の数.Text) AndAlso CommonTools.ValInt(Me.TextBox_建築物の住戸の数.Text) > 999 Then
                MessageBox.Show("建築物の住戸の数は999以下を指定してください。", "第七面作成", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.TextBox_建築物の住戸の数.Focus()
                Return
            End If
            Dim 住戸の数 As Integer = CommonTools.ValInt(Me.TextBox_建築物の住戸の数.Text)
            ' countAll includes entries already flagged as deleted, and countSakujo counts those
            ' flagged entries. Both are read before the loops below change any flag.
            Dim countAll As Integer = Me.申請書_計画書.計画書.第七面.Count
            Dim countSakujo As Integer = Me.申請書_計画書.計画書.第七面.FindAll(Function(p) (p.削除フラグ.HasValue) AndAlso p.削除フラグ.Value).Count
            ' Growing or equal case. Every number from 1 to the count is either un-flagged or
            ' created. For example, with entries 1–3 and a count of 5, entries 1–3 get 削除フラグ =
            ' False and entries 4 and 5 are added.
            If 住戸の数 >= countAll Then
                For i As Integer = 1 To 住戸の数
                    Dim number As Integer = i
                    Dim item = Me.申請書_計画書.計画書.第七面.Find(Function(p) (p.番号.HasValue) AndAlso p.番号.Value = number)
                    If item Is Nothing Then
                        item = New Entity.計画書_住戸に関する事項
                        item.番号 = number
                        Me.申請書_計画書.計画書.第七面.Add(item)
                    Else
                        item.削除フラグ = False
                    End If
                Next
            Else
                ' Shrinking case. This relies on entries numbered 1 through countAll all being in
                ' the list, because each Find result is used without a Nothing check. A missing
                ' number raises an exception, which the Catch below handles.
                For i As Integer = 1 To 住戸の数
                    Dim number As Integer = i
                    Dim item = Me.申請書_計画書.計画書.第七面.Find(Function(p) (p.番号.HasValue) AndAlso p.番号.Value = number)
                    item.削除フラグ = False
                Next
                ' For example, with countAll = 5 and a count of 2, entries 3, 4 and 5 are flagged
                ' and stay in the list.
                For i As Integer = 住戸の数 + 1 To countAll
                    Dim number As Integer = i
                    Dim item = Me.申請書_計画書.計画書.第七面.Find(Function(p) (p.番号.HasValue) AndAlso p.番号.Value = number)
                    item.削除フラグ = True
                Next
            End If
            ' The message compares the requested count with the number of active entries before
            ' the change, countAll − countSakujo. For example, with countAll = 5 and countSakujo =
            ' 2 there are 3 active entries. A count of 1 reports 2 marked for deletion, and a
            ' count of 4 reports 1 added.
            If countAll - countSakujo = 0 Then
                ' No active entries and a count of zero is treated as the count not being entered.
                If 住戸の数 = 0 Then
                    MessageBox.Show(String.Format("{0}が入力されていません。", "建築物の住戸の数"), "第七面作成", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    MessageBox.Show(String.Format("住戸を{0}つ作成しました。", 住戸の数), "第七面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            ElseIf 住戸の数 = countAll - countSakujo Then
                MessageBox.Show("住戸は作成済です。", "第七面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf countAll - countSakujo > 住戸の数 Then
                MessageBox.Show(String.Format("住戸を{0}つ削除対象としました。", (countAll - countSakujo) - 住戸の数), "第七面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(String.Format("住戸を{0}つ追加しました。", 住戸の数 - (countAll - countSakujo)), "第七面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Any exception, including one from a missing numbered entry, is passed to
            ' ErrorCatch.OnError and is not rethrown.
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_プレビュー_Click(sender As System.Object, e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            ' Save runs first so the entity matches the form before the Preview handler receives
            ' GetReport as a callback.
            Me.Save_住宅部分に関する事項()
            RaiseEvent Preview(AddressOf GetReport)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the page-six report against the XML file at filePath. The rendered pages are copied
    ''' into a new SectionDocument named after the application type.
    ''' </summary>
    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        Dim pages As New GrapeCity.ActiveReports.Document.SectionDocument() With {
            .Name = Me._申請書_計画書.申請書種別名
        }
        Dim rpt = New Reports.計画書_第6面
        ' The XPath points the report at the 第六面 node under 計画書, so the file must contain that
        ' path for the report to get data.
        rpt.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第六面")
        rpt.Run()
        ' The report's pages are added to the named document, and that document is returned in
        ' place of rpt.Document.
        pages.Pages.AddRange(rpt.Document.Pages)
        Return pages
    End Function

    ''' <summary>
    ''' Both buttons share this handler. The date is disabled and cleared first and re-enabled only
    ''' for 有, so switching to 無 throws away a date the user entered.
    ''' </summary>
    Private Sub RadioButton_基準省令附則第4条の適用の有無_有_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_基準省令附則第4条の適用の有無_有.CheckedChanged, RadioButton_基準省令附則第4条の適用の有無_無.CheckedChanged
        Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.Enabled = False
        Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.SetValue(Nothing)
        If Me.RadioButton_基準省令附則第4条の適用の有無_有.Checked Then
            Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' All five options share this handler. The free-text box is cleared on every change and
    ''' enabled only for the 国土交通大臣 option, which is the only branch in Save that reads it.
    ''' </summary>
    Private Sub RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.CheckedChanged, RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.CheckedChanged, RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.CheckedChanged, RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.CheckedChanged, RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.CheckedChanged
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty
        If Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Checked Then
            Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Both ByRef outputs start as String.Empty and stay empty when 地域区分 is null or empty.
    ''' Otherwise they are filled from attributes of the matching Item in the selection-list XML.
    ''' </summary>
    Private Sub Getエネルギー消費性能基準値(地域区分 As String, ByRef 外皮平均熱貫流率 As String, ByRef 冷房期平均日射熱取得率 As String)
        外皮平均熱貫流率 = String.Empty
        冷房期平均日射熱取得率 = String.Empty
        If Not String.IsNullOrEmpty(地域区分) Then
            ' The ID is inserted into the XPath without quotes. For example, 地域区分 "6" gives
            ' ./省エネ基準地域区分/Item[@ID=6], so the code expects an Item with that ID to exist.
            Dim myElement = System.Xml.XPath.Extensions.XPathSelectElement(System.Xml.Linq.XElement.Load(AppSettings.GetFilePath_選択リスト()), String.Format("./省エネ基準地域区分/Item[@ID={0}]", 地域区分))
            外皮平均熱貫流率 = myElement.Attribute("住宅部分のエネルギー消費性能_外皮平均熱貫流率").Value
            冷房期平均日射熱取得率 = myElement.Attribute("住宅部分のエネルギー消費性能_冷房期平均日射熱取得率").Value
        End If
    End Sub

    ''' <summary>
    ''' Every dependent control of both options is disabled and cleared, and then only the controls
    ''' of the checked option are re-enabled. Option 3 enables nothing, so it ends with all detail
    ''' fields blank.
    ''' </summary>
    Private Sub RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.CheckedChanged, RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.CheckedChanged, RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.CheckedChanged, RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.CheckedChanged
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Enabled = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Enabled = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Enabled = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = False
        ' Unchecking the division buttons as well as disabling them lets Save's nested branch find
        ' neither checked after a switch, so a division chosen earlier is not carried over.
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Checked = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Text = String.Empty
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Text = String.Empty
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Text = String.Empty
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Checked = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Text = String.Empty
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty
        If Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Checked Then
            Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Enabled = True
            Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Enabled = True
            Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Enabled = True
            Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Enabled = True
            Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Enabled = True
        ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Checked Then
            Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Enabled = True
            Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Enabled = True
            Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Enabled = True
        ElseIf Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Checked Then
            ' The free-text result box is enabled only for this option, which matches Save storing
            ' its text only with code "4".
            Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = True
        End If
    End Sub
End Class
