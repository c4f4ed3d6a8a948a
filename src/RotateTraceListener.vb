''' <summary>
''' 日付で分割されるtrace用ログ出力クラス
''' </summary>
Public Class RotateTraceListener
    Inherits TraceListener

    ''' <summary>
    ''' Composite format string for the file name; {0} receives Date.Now, so a pattern such as
    ''' "{0:yyyyMMdd}.log" gives one file per day.
    ''' </summary>
    Private _path As String

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="path">ファイル名パターン(年月日に変換される)</param>
    Public Sub New(ByVal path As String)
        _path = path
    End Sub

    ''' <summary>
    ''' Empty on purpose, so the header that TraceListener writes through Write is dropped and only
    ''' WriteLine text reaches the file.
    ''' </summary>
    Public Overrides Sub Write(ByVal message As String)
    End Sub

    ''' <summary>
    ''' ログメッセージをファイル書き出し
    ''' </summary>
    ''' <param name="message">ログメッセージ</param>
    Public Overrides Sub WriteLine(ByVal message As String)
        ' The path is recomputed on every call, so the first line written after midnight goes to a
        ' new file. The log folder must exist, or StreamWriter throws.
        Dim filepath As String = System.IO.Path.Combine(AppSettings.GetLogPath(), String.Format(_path, Date.Now))

        ' Opened in append mode for each line and closed in the Finally block, so no file handle
        ' is held between calls.
        Dim sw As New System.IO.StreamWriter(filepath, True)
        Try
            sw.WriteLine(message)

            sw.Flush()
        Finally
            sw.Close()
        End Try

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)

    End Sub
End Class
