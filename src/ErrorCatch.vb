''' <summary>
''' 例外発生時処理
''' </summary>
''' <remarks>アプリケーションの例外発生時処理を定義します。</remarks>
Module ErrorCatch
    '***************************************************************
    ' 機能：例外発生時処理
    ' 概要：本アプリケーションの例外発生時処理を定義します。
    '
    ' 引数：ex            IN   Exception  例外オブジェクト
    '       appExit       IN   Boolean    アプリケーション終了可否
    ' 戻値：なし
    '
    ' 備考：
    '
    '***************************************************************
    Public Sub OnError(ByVal ex As Exception, Optional ByVal appExit As Boolean = True)

        'ログ出力
        Dim log As New TraceSourceManager()
        ' The log is written before the message box, so the error is recorded even if the
        ' application then exits.
        log.WriteErrorLog(ex)

        '画面にエラーメッセージを表示
        MessageBox.Show(ex.Message.ToString(), GlobalConst.ApplicationName, MessageBoxButtons.OK, MessageBoxIcon.Error)

        '必要であればアプリケーションを終了
        If (appExit = True) Then
            ' appExit defaults to True, so callers that pass only ex end the application after the
            ' message.
            Application.Exit()
        End If
    End Sub
End Module
