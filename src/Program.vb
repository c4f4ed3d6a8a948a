' Starts the Windows Forms application: it turns on visual styles, fixes the thread's formatting
' culture to ja-JP, then checks the stored user settings before opening any main window. On first
' start, or when the saved data folder cannot be found, the option dialog is shown modally, and
' the program ends unless that dialog reports that a data path was saved. An exception raised
' during this check is shown in a message box, and the program ends. Only after these checks pass
' does the main menu's message loop start.
Imports System.Globalization
Imports System.Threading

Public Module Program

    ''' <summary>
    ''' Windows Forms dialogs and the clipboard need the UI thread to be a single-threaded COM
    ''' apartment.
    ''' </summary>
    <STAThread>
    Public Sub Main()
        ' Both calls must come before any form is created; SetCompatibleTextRenderingDefault
        ' throws an InvalidOperationException once a window exists.
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        ' Passing False ignores the user's regional overrides, so number and date formatting is
        ' exactly ja-JP. Only CurrentCulture is set, so resource lookup through CurrentUICulture
        ' is unaffected.
        Dim ci = New CultureInfo("ja-JP", False)
        Thread.CurrentThread.CurrentCulture = ci

        Try
            If AppSettings.UserConfig.FirstStartFlag Then
                ' アプリ初回起動時にオプション設定画面を強制表示.
                Dim option_window As New オプションダイアログ(オプションダイアログ.CallType.FirstStart)
                option_window.StartPosition = FormStartPosition.CenterScreen
                option_window.ShowDialog()

                ' 保存されなかった場合、強制的にアプリケーションを終了.
                If option_window.SavedDataPath = False Then Exit Sub
            ElseIf AppSettings.NotFoundDataPath Then
                ' データ保存先が存在しない場合、オプション設定画面を強制表示.
                Dim option_window As New オプションダイアログ(オプションダイアログ.CallType.NotFoundDataPath)
                option_window.StartPosition = FormStartPosition.CenterScreen
                option_window.ShowDialog()

                ' 保存されなかった場合、強制的にアプリケーションを終了.
                If option_window.SavedDataPath = False Then Exit Sub
            End If
        Catch ex As Exception
            Dim message As String
            ' The inner exception's message is preferred because wrapper exceptions, such as a
            ' TypeInitializationException raised while loading settings, hide the real cause.
            If ex.InnerException IsNot Nothing Then
                message = ex.InnerException.Message
            Else
                message = ex.Message
            End If
            MessageBox.Show(message, String.Empty, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' This is outside the Try, so exceptions thrown while the main menu runs are not caught
        ' here.
        Application.Run(New メインメニュー())

    End Sub

End Module
