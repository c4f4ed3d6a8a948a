' Stand-in for GrapeCity ActiveReports (the commercial report renderer, not available here).
' This file: XMLDataSource, the report data read from an XML file. The records are the nodes
' the RecordsetPattern (XPath) selects; Field reads an XPath relative to the current record,
' or from the document root when the path starts with "/".
Imports System.Xml

Namespace GrapeCity.ActiveReports.Data

    Public Class XMLDataSource
        Private _doc As XmlDocument
        Private _records As XmlNodeList
        Private _current As XmlNode

        Public Property FileURL As String
        Public Property RecordsetPattern As String

        Public Sub New()
        End Sub

        Public Sub New(fileURL As String, recordsetPattern As String)
            Me.FileURL = fileURL
            Me.RecordsetPattern = recordsetPattern
        End Sub

        ''' <summary>Loads the file and selects the records; returns how many there are.</summary>
        Friend Function Open() As Integer
            _doc = New XmlDocument()
            Try
                _doc.Load(FileURL)
            Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is XmlException OrElse TypeOf ex Is UnauthorizedAccessException
                Throw New ReportException(ex.Message)
            End Try
            If String.IsNullOrEmpty(RecordsetPattern) Then
                _records = _doc.SelectNodes("/*")
            Else
                _records = _doc.SelectNodes(RecordsetPattern)
            End If
            _current = If(_records.Count > 0, _records(0), Nothing)
            Return _records.Count
        End Function

        Friend Sub MoveTo(index As Integer)
            _current = _records(index)
        End Sub

        ''' <summary>
        ''' The inner text of the first node the path selects, or Nothing when none does;
        ''' with asList True, the XmlNodeList of every node it selects.
        ''' </summary>
        Public Function Field(path As String, Optional asList As Boolean = False) As Object
            If _doc Is Nothing AndAlso Not String.IsNullOrEmpty(FileURL) Then Open()
            Dim context As XmlNode = If(path.StartsWith("/"), CType(_doc, XmlNode), _current)
            If context Is Nothing Then context = _doc
            If context Is Nothing Then Return Nothing
            Dim nodes = context.SelectNodes(path)
            If asList Then Return nodes
            If nodes.Count = 0 Then Return Nothing
            Return nodes(0).InnerText
        End Function
    End Class

End Namespace
