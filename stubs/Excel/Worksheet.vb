' Stand-in for Microsoft.Office.Interop.Excel: declares only what src/ExcelLibrary.vb uses and
' hands the work on to ClosedXML.

Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Worksheet

        Private ReadOnly _sheet As IXLWorksheet

        Friend Sub New(ByVal sheet As IXLWorksheet)
            _sheet = sheet
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _sheet.Name
            End Get
        End Property

        ''' <summary>
        ''' One cell; row and column count from 1.
        ''' </summary>
        Public ReadOnly Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Global.Microsoft.Office.Interop.Excel.Range
            Get
                Return New Global.Microsoft.Office.Interop.Excel.Range(_sheet.Cell(RowIndex, ColumnIndex).AsRange())
            End Get
        End Property

        ''' <summary>
        ''' A cell or block given by an A1-style address such as "M3" or "A1:B2".
        ''' </summary>
        Public ReadOnly Property Range(ByVal Cell1 As String) As Global.Microsoft.Office.Interop.Excel.Range
            Get
                Return New Global.Microsoft.Office.Interop.Excel.Range(_sheet.Range(Cell1))
            End Get
        End Property

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return New PageSetup(_sheet.PageSetup)
            End Get
        End Property

    End Class

End Namespace
