' Stand-in for Microsoft.Office.Interop.Excel: declares only what src/ExcelLibrary.vb uses and
' hands the work on to ClosedXML.

Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class PageSetup

        Private ReadOnly _pageSetup As IXLPageSetup

        Friend Sub New(ByVal pageSetup As IXLPageSetup)
            _pageSetup = pageSetup
        End Sub

        ''' <summary>
        ''' The right part of the page header on every page. Setting it replaces what was there.
        ''' </summary>
        Public Property RightHeader As String
            Get
                ' ClosedXML keeps the text per odd, even and first page; AllPages is only for setting.
                Return _pageSetup.Header.Right.GetText(XLHFOccurrence.OddPages)
            End Get
            Set(value As String)
                _pageSetup.Header.Right.Clear(XLHFOccurrence.AllPages)
                If Not String.IsNullOrEmpty(value) Then
                    _pageSetup.Header.Right.AddText(value, XLHFOccurrence.AllPages)
                End If
            End Set
        End Property

    End Class

End Namespace
