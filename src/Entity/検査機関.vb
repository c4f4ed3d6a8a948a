' Reads an inspection body's details from an XML file whose root element is 検査機関. It exposes
' single text values from direct child elements and a list of issuers built from the 発行者 elements.
' The file is loaded once, in the constructor. If the file does not exist, _doc stays Nothing,
' every text property returns String.Empty, and IsAlternated finds no issuers. The issuer list is
' rebuilt from the document on each call, so 発行者名 and IsAlternated both re-walk the XML.
Imports System.Xml.XPath

Namespace Entity
Public Class 検査機関

    ''' <summary>
    ''' Set only by the constructor. It stays Nothing when the file is missing, and both GetValue
    ''' and Get発行者リスト check for that case.
    ''' </summary>
    Private _doc As XDocument

    Public Sub New(ByVal filePath As String)
        If System.IO.File.Exists(filePath) Then
            _doc = XDocument.Load(filePath)
        End If
    End Sub

    Public ReadOnly Property 機関名 As String
        Get
            Return GetValue("機関名")
        End Get
    End Property

    Public ReadOnly Property 発行者名 As String
        Get
            ' Takes the first issuer marked Default. If none is marked, the result is String.Empty
            ' rather than Nothing.
            Dim def = Get発行者リスト.FirstOrDefault(Function(p) p.IsDefault)
            Return If(def Is Nothing, String.Empty, def.発行者名)
        End Get
    End Property

    Public ReadOnly Property 住所1 As String
        Get
            Return GetValue("住所1")
        End Get
    End Property

    Public ReadOnly Property 住所2 As String
        Get
            Return GetValue("住所2")
        End Get
    End Property

    Public ReadOnly Property 確認済証接頭語 As String
        Get
            Return GetValue("確認済証接頭語")
        End Get
    End Property

    Private Function Get発行者リスト() As List(Of 検査機関_発行者)
        Dim ret As New List(Of 検査機関_発行者)
        If _doc Is Nothing Then Return ret

        For Each item In _doc.XPathSelectElements("検査機関/発行者")
            ' Upper-casing makes the match case-insensitive, so "true" and "True" both mark the
            ' default issuer. A missing attribute counts as not default.
            Dim IsDefault = (item.Attribute("Default") IsNot Nothing AndAlso item.Attribute("Default").Value.ToUpper = "TRUE")

            Dim 就任日 = New Date?
            Dim 退任日 = New Date?
            ' Reused for both parses. A date is assigned only when its own TryParse succeeds.
            Dim d As Date

            ' A missing or unparseable date is left as Nothing. IsAlternated treats that as no
            ' bound on that side of the term.
            If Date.TryParse(item.<就任日>.Value, d) Then 就任日 = d
            If Date.TryParse(item.<退任日>.Value, d) Then 退任日 = d

            ret.Add(New 検査機関_発行者 With _
                    {.IsDefault = IsDefault, .就任日 = 就任日, .退任日 = 退任日, _
                    .役職 = item.<役職>.Value, .姓 = item.<姓>.Value, .名 = item.<名>.Value _
            })
        Next

        Return ret
    End Function

    Private Function GetValue(ByVal elementName As String) As String
        Dim ret As String
        If _doc IsNot Nothing Then
            ' Reads the text of the child of the root element named elementName, for example
            ' 検査機関/機関名.
            ret = _doc.XPathSelectElement("検査機関/" & elementName).Value
        Else
            ret = String.Empty
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Returns True when checkName matches an issuer whose term does not cover issueDate. A match
    ''' means the name contains both that issuer's 姓 and 名 as substrings. A Nothing date or an empty
    ''' name returns False at once.
    ''' </summary>
    Public Function IsAlternated(ByVal issueDate As Date?, ByVal checkName As String) As Boolean
        If issueDate Is Nothing OrElse String.IsNullOrEmpty(checkName) Then Return False

        ' A match that falls inside its term does not stop the loop. A later entry with the same
        ' name but outside its term still yields True.
        For Each item In Get発行者リスト()
            If checkName.Contains(item.姓) AndAlso checkName.Contains(item.名) Then
                ' The comparisons are strict, so an issue date equal to 就任日 or 退任日 counts as
                ' inside the term. For example, one day before 就任日 returns True.
                If (item.就任日 IsNot Nothing AndAlso issueDate < item.就任日) OrElse _
                    (item.退任日 IsNot Nothing AndAlso issueDate > item.退任日) Then Return True
            End If
        Next

        Return False
    End Function
End Class
End Namespace
