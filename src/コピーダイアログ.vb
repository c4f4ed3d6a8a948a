' Copies one entity in a numbered list onto a range of numbers, working directly on the list the
' caller passed in. CopyButton_Click reads three text boxes and has InputNumberCheck validate them
' against the list. It then gives each target number a deep copy of the source, made by
' BinaryFormatter serialization, replacing any entity that already holds that number. The list is
' re-sorted by 番号 in place and the dialog closes with OK, so the caller reads the result through
' its own list reference. The copy step therefore needs T to be serializable.
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
Public Class コピーダイアログ(Of T As {JALMETRO.Entity.IIndexable, New})
    Inherits JALMETRO.MasterDialog

#Region "変数"
    ''' <summary>
    ''' This is the caller's list itself, so every Remove and Add and the final re-sort are visible
    ''' to the caller.
    ''' </summary>
    Private _entityList As List(Of T) '現在表示されているリスト
    ''' <summary>
    ''' When True, InputNumberCheck requires every number in the target range to exist already; when
    ''' False, missing targets are simply added.
    ''' </summary>
    Private _requireCopyObject As Boolean '上書きする場合はコピー先は無くてもいい
#End Region

#Region "コンストラクタ"
    ''' <summary>コンストラクタ</summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal entityList As List(Of T), ByVal caption As String, ByVal requireCopyObject As Boolean)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _entityList = entityList
        Me.Text = "「" & caption & "」をコピー"
        _requireCopyObject = requireCopyObject
    End Sub
#End Region

#Region "イベント処理"
    ''' <summary>データコピー用ボタンクリック</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub CopyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyButton.Click
        Try
            Dim formatter As BinaryFormatter '逆シリアル化に必要な変数
            Dim baseEntity As T '逆シリアル化の元データ
            Dim mainStream As Stream 'メインストリーム
            Dim deserializedEntity As T '逆シリアル化した後のデータ

            Dim copySourceNumber As Integer? 'コピー元データの番号
            Dim copyTargetNumberFrom As Integer? 'コピー先データの開始番号
            Dim copyTargetNumberTo As Integer? 'コピー先データの終了番号

            If Not String.IsNullOrEmpty(TextBox_コピー元.Text) Then
                copySourceNumber = CommonTools.ValInt(TextBox_コピー元.Text)
            Else
                copySourceNumber = Nothing
            End If
            If Not String.IsNullOrEmpty(TextBox_コピー先_From.Text) Then
                copyTargetNumberFrom = CommonTools.ValInt(TextBox_コピー先_From.Text)
            Else
                copyTargetNumberFrom = Nothing
            End If
            If Not String.IsNullOrEmpty(TextBox_コピー先_To.Text) Then
                copyTargetNumberTo = CommonTools.ValInt(TextBox_コピー先_To.Text)
            Else
                ' An empty To box turns the range into a single number, e.g. From 5 with To empty
                ' copies only to 5; an empty From leaves both Nothing, which InputNumberCheck
                ' rejects.
                copyTargetNumberTo = copyTargetNumberFrom
            End If

            'テキストボックスの値のチェック
            If Not Me.InputNumberCheck(copySourceNumber, copyTargetNumberFrom, copyTargetNumberTo) Then
                Exit Sub
            End If

            formatter = New BinaryFormatter()
            ' Validation has already confirmed that this number exists, so baseEntity is set; if
            ' numbers repeat, Find returns the first match.
            baseEntity = _entityList.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = copySourceNumber.Value)

            '指定データをコピー
            For tempCopyTargetNumber As Integer = copyTargetNumberFrom.Value To copyTargetNumberTo.Value

                ' A fresh serialize/deserialize round per target gives each copy its own object
                ' graph, so editing one copy never changes the source or the other copies.
                mainStream = New MemoryStream()
                '一時保存
                formatter.Serialize(mainStream, baseEntity)
                ' Deserialize reads from the current position, so the stream must be rewound after
                ' writing.
                mainStream.Position = 0
                'コピー先のデータを削除
                Dim copyTargetEntity As T = _entityList.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = tempCopyTargetNumber)
                If copyTargetEntity IsNot Nothing Then
                    _entityList.Remove(copyTargetEntity)
                End If
                '削除フラグを保持しておく(クラスによっては存在しないので)
                Dim delFlgPropertyInfo As PropertyInfo = Nothing
                ' 削除フラグ is looked up by reflection because not every T has it, and the old
                ' entity's value is carried to the copy; when no entity held the number, the copy
                ' keeps the source's flag.
                If copyTargetEntity IsNot Nothing Then
                    delFlgPropertyInfo = copyTargetEntity.GetType().GetProperty("削除フラグ")
                End If
                Dim delFlg As Boolean? = Nothing
                If delFlgPropertyInfo IsNot Nothing Then
                    delFlg = Convert.ToBoolean(delFlgPropertyInfo.GetValue(copyTargetEntity, Nothing))
                End If
                'シリアル化解除
                deserializedEntity = formatter.Deserialize(mainStream)
                'ストリーム解放
                mainStream.Dispose()

                'コピー先の番号を上書き
                deserializedEntity.番号 = tempCopyTargetNumber
                If delFlgPropertyInfo IsNot Nothing Then delFlgPropertyInfo.SetValue(deserializedEntity, delFlg, Nothing)

                'コピー先にペーストする
                _entityList.Add(deserializedEntity)

            Next

            ' Clear plus AddRange keeps the same list instance instead of assigning a new one, so
            ' the caller sees the sorted order; entries whose 番号 is Nothing sort first.
            Dim sortedList As List(Of T) = _entityList.OrderBy(Function(p) p.番号).ToList()
            _entityList.Clear()
            _entityList.AddRange(sortedList)

            ' This line is reached only after every target number has been written; an exception
            ' is logged and the dialog stays open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            'エラー発生時にエラーログを書き込む
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>入力チェック</summary>
    ''' <returns>エラー発生時Falseを返す</returns>
    ''' <remarks></remarks>
    Private Function InputNumberCheck(ByVal baseNumber As Integer?, ByVal startNumber As Integer?, ByVal endNumber As Integer?) As Boolean

        'ベースデータが無い場合
        If baseNumber Is Nothing OrElse baseNumber = 0 Then
            ' A value of 0 is rejected the same way as an empty box.
            MessageBox.Show("コピー元に0以外の数字を入力してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox_コピー元.Focus()
            Return False
        End If

        'コピー先が無い場合
        If startNumber Is Nothing OrElse startNumber = 0 Then
            MessageBox.Show("コピー先に0以外の数字を入力してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox_コピー先_From.Focus()
            Return False
        End If

        'Fromの方が大きい場合
        If endNumber IsNot Nothing AndAlso startNumber > endNumber Then
            ' A descending range such as From 7, To 4 is refused instead of running the copy loop
            ' zero times.
            MessageBox.Show("コピー先の範囲が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox_コピー先_From.Focus()
            Return False
        End If

        'コピー先(From)にコピー元が含まれている場合
        If baseNumber = startNumber Then
            ' This rejects a range that starts at the source number, e.g. source 3 with From 3.
            MessageBox.Show("コピー先の範囲が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox_コピー先_From.Focus()
            Return False
        End If

        'コピー元にデータがない場合
        If Not _entityList.Exists(Function(p) p.番号.HasValue AndAlso p.番号.Value = baseNumber.Value) Then
            MessageBox.Show("コピー元のデータが存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox_コピー元.Focus()
            Return False
        End If

        ' endNumber always has a value here, because an empty To box was replaced by From before
        ' this call.
        If _requireCopyObject Then '上書きする場合コピー先は無くてもいい

            'コピー先にデータが存在しない場合
            For tempCount As Integer = startNumber.Value To endNumber.Value
                If Not _entityList.Exists(Function(p) p.番号.HasValue AndAlso p.番号.Value = tempCount) Then
                    MessageBox.Show("コピー先のデータが存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TextBox_コピー先_From.Focus()
                    Return False
                End If
            Next

        End If

        Return True

    End Function

    ''' <summary>閉じるボタンクリック</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            'エラー発生時にエラーログを書き込む
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
#End Region

End Class
