' Stand-in for Microsoft.Office.Interop.Excel: declares only what src/ExcelLibrary.vb uses and
' hands the work on to ClosedXML.

Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Range

        Private ReadOnly _range As IXLRange

        Friend Sub New(ByVal range As IXLRange)
            _range = range
        End Sub

        ''' <summary>
        ''' Reading gives the first cell's value (String, Double, Boolean or Date), or Nothing
        ''' when it is empty. Writing puts the value into every cell; Nothing empties them.
        ''' </summary>
        Public Property Value As Object
            Get
                Dim cellValue As XLCellValue = _range.FirstCell().Value
                Select Case cellValue.Type
                    Case XLDataType.Blank
                        Return Nothing
                    Case XLDataType.Text
                        Return cellValue.GetText()
                    Case XLDataType.Number
                        Return cellValue.GetNumber()
                    Case XLDataType.Boolean
                        Return cellValue.GetBoolean()
                    Case XLDataType.DateTime
                        Return cellValue.GetDateTime()
                    Case XLDataType.TimeSpan
                        Return cellValue.GetTimeSpan()
                    Case Else
                        Return cellValue.ToString()
                End Select
            End Get
            Set(value As Object)
                _range.Value = ToCellValue(value)
            End Set
        End Property

        Private Shared Function ToCellValue(ByVal value As Object) As XLCellValue
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                Return Blank.Value
            ElseIf TypeOf value Is String Then
                Return CStr(value)
            ElseIf TypeOf value Is Boolean Then
                Return CBool(value)
            ElseIf TypeOf value Is Date Then
                Return CDate(value)
            ElseIf TypeOf value Is TimeSpan Then
                Return CType(value, TimeSpan)
            ElseIf TypeOf value Is IConvertible AndAlso IsNumeric(value) Then
                Return Convert.ToDouble(value, Globalization.CultureInfo.InvariantCulture)
            Else
                Return value.ToString()
            End If
        End Function

    End Class

End Namespace
