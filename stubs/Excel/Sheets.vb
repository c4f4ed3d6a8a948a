' Stand-in for Microsoft.Office.Interop.Excel: declares only what src/ExcelLibrary.vb uses and
' hands the work on to ClosedXML.

Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' The worksheets of a workbook: looked up by name, or enumerated in order.
    ''' </summary>
    Public Class Sheets
        Implements System.Collections.IEnumerable

        Private ReadOnly _book As XLWorkbook

        Friend Sub New(ByVal book As XLWorkbook)
            _book = book
        End Sub

        ''' <summary>
        ''' Throws when the workbook has no sheet of that name.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Index As String) As Worksheet
            Get
                Dim sheet As IXLWorksheet = Nothing
                If Not _book.TryGetWorksheet(Index, sheet) Then
                    Throw New ArgumentException(String.Format("The workbook has no worksheet named '{0}'.", Index), NameOf(Index))
                End If
                Return New Worksheet(sheet)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return _book.Worksheets.Select(Function(sheet) New Worksheet(sheet)).GetEnumerator()
        End Function

    End Class

End Namespace
