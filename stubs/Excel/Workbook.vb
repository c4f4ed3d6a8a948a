' Stand-in for Microsoft.Office.Interop.Excel: declares only what src/ExcelLibrary.vb uses and
' hands the work on to ClosedXML.

Imports System.IO.Compression
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Workbook

        Private Const ContentTypeWorkbook As String = "application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml"
        Private Const ContentTypeMacroEnabledWorkbook As String = "application/vnd.ms-excel.sheet.macroEnabled.main+xml"

        Private _book As XLWorkbook
        Private ReadOnly _worksheets As Sheets

        Friend Sub New(ByVal book As XLWorkbook)
            _book = book
            _worksheets = New Sheets(book)
        End Sub

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return _worksheets
            End Get
        End Property

        ''' <summary>
        ''' Writes a normal workbook (.xlsx), or a macro-enabled one when that format is given,
        ''' even when the book was opened from a template. An existing file is replaced.
        ''' </summary>
        Public Sub SaveAs(ByVal Filename As String)
            Save(Filename, ContentTypeWorkbook)
        End Sub

        Public Sub SaveAs(ByVal Filename As String, ByVal FileFormat As XlFileFormat)
            Save(Filename, If(FileFormat = XlFileFormat.xlOpenXMLWorkbookMacroEnabled,
                              ContentTypeMacroEnabledWorkbook, ContentTypeWorkbook))
        End Sub

        ''' <summary>
        ''' Drops the book without saving.
        ''' </summary>
        Public Sub Close()
            If _book IsNot Nothing Then
                _book.Dispose()
                _book = Nothing
            End If
        End Sub

        Private Shared ReadOnly WorkbookContentTypes As String() = {
            ContentTypeWorkbook,
            ContentTypeMacroEnabledWorkbook,
            "application/vnd.openxmlformats-officedocument.spreadsheetml.template.main+xml",
            "application/vnd.ms-excel.template.macroEnabled.main+xml"}

        Private Sub Save(ByVal fileName As String, ByVal contentType As String)
            If _book Is Nothing Then
                Throw New InvalidOperationException("The workbook is closed.")
            End If

            Using stream As New IO.MemoryStream()
                _book.SaveAs(stream)

                ' ClosedXML keeps the content type of the file it was loaded from (a template stays a
                ' template), so the workbook part is given the type asked for. Only the entry
                ' [Content_Types].xml changes; the part keeps its name xl/workbook.xml.
                Using package As New ZipArchive(stream, ZipArchiveMode.Update, True)
                    Using entry As IO.Stream = package.GetEntry("[Content_Types].xml").Open()
                        Dim types As String = New IO.StreamReader(entry).ReadToEnd()
                        For Each oldType As String In WorkbookContentTypes
                            types = types.Replace(oldType, contentType)
                        Next
                        Dim bytes As Byte() = New Text.UTF8Encoding(False).GetBytes(types)
                        entry.SetLength(0)
                        entry.Position = 0
                        entry.Write(bytes, 0, bytes.Length)
                    End Using
                End Using

                IO.File.WriteAllBytes(fileName, stream.ToArray())
            End Using
        End Sub

    End Class

End Namespace
