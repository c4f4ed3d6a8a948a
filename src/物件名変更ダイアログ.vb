' Lets the user rename the property whose ID is passed to the constructor; the parameterless
' constructor leaves that ID unset. Load fills the text box with the name stored in the index
' through IndexFileController. The change button checks the trimmed input: it must not be empty,
' must be within the byte limit and must differ from the stored name. A duplicate name only needs
' a Yes to go ahead. The index is then saved, the name is written into every XML file under the
' property's data folder, and the dialog closes with OK.
Imports System.IO

''' <summary>
''' 物件名変更ダイアログ
''' </summary>
Public Class 物件名変更ダイアログ

#Region " プロパティ "
    ''' <summary>選択された物件ID(物件ID)</summary>
    Private _物件ID As String

    ''' <summary>物件名テキストボックス</summary>
    Public ReadOnly Property 物件名() As String
        Get
            ' Returns the text box contents untrimmed, while the change handler compares and
            ' stores the trimmed value, so a caller reading this after OK may see surrounding
            ' spaces that were not saved.
            Return TextBox_物件名.Text
        End Get
    End Property
#End Region

#Region " コンストラクタ "

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal 物件ID As String)
        InitializeComponent()
        _物件ID = 物件ID
    End Sub

#End Region

#Region " Event "

    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub 物件名変更ダイアログ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '物件データ
            Dim indexCon As New IndexFileController
            ' If the lookup throws, the error goes to ErrorCatch.OnError and the box keeps its
            ' designer text.
            TextBox_物件名.Text = indexCon.Get物件(_物件ID).<物件名>.Value
            Me.ActiveControl = TextBox_物件名
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 物件名変更ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub ChangeButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangeButton.Click
        Try
            'チェック
            Dim _物件名 As String = TextBox_物件名.Text.Trim()

            '物件名(入力チェック)
            If _物件名 = String.Empty Then
                MessageBox.Show(String.Format("{0}が入力されていません。", Label_物件名.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_物件名.Focus()
                Return
            End If

            '物件名(最大バイト数チェック)
            If CommonTools.ByteCount(_物件名) > TextBox_物件名.MaxLength Then
                MessageBox.Show(String.Format("{0}が{1}バイトを超えています。", Label_物件名.Text, TextBox_物件名.MaxLength), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_物件名.Focus()
                Return
            End If

            '物件データ
            Dim indexCon As New IndexFileController
            Dim indexObj As XElement = indexCon.Get物件(_物件ID)

            '物件データ
            If indexObj.<物件名>.Value = _物件名 Then
                MessageBox.Show(String.Format("{0}が変更されていません。", "物件名"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_物件名.Focus()
                Return
            End If

            '物件名重複
            If indexCon.Check物件名(_物件名, _物件ID) Then
                If MessageBox.Show("既に同一の物件名が登録されています。よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                    Return
                End If
            End If
            indexObj.<物件名>.Value = _物件名
            ' The index is saved before any data file is touched, so a failure in the loop below
            ' leaves the index and earlier files with the new name and later files with the old
            ' one.
            indexCon.Save()

            Dim files As String() = Directory.GetFiles(Path.Combine(AppSettings.UserConfig.DataPath, _物件ID), "*.xml", SearchOption.AllDirectories)
            For Each file As String In files
                ' The hidden attribute is cleared so that Save can overwrite the file, and it is
                ' not set back afterwards.
                CommonTools.RemoveHiddenAttribute(file)
                Dim fileObj As XElement = XElement.Load(file)
                ' The Value setter on an element sequence writes only the first match; a file
                ' without 基本情報/物件名 is saved with no change.
                fileObj.Elements("基本情報").Elements("物件名").Value = _物件名
                fileObj.Save(file)
            Next

            MessageBox.Show("物件名を変更しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Only reached after every file has been rewritten; any exception skips this, and the
            ' dialog stays open.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

#End Region

End Class
