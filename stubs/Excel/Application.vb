' Stand-in for Microsoft.Office.Interop.Excel: declares only what src/ExcelLibrary.vb uses and
' hands the work on to ClosedXML. No Excel process is started.

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' Holds the workbooks opened through it. Quit closes them without saving.
    ''' </summary>
    Public Class Application

        Private ReadOnly _workbooks As New Workbooks()

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        ' Kept only so callers can set them; there is no window and no prompt to show.
        Public Property Visible As Boolean = False
        Public Property DisplayAlerts As Boolean = True

        Public Sub Quit()
            _workbooks.CloseAll()
        End Sub

    End Class

End Namespace
