' Stand-in for Microsoft.Office.Interop.Excel: declares only what src/ExcelLibrary.vb uses and
' hands the work on to ClosedXML.

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' The one format the callers name. Workbook.SaveAs without a format writes a plain workbook.
    ''' </summary>
    Public Enum XlFileFormat
        xlOpenXMLWorkbookMacroEnabled
    End Enum

End Namespace
