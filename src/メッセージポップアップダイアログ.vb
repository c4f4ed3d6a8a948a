' Shows one shared, reusable modeless popup that displays a message near its owner form.
' GetInstance returns the shared form, rebuilding it once it has been closed and disposed.
' ShowMessage sets the text, sizes the form by its line count and shows it owned by the caller
' only when it is not already visible. The Load handler, which runs on the first Show, centres the
' form over that owner.
Option Explicit On
Option Strict On

''' <summary>
''' メッセージポップアップ表示するダイアログ
''' </summary>
Public Class メッセージポップアップダイアログ
    '宣言セクション
    ''' <summary>
    ''' インスタンス保持変数
    ''' </summary>
    Private Shared _messageDialog As New メッセージポップアップダイアログ()

    Public Shared Function GetInstance() As メッセージポップアップダイアログ
        ' Closing a modeless form disposes it, so the next call after a close builds a fresh
        ' instance.
        If _messageDialog Is Nothing OrElse _messageDialog.IsDisposed Then
            '未生成の場合生成
            _messageDialog = New メッセージポップアップダイアログ()
        End If

        Return _messageDialog
    End Function

    ''' <summary>
    ''' ロード
    ''' </summary>
    Private Sub メッセージポップアップダイアログ_Load(sender As Object, e As EventArgs) Handles Me.Load
        '表示位置を設定
        Me.Location = New Point(Me.Owner.Location.X + (Me.Owner.Width - Me.Width) \ 2, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height) \ 2)
    End Sub

    ''' <summary>
    ''' メッセージ表示
    ''' </summary>
    ''' <param name="messages">表示メッセージ</param>
    Public Sub ShowMessage(messages As String, owner As IWin32Window)
        'フレームへのメッセージを設定
        MainMessageLabel.Text = messages
        '行数算出用配列取得
        Dim messageArray As String() = MainMessageLabel.Text.Split(New Char() {ControlChars.Lf})
        '行数に応じてフォームの大きさを調整。
        Select Case messageArray.Length
            ' Split on line feeds counts lines: text with no line feed gives 1 element and "A\nB"
            ' gives 2, both 105; three lines give 115; four or more give 160.
            Case 0 To 2
                '1行～2行
                Me.Height = 105
            Case 3
                '3行
                Me.Height = 115
            Case Else
                '4行以上
                Me.Height = 160
        End Select
        ' When already visible, only the text and height change in place; Load does not run again,
        ' so the form is not re-centred.
        If Not Visible Then
            Show(owner)
        End If
    End Sub

    ''' <summary>
    ''' 閉じるボタンによって閉じる
    ''' </summary>
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        ' Closing disposes the form, which makes GetInstance create a new one.
        Me.Close()
    End Sub
End Class
