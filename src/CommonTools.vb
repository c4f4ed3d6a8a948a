' Shared helpers for turning text into numbers and dates, formatting Japanese dates and cleaning
' masked or calendar text. The module also rounds away from or toward zero, writes objects to XML
' files and reads them back, checks image sizes and opens files with the default application. The
' numeric conversions return 0, Date.MinValue or Nothing for Nothing or non-numeric input.
' ValDateNullable builds on ValDate, and DateFormat and DateFormatCustom build on ValInt.
' AppSettings uses the two XML helpers to read and write its config.xml.
Option Explicit On
Option Strict On

Imports System.Globalization
Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' 共通系関数
''' </summary>
Public Module CommonTools

    ''' <summary>
    ''' ファイル名などの文字列からWindowsでのファイル名に使用できない文字を取り除く
    ''' </summary>
    ''' <param name="fileName">対象文字列</param>
    ''' <returns>ファイル名などの文字列からWindowsでのファイル名に使用できない文字を消した文字列</returns>
    Public Function RemoveInvalidFileNameChar(ByVal fileName As String) As String
        '    使用できない文字を取り除く
        For Each c As Char In IO.Path.GetInvalidFileNameChars()
            ' The set of invalid characters comes from the running platform. On Windows,
            ' "報告書:最終?.xml" becomes "報告書最終.xml".
            fileName = fileName.Replace(c, String.Empty)
        Next
        Return fileName

    End Function

    ''' <summary>
    ''' ファイル上書き可否のチェックを行う
    ''' </summary>
    ''' <param name="filePath">対象ファイルパス</param>
    ''' <returns>上書き可否</returns>
    Public Function CheckFileWriting(ByVal filePath As String) As Boolean
        Try
            ' Opening for write with FileShare.None fails when the file is missing, read-only,
            ' locked by another process or not accessible, and any such exception becomes False.
            ' The stream is closed at once, so a True result holds no lock.
            Using fstream As New IO.FileStream(filePath, FileMode.Open, _
                                               FileAccess.Write, FileShare.None)
                Return True
            End Using

        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub RemoveHiddenAttribute(ByVal filePath As String)
        If IO.File.Exists(filePath) Then
            Dim FileAttr As FileAttributes
            FileAttr = IO.File.GetAttributes(filePath)
            ' Clears only the Hidden bit and keeps every other attribute; a missing file is
            ' ignored.
            IO.File.SetAttributes(filePath, FileAttr And (Not IO.FileAttributes.Hidden))
        End If
    End Sub

    ''' <summary>
    ''' 整数型へのキャストを行う(int.TryParseを使わないバージョン)
    ''' </summary>
    ''' <param name="castString">対象文字列</param>
    ''' <returns>キャスト結果(キャストできない場合は0)</returns>
    Public Function ValInt(ByVal castString As String) As Integer
        Dim rtnInt As Integer = 0
        ' IsNumeric accepts some text that Integer.TryParse rejects, and then the result stays 0:
        ' "42" gives 42, while "1.5" passes IsNumeric but gives 0.
        If castString IsNot Nothing AndAlso IsNumeric(castString) Then
            Integer.TryParse(castString, rtnInt)
        End If
        Return rtnInt
    End Function

    Public Function ValInt(ByVal castObject As Object) As Integer
        Dim rtnInt As Integer = 0
        If castObject IsNot Nothing AndAlso IsNumeric(castObject) Then
            Integer.TryParse(castObject.ToString(), rtnInt)
        End If
        Return rtnInt
    End Function
    Public Function ValIntNullable(ByVal castObject As Object) As System.Nullable(Of Integer)
        If castObject IsNot Nothing AndAlso IsNumeric(castObject) Then
            ' This overload converts with Convert.ToInt32, not TryParse. A Double 1.6 therefore
            ' becomes 2, where ValInt would return 0 for its text "1.6". Nothing or non-numeric
            ' input gives Nothing.
            Return Convert.ToInt32(castObject)
        Else
            Return Nothing
        End If
    End Function

    Public Function ValDecimal(ByVal castString As String) As Decimal
        ' New Decimal is 0, the result for Nothing, non-numeric or unparsable text.
        Dim rtnDecimal As Decimal = New Decimal
        If castString IsNot Nothing AndAlso IsNumeric(castString) Then
            Decimal.TryParse(castString, rtnDecimal)
        End If
        Return rtnDecimal
    End Function

    Public Function ValDate(ByVal castString As String) As Date
        Dim rtnDate As Date = Nothing
        If castString IsNot Nothing AndAlso IsNumeric(castString) Then
            ' Text that Date.TryParse rejects is tried as yyyyMMdd and then as yyyyMMddHHmmss, for
            ' example "20240315" or "20240315093000". When all of them fail, rtnDate is left at
            ' Date.MinValue, the same value returned for non-numeric input.
            If Date.TryParse(castString, rtnDate) Then
                Return rtnDate
            ElseIf Date.TryParseExact(castString, "yyyyMMdd", Nothing, DateTimeStyles.None, rtnDate) Then
                Return rtnDate
            Else
                Date.TryParseExact(castString, "yyyyMMddHHmmss", Nothing, DateTimeStyles.None, rtnDate)
                Return rtnDate
            End If
        End If
        Return rtnDate
    End Function

    Public Function ValDateNullable(ByVal castString As String) As Date?
        Dim targetDate As Date = ValDate(castString)
        ' Date.MinValue is ValDate's failure value, so it is mapped to Nothing.
        If targetDate = Date.MinValue Then
            Return Nothing
        Else
            Return targetDate
        End If

    End Function
    Public Function DateFormat(ByVal dateString As String) As String
        If String.IsNullOrEmpty(dateString) Then
            Return String.Empty
        End If
        ' The result depends on the digit order of a yyyyMMdd string: "20240315" gives 20240315
        ' and prints as "2024年03月15日". Text ValInt cannot read becomes 0 and prints as
        ' "0000年00月00日".
        Return Format(ValInt(dateString), "0000年00月00日")
    End Function
    Public Function DateFormatCustom(ByVal dateString As String) As String
        If String.IsNullOrEmpty(dateString) Then
            Return String.Empty
        End If
        ' Same digit layout as DateFormat, wrapped in full-width parentheses.
        Return Format(ValInt(dateString), "（0000年00月00日）")
    End Function

    Public Function DateTryParse(ByVal dateString As String, ByRef rtnDate As Date) As Boolean
        Dim isSuccess As Boolean = False
        ' rtnDate receives the parsed value, or Date.MinValue when parsing fails.
        If Date.TryParse(dateString, rtnDate) Then
            isSuccess = True
        End If
        Return isSuccess
    End Function
    Public Function DateTryParseExact(ByVal dateString As String, ByVal dateFormat As String, ByRef rtnDate As Date) As Boolean
        Dim isSuccess As Boolean = False
        ' The Nothing provider means the current culture; rtnDate is Date.MinValue on failure.
        If Date.TryParseExact(dateString, dateFormat, Nothing, DateTimeStyles.None, rtnDate) Then
            isSuccess = True
        End If
        Return isSuccess
    End Function

    ''' <summary>
    ''' 日付の変換(和暦)
    ''' </summary>
    ''' <param name="targetDate">対象日付</param>
    ''' <returns>String</returns>
    Public Function DateJapaneseFormat(ByVal targetDate As Date) As String

        Dim rtnString As String = String.Empty

        Try
            ' Any exception from EraTools yields an empty string instead of propagating.
            rtnString = EraTools.DateToEraFormString(targetDate)
        Catch ex As Exception
            rtnString = String.Empty
        End Try

        Return rtnString

    End Function

    ''' <summary>
    ''' 日付の変換(通常)
    ''' </summary>
    ''' <param name="targetDate">対象日付</param>
    ''' <returns>String</returns>
    Public Function DateNormalFormat(ByVal targetDate As Date) As String
        Dim tmpDate As Date
        Dim rtnString As String = String.Empty

        Try
            ' Rebuilding from year, month and day drops the time, so 2024-03-15 09:30 prints as
            ' "2024年03月15日".
            tmpDate = New Date(targetDate.Year, targetDate.Month, targetDate.Day)
            rtnString = tmpDate.ToString("yyyy年MM月dd日")
        Catch ex As Exception
            rtnString = String.Empty
        End Try

        Return rtnString

    End Function

    Public Function ByteCount(ByVal s As String) As Integer
        Dim rtnInt As Integer = 0
        If s IsNot Nothing AndAlso s <> String.Empty Then
            ' Counts bytes in the application's multibyte encoding, not characters; Nothing or
            ' empty gives 0.
            rtnInt = GlobalConst.ApplicationMultibyteEncoding.GetByteCount(s)
        End If
        Return rtnInt
    End Function

    ''' <summary>
    ''' 文字列に含まれるマスクを空文字に置換する
    ''' </summary>
    ''' <param name="target">置換対象文字列</param>
    ''' <param name="mask">置換文字列に含まれるマスク</param>
    ''' <returns>置換結果</returns>
    Public Function ReplaceMask(ByVal target As String, ByVal mask As String) As String

        Dim replaceOutputList As New List(Of String)
        Dim separateOutputList As New List(Of Char)

        ' Each of these characters that occurs in mask splits it, and every non-empty piece is
        ' later removed from target. With mask "#円#", the split on "#" leaves "円", so "1,000円 "
        ' becomes "1,000" after the trim.
        separateOutputList.Add("0"c) 'Oロイド出力用
        separateOutputList.Add("#"c) 'INTER-FORM出力用
        separateOutputList.Add("A"c) 'その他かぐら帳票用(接頭辞にA付き)

        For Each separateOutput In separateOutputList
            If mask.IndexOf(separateOutput) >= 0 Then
                Dim separateOutputs As String() = mask.Split(separateOutput)
                For Each tmpOutput As String In separateOutputs
                    If Not String.IsNullOrEmpty(tmpOutput) Then
                        replaceOutputList.Add(tmpOutput)
                    End If
                Next
            End If
        Next

        For Each o As String In replaceOutputList
            target = target.Replace(o, String.Empty)
        Next

        Return target.Trim

    End Function


    ''' <summary>
    ''' 和暦の変換
    ''' </summary>
    ''' <param name="target">置換対象文字列</param>
    ''' <returns>置換結果</returns>
    Public Function ReplaceCalendar(ByVal target As String) As String

        Dim deleteList As Char() = New Char() {"年"c, "月"c, "日"c, "/"c, ":"c}

        ' A non-empty target must contain 年, 月 and 日 in that order, or Substring throws. For
        ' example, "2024年3月5日" is padded to "2024年03月05日", and the loop below turns it into
        ' "20240305".
        If target.Length > 0 Then
            target = target.Replace(" ", String.Empty).Replace("　", String.Empty)

            Dim yearIndex = target.IndexOf("年")
            Dim montIndex = target.IndexOf("月")
            Dim dayIndex = target.IndexOf("日")

            Dim year As String = target.Substring(0, yearIndex)
            Dim month As String = target.Substring(yearIndex + 1, montIndex - yearIndex - 1)
            Dim day As String = target.Substring(montIndex + 1, dayIndex - montIndex - 1)

            If month.Length < 2 Then
                month = "0" & month
            End If
            If day.Length < 2 Then
                day = "0" & day
            End If

            target = year + "年" + month + "月" + day + "日"

        End If

        ' Also strips "/" and ":"; an empty target comes straight here and is returned empty.
        For Each o As String In deleteList
            target = target.Replace(o, String.Empty)
        Next

        Return target.Trim

    End Function

    ''' <summary>
    ''' 切り上げ
    ''' </summary>
    ''' <param name="dValue">切り上げ対象の値</param>
    ''' <param name="iDigits">切り上げ後の保持する小数以下の桁数</param>
    Public Function ToRoundUp(ByVal dValue As Decimal, ByVal iDigits As Integer) As Decimal
        ' Rounds away from zero: with iDigits 2, 1.231 becomes 123.1, then 124, then 1.24, and
        ' -1.231 becomes -1.24.
        Dim dCoef As Decimal = CType(System.Math.Pow(10, iDigits), Decimal)
        If dValue > 0 Then
            Return System.Math.Ceiling(dValue * dCoef) / dCoef
        Else
            Return System.Math.Floor(dValue * dCoef) / dCoef
        End If
    End Function

    ''' <summary>
    ''' 切り捨て
    ''' </summary>
    ''' <param name="dValue">切り捨ての対象とする数</param>
    ''' <param name="iDigits">切り捨て後の保持する小数以下の桁数</param>
    Public Function ToRoundDown(ByVal dValue As Decimal, ByVal iDigits As Integer) As Decimal
        ' Rounds toward zero: with iDigits 2, 1.239 gives 1.23 and -1.239 gives -1.23.
        Dim dCoef As Decimal = CType(System.Math.Pow(10, iDigits), Decimal)
        If dValue > 0 Then
            Return System.Math.Floor(dValue * dCoef) / dCoef
        Else
            Return System.Math.Ceiling(dValue * dCoef) / dCoef
        End If
    End Function

    Public Function ToHalfAdjust(ByVal dValue As Double, ByVal iDigits As Integer) As Double
        Dim dCoef As Double = Math.Pow(10, iDigits)
        If dValue > 0.0 Then
            ' Rounds halves away from zero: with iDigits 1, 1.25 becomes 13 / 10 = 1.3, and -1.25
            ' becomes -1.3.
            Return System.Math.Floor((dValue * dCoef) + 0.5) / dCoef
        Else
            Return System.Math.Ceiling((dValue * dCoef) - 0.5) / dCoef
        End If
    End Function

    Public Function TrimDecimalEndZero(ByVal value As String) As String
        If String.IsNullOrEmpty(value) Then
            Return value
        ElseIf Not value.Contains(".") Then
            Return value
        Else
            ' Only text with a decimal point is trimmed, so "100" stays as it is, "1.500" gives
            ' "1.5" and "2.000" gives "2".
            Return value.TrimEnd("0"c).TrimEnd("."c)
        End If
    End Function

    Public Sub SerializeToXmlFile(ByVal filePath As String, ByVal obj As Object)
        Dim serializer As New XmlSerializer(obj.GetType)

        ' The serializer is built for obj's runtime type, and FileMode.Create replaces any
        ' existing file.
        Using fstream As New FileStream(filePath, FileMode.Create)
            serializer.Serialize(fstream, obj)
        End Using
    End Sub
    Public Function DeserializeFromXmlFile(Of T)(ByVal filePath As String) As T
        Dim obj As T
        Dim serializer As New XmlSerializer(GetType(T))

        ' FileMode.Open throws if the file does not exist, which is why AppSettings checks for
        ' config.xml before calling this.
        Using fstream As New FileStream(filePath, FileMode.Open)
            obj = CType(serializer.Deserialize(fstream), T)
        End Using

        Return obj
    End Function

    Public Function CheckReportImageSize(ByVal image As Drawing.Image) As Boolean
        ' Pixels divided by DPI and multiplied by 2.54 give centimetres. An image 600 px wide at
        ' 96 dpi is 15.875 cm, over the 15 cm width limit, so the result is False; the height
        ' limit is 11 cm.
        Dim width As Double = image.Size.Width / image.HorizontalResolution * 2.54R
        Dim height As Double = image.Size.Height / image.VerticalResolution * 2.54R

        If width > 15.0R OrElse height > 11.0R Then
            Return False
        Else
            Return True
        End If

    End Function

    Public Function CheckFormImageSize(ByVal filePath As String) As Boolean

        Using stream As IO.Stream = New FileStream(filePath, FileMode.Open, FileAccess.Read, FileShare.Delete)
            Dim image As Drawing.Image = Drawing.Image.FromStream(stream)
            Dim width As Integer = image.Size.Width
            Dim height As Integer = image.Size.Height
            image.Dispose()

            ' These limits are raw pixels, 675 wide by 495 high, whatever the DPI; the image is
            ' already disposed and the Using closes the stream.
            If width > 675 OrElse height > 495 Then
                Return False
            Else
                Return True
            End If
        End Using


    End Function

    ''' <summary>
    ''' ファイルやURLを既定のアプリケーションで開く
    ''' </summary>
    ''' <remarks>Mono's shell execute hands a document to no viewer, so under Unix the target goes
    ''' to xdg-open; where there is none, Start throws as Process.Start(target) does.</remarks>
    Public Function StartProcess(ByVal target As String) As Process
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' Wrapping the target in double quotes keeps a path with spaces as one argument to
            ' xdg-open.
            Return Process.Start("xdg-open", """" & target & """")
        End If
        Return Process.Start(target)
    End Function
End Module
