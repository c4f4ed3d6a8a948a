''' <summary>
''' Holds a date as text in a text box, shows it in a label in Japanese date format, and lets the
''' user pick it from a calendar dialog. GetValue parses the text with CommonTools.DateTryParse.
''' SetValue, the button handler and the Leave handler all write back through the text box. Every
''' text change, from code or the user, passes through the TextChanged handler, which refreshes the
''' label and raises CalendarTextChange. Exceptions in the handlers go to ErrorCatch.OnError and do
''' not propagate.
''' </summary>
Public Class JapaneseCalendarControl

    'テキストボックスの値が変わった時のイベント
    '最初のLAYOUTを行う場合などに使われる
    Public Event CalendarTextChange()

    ''' <summary>
    ''' Returns the raw text box content without parsing it; GetValue and the validity checks in the
    ''' handlers read the text through here.
    ''' </summary>
    Public Function GetTest() As String
        Return CalendarJpTextBox.Text
    End Function

    ''' <summary>
    ''' Returns Nothing whenever CommonTools.DateTryParse rejects the text, including empty text, so
    ''' callers must check HasValue.
    ''' </summary>
    Public Function GetValue() As DateTime?
        Dim dt As DateTime
        If CommonTools.DateTryParse(GetTest(), dt) = True Then
            Return CType(dt, DateTime)
        Else
            Return Nothing
        End If
    End Function

    Public Sub SetValue(ByVal tmpDate As DateTime?)
        If tmpDate.HasValue = True Then
            ' Invariant culture fixes the digits handed to CommonTools.DateFormat as year, month,
            ' day, so 5 March 2021 becomes "20210305".
            CalendarJpTextBox.Text = CommonTools.DateFormat(tmpDate.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture))
        Else
            ' Clearing the text also clears the label, because the TextChanged handler runs on
            ' this assignment.
            CalendarJpTextBox.Text = String.Empty
        End If
    End Sub


    Private Sub CalendarJpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendarJpButton.Click
        Try
            Dim selectedDate As Date
            ' When the text does not parse, the dialog opens on the current date instead.
            Dim buff As Date? = GetValue()
            If buff.HasValue = True Then
                selectedDate = buff
            Else
                selectedDate = Date.Now
            End If

            'カレンダー呼び出し
            Dim cc As New JALMETRO.カレンダーダイアログ(selectedDate, "カレンダー")
            cc.ShowDialog()

            'カレンダーで変更があった場合、変更日付を格納
            If cc.CalendarDate <> selectedDate Then
                CalendarJpLabel.Text = CommonTools.DateJapaneseFormat(cc.CalendarDate)
                ' Builds the same year-month-day digit string as SetValue by padding month and day
                ' to two digits, so March 5 gives "03" and "05".
                CalendarJpTextBox.Text = CommonTools.DateFormat(CStr(cc.CalendarDate.Year) & _
                    cc.CalendarDate.Month.ToString.PadLeft(2, "0"c) & _
                    cc.CalendarDate.Day.ToString.PadLeft(2, "0"c))
            End If
            ' The dialog is disposed here; an exception before this line skips the Dispose call.
            cc.Dispose()
            cc = Nothing
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    '対象外に行った時
    Private Sub CalendarJpTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalendarJpTextBox.Leave
        Try
            'テキストボックスの値を変数に渡したときだけ変換
            CalendarJpTextBox.Text = CommonTools.ReplaceCalendar(CalendarJpTextBox.Text)

            ' Text that CommonTools.ValDate maps to DateTime.MinValue counts as invalid and is
            ' cleared, which also blanks the label through TextChanged.
            If CommonTools.ValDate(CommonTools.ReplaceCalendar(Me.GetTest)) = DateTime.MinValue Then
                'テキストボックスに値が渡せなかった時は空にする
                CalendarJpTextBox.Text = String.Empty
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    Private Sub CalendarJpTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendarJpTextBox.TextChanged
        Try
            'テストボックスの値がDateTimeだったらラベルに日付をセット
            Dim j As DateTime? = GetValue()
            ' The label is filled only when both checks accept the text: DateTryParse, and ValDate
            ' after ReplaceCalendar.
            If j.HasValue = True AndAlso _
                (CommonTools.ValDate(CommonTools.ReplaceCalendar(Me.GetTest)) <> DateTime.MinValue) Then
                CalendarJpLabel.Text = CommonTools.DateJapaneseFormat(j.Value)
            Else
                CalendarJpLabel.Text = String.Empty
            End If

            ' Raised after every text change, whether it came from typing, SetValue, the calendar
            ' button or the Leave cleanup.
            RaiseEvent CalendarTextChange()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

End Class
