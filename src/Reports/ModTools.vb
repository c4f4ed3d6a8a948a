' Helpers for ActiveReports section reports. Flag values are turned into text with NothingToEmpty
' and then ValInt, and only the value 1 triggers the black inversion or the filled square. The
' rest convert dates to era text, strip spaces, wrap text by a byte width, and build the addressee
' and issuer lines for notifications.
Imports System.Globalization

Namespace Reports
Module ModTools

    ''' <summary>
    ''' 和暦変換する
    ''' </summary>
    Function ConvertJapanCalendar(value As Object) As String
        Try
            Dim dateValue As Date
            ' The date must be exactly eight digits in yyyyMMdd order; a Nothing provider means
            ' the current culture, which Main sets to ja-JP. Empty or malformed input yields the
            ' blank date template.
            If Date.TryParseExact(NothingToEmpty(value), "yyyyMMdd", Nothing, DateTimeStyles.None, dateValue) Then
                Return EraTools.DateToEraReportString(dateValue)
            Else
                Return "       年   月   日"
            End If
        Catch ex As Exception
            ' A failure inside EraTools falls back to the same blank template, so the report never
            ' shows an exception.
            Return "       年   月   日"
        End Try
    End Function

    ''' <summary>
    ''' 黒反転
    ''' </summary>
    Public Sub decisionTurnOver(ByVal flag As Object, ByVal textbox As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        ' Only a flag of 1 inverts the box; any other value leaves its colors untouched rather
        ' than restoring them, so use returnOverForeColorAndBackColor to reset.
        If ValInt(NothingToEmpty(flag)) = 1 Then
            Call turnOverForeColorAndBackColor(textbox)
        End If
    End Sub

    ''' <summary>
    ''' This has no Else branch, so the box must first be set to □ with InitializeSquareBox for the
    ''' unchecked case to print.
    ''' </summary>
    Public Sub decisionDyeBlack_square(ByVal flag As Object, ByVal target As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        If ValInt(NothingToEmpty(flag)) = 1 Then
            target.Text = "■"
        End If
    End Sub

    ''' <summary>
    ''' 黒反転
    ''' </summary>
    Public Sub turnOverForeColorAndBackColor(ByVal target As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        target.ForeColor = Color.White
        target.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' 反転解除
    ''' </summary>
    Public Sub returnOverForeColorAndBackColor(ByVal target As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        target.ForeColor = Color.Black
        ' Transparent rather than white, so whatever lies behind the text box shows through again.
        target.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' チックボックス
    ''' </summary>
    Public Sub InitializeSquareBox(ByVal target As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        target.Text = "□"
    End Sub

    ''' <summary>
    ''' DBNull.Valueや空の場合、空文字に変換する
    ''' </summary>
    Public Function NothingToEmpty(ByVal value As Object) As String
        ' DBNull.Value is not Nothing, but its ToString returns an empty string, so it still
        ' becomes "".
        If Not value Is Nothing Then
            Return value.ToString
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' スペース除去
    ''' </summary>
    Public Sub SpaceTrim(ByVal target As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        If target.Text IsNot Nothing Then
            ' Removes every full-width and half-width space, not only leading and trailing ones.
            target.Text = target.Text.Replace("　", String.Empty).Replace(" ", String.Empty)
        End If
    End Sub

    ''' <summary>
    ''' ワードラップ
    ''' </summary>
    Public Function NewWordWrap(ByVal targetString As String, ByVal lineByte As Integer) As String
        Dim result As String = String.Empty
        If String.IsNullOrEmpty(targetString) Then
            Return result
        End If
        ' Running width of the current line, counted with ByteCount. For example, if each
        ' character counts 2 and lineByte is 4, the third character overflows, so a line break is
        ' put before it and the count restarts at that character's width.
        Dim asc As Integer = 0
        For Each wordAt As Char In targetString
            asc += ByteCount(wordAt)
            If asc <= lineByte Then
                result += wordAt
                ' A CR or LF character in the input restarts the count, so existing line breaks
                ' are kept and start a new line.
                If wordAt = Environment.NewLine Or wordAt = vbCrLf Or wordAt = vbCr Or wordAt = vbLf Then
                    asc = 0
                End If
            Else
                If wordAt = Environment.NewLine Or wordAt = vbCrLf Or wordAt = vbCr Or wordAt = vbLf Then
                    result += wordAt
                    asc = 0
                Else
                    result += Environment.NewLine & wordAt
                    asc = ByteCount(wordAt)
                End If
            End If
        Next
        Return result
    End Function

#Region "届出書専用"

    ''' <summary>
    ''' 宛先
    ''' </summary>
    Public Function GetTopText() As String
        Dim result As String = "指定確認検査機関"
        Return result
    End Function

    ''' <summary>
    ''' 交付者
    ''' </summary>
    Public Function GetBottomText() As String
        ' If no organization is configured, this returns an empty string instead of a bare "殿".
        Dim result As String = AppSettings.UserConfig.Organization
        If String.IsNullOrEmpty(result) Then
            Return String.Empty
        End If
        Return result & "　殿"
    End Function

#End Region

End Module
End Namespace
