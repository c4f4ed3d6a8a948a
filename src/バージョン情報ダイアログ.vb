''' <summary>
''' Dialog that shows the application version when it loads and closes when OK is clicked, passing
''' any exception to ErrorCatch.OnError.
''' </summary>
Public NotInheritable Class バージョン情報ダイアログ

    ''' <summary>
    ''' The version text is formatted once, when the form loads.
    ''' </summary>
    Private Sub VersionInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'アプリケーション情報の設定
            LabelVersion.Text = String.Format("バージョン {0}", GlobalConst.ApplicationVersion)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

End Class
