' Loads a postal-code XML document once at construction and answers lookups against its Post
' elements, whose Code attribute holds the postal code and Add1 to Add3 the address parts.
' ConvertCsvToXml builds a Root element of Post elements in that same shape from CSV lines. When
' the file is absent, _doc stays Nothing and both queries return empty lists.
Imports System.IO
Imports System.Xml.Linq
Imports System.Xml.XPath

Public Class PostalDataController

    Private _filePath As String
    Private _doc As XDocument

    Public Sub New()

        _filePath = AppSettings.GetFilePath_郵便番号データ()

        If IO.File.Exists(_filePath) Then
            ' The whole document is loaded once here, and both query methods read from this
            ' instance.
            _doc = XDocument.Load(_filePath)
        End If

    End Sub

    Public Function Get住所(ByVal 郵便番号 As String) As List(Of Entity.住所)

        Dim result As New List(Of Entity.住所)

        If _doc IsNot Nothing Then

            ' Code must match exactly. Each result's postal code is taken from the argument rather
            ' than from the element.
            For Each 住所Element In _doc.XPathSelectElements("//Post").Where(Function(p) p.@Code = 郵便番号)

                result.Add(New Entity.住所() With {.郵便番号 = 郵便番号,
                                                   .都道府県 = 住所Element.@Add1,
                                                   .市区郡 = 住所Element.@Add2,
                                                   .区町村 = 住所Element.@Add3})
            Next

        End If

        Return result

    End Function

    Public Function Search住所(ByVal 都道府県 As String, ByVal 市区郡 As String, ByVal 区町村 As String) As List(Of Entity.住所)

        Dim result As New List(Of Entity.住所)

        If _doc IsNot Nothing Then

            ' Filters are chained lazily, and a null or empty criterion adds none, so all-empty
            ' arguments return every Post.
            Dim query = _doc.XPathSelectElements("//Post")
            If Not String.IsNullOrEmpty(都道府県) Then
                query = query.Where(Function(n) n.@Add1 Like GetSearchString(都道府県))
            End If
            If Not String.IsNullOrEmpty(市区郡) Then
                query = query.Where(Function(n) n.@Add2 Like GetSearchString(市区郡))
            End If
            If Not String.IsNullOrEmpty(区町村) Then
                query = query.Where(Function(n) n.@Add3 Like GetSearchString(区町村))
            End If

            For Each 住所Element In query

                result.Add(New Entity.住所() With {.郵便番号 = 住所Element.@Code,
                                                   .都道府県 = 住所Element.@Add1,
                                                   .市区郡 = 住所Element.@Add2,
                                                   .区町村 = 住所Element.@Add3})
            Next

        End If

        Return result

    End Function

    Private Function GetSearchString(ByVal searchString As String) As String

        If Not String.IsNullOrEmpty(searchString) Then
            ' Wraps the trimmed text in asterisks so Like matches it anywhere, e.g. "港" becomes
            ' "*港*". Characters such as ? # [ in the input act as Like wildcards.
            Return "*" & searchString.Trim() & "*"
        Else
            Return "*"
        End If
    End Function

    ''' <summary>
    ''' ダウンロードしたCSVデータをプロジェクトの中にあるXMLファイルに変換
    ''' </summary>
    Public Function ConvertCsvToXml(ByVal csvText As String()) As XElement

        Dim xroot = <Root/>
        ' Each CSV line needs at least nine comma-separated fields, or indexing throws.
        xroot.Add(From csvString In csvText
                  Let fields = Split(csvString, ",")
                  Select <Post Code=<%= TrimQuote(fields(2)) %>
                             Add1=<%= TrimQuote(fields(6)) %>
                             Add2=<%= TrimQuote(fields(7)) %>
                             Add3=<%= TrimQuote(fields(8)) %>/>
                  )

        Return xroot

    End Function

    Private Function TrimQuote(ByVal s As String) As String

        ' Strips surrounding double quotes, e.g. "1000001" in quotes becomes 1000001.
        Return s.Trim(ControlChars.Quote)

    End Function

End Class
