''' <summary>
''' Formats an exception into a text block with a timestamp, its message, its stack trace and one
''' level of inner-exception message, and emits it as an Error event on the "ErrorLog" TraceSource,
''' whose configured listeners decide where it is written.
''' </summary>
Public Class TraceSourceManager
    Public Sub WriteErrorLog(ByVal exception As Exception)
        Dim ts = New TraceSource("ErrorLog")


        Dim sb As New Text.StringBuilder()
        sb.AppendLine(DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss"))
        sb.AppendLine("[Message]")
        sb.AppendLine(exception.Message)
        sb.AppendLine("[Stack Trace]")
        sb.AppendLine(exception.StackTrace)
        If exception.InnerException IsNot Nothing Then
            sb.AppendLine("[Inner Exception]")
            sb.AppendLine(exception.InnerException.Message)
        End If

        Call ts.TraceEvent(TraceEventType.Error, 0, sb.ToString)

    End Sub
End Class
