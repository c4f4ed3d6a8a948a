' Wraps one Excel instance and one open workbook through COM interop. ExcelOpen starts a hidden
' Excel and opens a file. The read, write, header and sheet-lookup methods then act on that
' workbook, each taking a sheet name. ExcelCloseAs or ExcelClose ends the session, quits Excel and
' releases its objects through NAR. The two fields are the only shared state, so ExcelOpen must
' come before the other calls.
Imports Microsoft.Office.Interop.Excel

Public Class ExcelLibrary

    Dim xlApp As Application
    Dim xlBook As Workbook

    Public Function CanUseExcel() As Boolean

        ' This only checks that the Excel interop Application class loads. It does not start Excel.
        If Type.GetType("Microsoft.Office.Interop.Excel.Application, Microsoft.Office.Interop.Excel") Is Nothing = False Then
            Return True
        Else
            Return False
        End If

    End Function

    Public Sub ExcelOpen(ByVal FilePath As String)

        ' Opening a second file first closes the current workbook and quits its Excel, so this
        ' object holds at most one Excel instance at a time.
        If xlApp IsNot Nothing Then
            ExcelClose()
        End If

        xlApp = New Application()
        Try
            xlBook = xlApp.Workbooks.Open(FilePath)
        Catch
            ' If the file cannot be opened, the Excel just started is quit and released, and xlApp
            ' is reset before the error is rethrown to the caller.
            xlApp.Quit()
            NAR(xlApp)
            xlApp = Nothing
            Throw
        End Try
        xlApp.Visible = False

    End Sub

    Public Function CellRead(ByVal sheet As String, ByVal row As Integer, ByVal column As Integer) As String

        Dim xlWorkSheet As Worksheet
        Dim xlCells As Range
        Dim resultStr As String = String.Empty

        ' Returns an empty string when no workbook is open or the cell is empty; otherwise returns
        ' the value's ToString, so a numeric 42 comes back as "42". Row and column are 1-based, as
        ' Excel's Cells uses.
        If xlBook IsNot Nothing Then

            xlWorkSheet = DirectCast(xlBook.Worksheets(sheet), Worksheet)
            xlCells = DirectCast(xlWorkSheet.Cells(row, column), Range)

            If xlCells.Value Is Nothing = False Then
                resultStr = xlCells.Value.ToString()
            Else
            End If

            ' The range and sheet are released after the read, so this call keeps no COM
            ' references to them.
            NAR(xlCells)
            xlCells = Nothing
            NAR(xlWorkSheet)
            xlWorkSheet = Nothing

        Else
            'ignore
        End If

        Return resultStr

    End Function

    Public Sub CellWrite(ByVal sheet As String, ByVal range As String, ByVal cellValue As String)

        If xlBook IsNot Nothing Then
            Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet

            xlWorkSheet = DirectCast(xlBook.Worksheets(sheet), Microsoft.Office.Interop.Excel.Worksheet)

            ' range is an A1-style address such as "B2" or "A1:C3"; a multi-cell range gets the
            ' same value in every cell.
            xlWorkSheet.Range(range).Value = cellValue
        Else
            'ignore
        End If

    End Sub

    Public Sub PageRightHeaderWrite(ByVal sheet As String, ByVal writeValue As String)

        If xlBook IsNot Nothing Then
            Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet

            xlWorkSheet = DirectCast(xlBook.Worksheets(sheet), Microsoft.Office.Interop.Excel.Worksheet)

            ' Sets the right-hand section of the sheet's printed page header.
            xlWorkSheet.PageSetup.RightHeader = writeValue
        Else
            'ignore
        End If

    End Sub

    Public Sub ExcelCloseAs(ByVal fileName As String, Optional ByVal macroEnabled As Boolean = False)

        ' With alerts off, SaveAs overwrites an existing file of the same name without prompting.
        xlApp.DisplayAlerts = False

        If macroEnabled Then
            ' Requests the macro-enabled format explicitly; the other branch lets SaveAs pick
            ' Excel's default format.
            xlBook.SaveAs(fileName, Microsoft.Office.Interop.Excel.XlFileFormat.xlOpenXMLWorkbookMacroEnabled)
        Else
            xlBook.SaveAs(fileName)
        End If

        ExcelClose()

    End Sub

    Public Sub ExcelClose()

        ' With alerts off, Close does not ask about unsaved changes and does not save them.
        xlApp.DisplayAlerts = False

        xlBook.Close()

        ' The workbook is closed and released before Excel is quit and released. Both fields are
        ' reset to Nothing, so a later ExcelOpen starts fresh.
        NAR(xlBook)
        xlBook = Nothing

        xlApp.Quit()
        NAR(xlApp)
        xlApp = Nothing

    End Sub

    Public Function SheetSerch(ByVal sheet As String) As Boolean

        Dim result As Boolean = False
        ' Counts the worksheets whose Name equals the argument, and any match gives True. xlBook
        ' must be open.
        Dim checkCount As Integer = (From db As Microsoft.Office.Interop.Excel.Worksheet In xlBook.Worksheets _
                                Where db.Name = sheet).Count

        If checkCount >= 1 Then
            result = True
        Else
            'ignore
        End If

        Return result

    End Function

    ''' <summary>
    ''' Clearing the parameter affects only this local copy, so callers set their own variables to
    ''' Nothing. An object that is not a COM object has nothing to release.
    ''' </summary>
    Private Sub NAR(ByVal ReleaseObject As Object)
        If (ReleaseObject IsNot Nothing) AndAlso System.Runtime.InteropServices.Marshal.IsComObject(ReleaseObject) Then
            System.Runtime.InteropServices.Marshal.ReleaseComObject(ReleaseObject)
            ReleaseObject = Nothing
        Else
            'ignore
        End If
    End Sub

End Class
