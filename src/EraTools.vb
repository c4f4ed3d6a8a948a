''' <summary>
''' Reads era entries once from an XML file into a shared list, then turns dates into Japanese era
''' strings by taking the first entry whose start and end dates include the date. Both date
''' formatters count the era year from the entry's start year and show "元" for year one. All three
''' functions return an empty string when the file was absent or no entry covers the date.
''' </summary>
Public Class EraTools

    ''' <summary>
    ''' Filled only by the shared constructor and left empty when the file is missing; list order
    ''' follows the file, which decides which entry a lookup picks.
    ''' </summary>
    Public Shared ReadOnly 元号マスタ As New List(Of Entity.元号)

    Shared Sub New()

        Dim filepath = AppSettings.GetFilePath_元号マスタ()
        If System.IO.File.Exists(filepath) Then

            Dim xdoc = XDocument.Load(filepath)
            For Each elements In xdoc.Descendants("元号マスタ").Descendants("元号")
                Dim 名称 = elements.Value
                ' A missing or unparseable StartDate or EndDate throws inside the shared
                ' constructor, so first use of the class fails with a TypeInitializationException.
                Dim 開始年月日 = DateTime.Parse(elements.Attribute("StartDate").Value)
                Dim 終了年月日 = DateTime.Parse(elements.Attribute("EndDate").Value)
                Dim target = New Entity.元号(名称, 開始年月日, 終了年月日)
                元号マスタ.Add(target)

            Next
        End If
    End Sub

    '日付を和暦(yyyy)に変換(年月日)
    Public Shared Function DateToEraFormString(targetDate As DateTime) As String

        Dim result As String = String.Empty
        ' Both bounds are inclusive, so on a day shared by two ranges the earlier-listed entry
        ' wins.
        Dim target = EraTools.元号マスタ.Where(Function(data) data.開始年月日 <= targetDate AndAlso data.終了年月日 >= targetDate).FirstOrDefault
        If target IsNot Nothing Then
            ' 和暦

            Dim Era As Integer = targetDate.Year - target.開始年月日.Year + 1
            Dim EraStr = ""

            ' The era year is counted in calendar years, so a start year of 2019 and a date in
            ' 2020 give 2020 - 2019 + 1 = 2.
            If (Era = 1) Then
                EraStr = "元"
            Else
                EraStr = Era.ToString()
            End If

            ' D2 pads month and day, so May 1 becomes 05月01日.
            result = String.Format("{0}{1}年{2:D2}月{3:D2}日", target.名称, EraStr, targetDate.Month, targetDate.Day)
        End If
        Return result

    End Function

    '日付を和暦(yyyy)に変換(年月日)
    Public Shared Function DateToEraReportString(targetDate As DateTime) As String

        Dim result As String = String.Empty
        Dim target = EraTools.元号マスタ.Where(Function(data) data.開始年月日 <= targetDate AndAlso data.終了年月日 >= targetDate).FirstOrDefault
        If target IsNot Nothing Then
            ' 和暦

            Dim Era As Integer = targetDate.Year - target.開始年月日.Year + 1
            Dim EraStr = ""

            If (Era = 1) Then
                EraStr = "元"
            Else
                EraStr = Era.ToString()
            End If

            ' Unlike the form string, month and day are not zero-padded here, and the parts are
            ' separated by spaces.
            result = String.Format("{0} {1}年 {2}月 {3}日", target.名称, EraStr, targetDate.Month, targetDate.Day)
        End If
        Return result
    End Function
   
    '日付を和暦名称に変換
    Public Shared Function DateToEraOnlyString(targetDate As DateTime) As String

        Dim result As String = String.Empty
        Dim target = EraTools.元号マスタ.Where(Function(data) data.開始年月日 <= targetDate AndAlso data.終了年月日 >= targetDate).FirstOrDefault
        If target IsNot Nothing Then
            ' 和暦
            result = target.名称
        End If
        Return result

    End Function


End Class
