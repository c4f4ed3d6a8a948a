' Stand-in for Microsoft.Office.Interop.Excel: declares only what src/ExcelLibrary.vb uses and
' hands the work on to ClosedXML.

Namespace Microsoft.Office.Interop.Excel

    Public Class Workbooks

        Private ReadOnly _opened As New System.Collections.Generic.List(Of Workbook)

        ''' <summary>
        ''' Reads the file (.xlsx/.xlsm or a .xltx/.xltm template) into memory with ClosedXML.
        ''' </summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As New Workbook(New ClosedXML.Excel.XLWorkbook(Filename))
            _opened.Add(book)
            Return book
        End Function

        Friend Sub CloseAll()
            For Each book As Workbook In _opened
                book.Close()
            Next
            _opened.Clear()
        End Sub

    End Class

End Namespace
