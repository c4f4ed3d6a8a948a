' Event handlers for this page keep its dependent inputs in step with the user's choices. A button
' opens a selection dialog and copies the chosen key and a shortened value into the page. Two
' groups of radio buttons share one pattern: each handler first disables and clears every input
' tied to the group, then re-enables only those belonging to the checked button. CheckedChanged
' fires both for the button being unchecked and the one being checked, so the last call always
' leaves the state matching the current selection.
Partial Public Class 申請書作成画面_計画書_第五面
    Inherits MasterUserControl

    '非住宅部分_用途_区分
    Private Sub Button_非住宅部分の用途_区分_5_Click(sender As Object, e As EventArgs) Handles Button_非住宅部分の用途_区分_5.Click

        Try

            Using NDD As New 用途区分選択ダイアログ
                NDD.ShowDialog(Me)

                ' The label and text box are overwritten only on confirmation; cancelling keeps
                ' whatever they held before.
                If NDD.IsCancel = False Then
                    Label_非住宅部分の用途_区分_5.Text = NDD.Selected.Key
                    ' The description is limited to 100 characters, so a 130-character value keeps
                    ' only its first 100.
                    TextBox_非住宅部分の用途_概要_5.Text = strCut(NDD.Selected.Value, 100)
                End If
            End Using

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Returns an empty string for null or empty input, the first cnt characters when str is
    ''' longer, and str unchanged otherwise. For example, ("ABCDE", 3) gives "ABC". A negative cnt
    ''' makes Substring throw; the exception is reported and the empty string is returned.
    ''' </summary>
    Private Function strCut(str As String, cnt As Integer) As String

        Dim ret As String = String.Empty
        Try

            If String.IsNullOrEmpty(str) = True Then
                ret = String.Empty
                ' Exit Try jumps past End Try straight to the Return.
                Exit Try
            End If

            If str.Length > cnt Then
                ret = str.Substring(0, cnt)
                Exit Try
            End If

            ret = str

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

        Return ret

    End Function

    Private Sub RadioButton_基準省令附則第3条の適用の有無_CheckedChanged(sender As Object, e As EventArgs) _
            Handles RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.CheckedChanged _
            , RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.CheckedChanged _
            , RadioButton_基準省令附則第3条の適用の有無_無.CheckedChanged

        ' Both dates are cleared first, so a date entered under the previously selected option
        ' does not survive a switch.
        JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Enabled = False
        JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.SetValue(Nothing)
        JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Enabled = False
        JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.SetValue(Nothing)

        ' When the "無" button is checked, neither check below matches and both dates stay disabled
        ' and empty.
        If RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Checked Then
            JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Enabled = True
            Return
        End If

        If RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Checked Then
            JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Enabled = True
            Return
        End If

    End Sub

    Private Sub RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_CheckedChanged(sender As Object, e As EventArgs) _
            Handles RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.CheckedChanged _
            , RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.CheckedChanged _
            , RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.CheckedChanged

        ' Same reset-then-enable pattern: every dependent input is disabled and emptied before the
        ' checked option's inputs are re-enabled.
        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Enabled = False
        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Enabled = False
        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Enabled = False
        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Enabled = False
        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = False

        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Text = String.Empty
        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Text = String.Empty
        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Text = String.Empty
        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Text = String.Empty
        TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty

        ' This option alone enables three inputs; each branch returns early, so at most one
        ' option's inputs are enabled.
        If RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Checked Then
            TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Enabled = True
            TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Enabled = True
            TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Enabled = True
            Return
        End If

        If RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Checked Then
            TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Enabled = True
            Return
        End If

        If RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Checked Then
            TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = True
            Return
        End If

    End Sub

End Class
