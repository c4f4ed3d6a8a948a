' Imports a packaged application export (a ZIP file with one XML document) as a new application
' form, under either a new property or one chosen from the property search screen. File-path
' changes read the archive to prefill the property name, and the radio buttons decide whether that
' name is typed in or picked through the selection dialog. The import button then checks the
' inputs, opens and validates the archive, and asks for confirmation. It writes the form XML under
' the data folder, registers it in the property index, and then refreshes the search screen and
' closes.
Option Explicit On
Option Strict On

Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports System.Xml.Linq
Imports System.Xml.XPath
Imports Ionic.Zip

''' <summary>
''' Dialog that holds the search screen it was opened from and the property ID picked for an
''' existing-property import; both are read again by the import handler.
''' </summary>
Public Class 申請書インポートダイアログ
    Inherits MasterDialog

    ''' <summary>
    ''' Search screen passed in by the owner; the 物件選択 button reads its grid and the import
    ''' refreshes it, so the dialog must be built with the one-argument constructor for those paths
    ''' to work.
    ''' </summary>
    Private _物件検索画面 As 物件検索画面

    ''' <summary>
    ''' ID of the property chosen through the selection dialog; it is cleared each time 既存物件 is
    ''' selected and used both for the lock check and as the target folder name.
    ''' </summary>
    Private _選択物件ID As String

    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Keeps the caller's search screen so a finished import can call Search on it.
    ''' </summary>
    Public Sub New(ByVal _物件検索画面 As 物件検索画面)
        InitializeComponent()

        Me._物件検索画面 = _物件検索画面

    End Sub

#Region "◆ フォームロード処理 申請書インポートダイアログ_Load ◆"

    ''' <summary>フォームロード処理</summary>
    ''' <remarks></remarks>
    Private Sub 申請書インポートダイアログ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            '初期フォーカス
            Me.ActiveControl = Me.TextBox_インポートファイル

            '申請書プルダウン
            Me.ComboBox_申請書.SetListDataSource("申請書種別_共通", False)
            ' Leaving nothing selected forces an explicit choice; the import handler rejects a
            ' Nothing SelectedValue.
            Me.ComboBox_申請書.SelectedIndex = -1

            'ファイル選択ボタン
            Me.FileOpenButton_インポートファイル.LinkTextBox = Me.TextBox_インポートファイル
            ' Limits the picker to the export extension, which the import handler checks again
            ' because the path can also be typed.
            Me.FileOpenButton_インポートファイル.Filter = GlobalConst.ApplicationName & _
                                                            "エクスポートファイル(*.eneexp)|*.eneexp"

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

#End Region

    Private Sub TextBox_インポートファイル_TextChanged(sender As Object, e As EventArgs) Handles TextBox_インポートファイル.TextChanged
        Try
            ' Runs extraction only when the text changes without the box having focus, as when it
            ' is set from code; while the user types, the Validated handler does it once on
            ' leaving the box.
            If Me.TextBox_インポートファイル.Focused = False Then
                インポートファイル物件名抽出処理()
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub TextBox_インポートファイル_Validated(sender As Object, e As EventArgs) Handles TextBox_インポートファイル.Validated
        Try
            インポートファイル物件名抽出処理()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the property name from the archive's 基本情報/物件名 when 既存物件 is not selected. It stops
    ''' silently on a missing file, a non-ZIP file, or an entry count other than one. An XML parse
    ''' error is not caught here and goes to the calling handler's error routine. It overwrites
    ''' whatever name is already in the box.
    ''' </summary>
    Private Sub インポートファイル物件名抽出処理()
        '物件名手入力設定時且つ指定インポートファイルが存在する場合
        If Not Me.RadioButton_既存物件.Checked Then

            Dim インポートファイルパス As String = Me.TextBox_インポートファイル.Text

            If Not String.IsNullOrEmpty(インポートファイルパス) _
                    AndAlso IO.File.Exists(インポートファイルパス) Then

                'ZIPからxmlを読込み物件名を抽出する
                Using インポートファイルZip As New ZipFile(GlobalConst.ApplicationZipEncoding)

                    Dim インポートファイルxml As ICollection(Of ZipEntry)

                    Try
                        '指定されたファイルを読み込み
                        インポートファイルZip.Initialize(インポートファイルパス)
                    Catch ex As Ionic.Zip.ZipException
                        'ZIP解凍エラー
                        '画面に表示せず終了
                        Return
                    End Try

                    'xmlファイルの取得
                    インポートファイルxml = インポートファイルZip.SelectEntries("*.xml")

                    '複数のxmlファイルが存在する場合は終了
                    If インポートファイルxml.Count <> 1 Then
                        ' Zero or several XML entries both end here without any message, matching
                        ' the silent handling of a bad ZIP.
                        Return
                    End If

                    'xmlの抽出
                    Using インポートファイルSR As New System.IO.StreamReader(インポートファイルxml(0).OpenReader)

                        '申請書xmlの基本情報から物件名を抽出
                        Dim elem As XElement = XElement.Load(インポートファイルSR)

                        'XMLから申請計画一覧エントリーを読み込み
                        If elem.Name.LocalName = "申請書" Then

                            Dim elem物件名 As XElement = _
                                    elem.XPathSelectElement("基本情報/物件名")

                            ' A file without 物件名 leaves the current text unchanged instead of
                            ' clearing it.
                            If Not elem物件名 Is Nothing Then
                                Me.TextBox_物件名.Text = elem物件名.Value
                            End If

                        End If

                    End Using

                End Using

            End If

        End If

    End Sub

    Private Sub ImportButton_Click(sender As Object, e As EventArgs) Handles ImportButton.Click
        Try

            '指定されたファイルの入力チェック
            If String.IsNullOrEmpty(Me.TextBox_インポートファイル.Text) Then
                MessageBox.Show("ファイルが指定されていません。", _
                                "申請書インポート", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
                Me.TextBox_インポートファイル.Focus()

                Exit Sub
            End If

            ' Only the path used from here on is trimmed; the empty check above tests the raw
            ' text, so a path of only spaces passes it and fails the existence check.
            Dim インポートファイルパス As String = Me.TextBox_インポートファイル.Text.Trim

            '指定されたファイルの存在チェック
            If Not System.IO.File.Exists(インポートファイルパス) Then
                MessageBox.Show("指定されたファイルは存在しません。", _
                                "申請書インポート", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
                Me.TextBox_インポートファイル.Focus()

                Exit Sub
            End If

            '拡張子のチェック(ファイル存在判定のあと行う)
            If Not String.Equals( _
                    System.IO.Path.GetExtension(インポートファイルパス), _
                    ".eneexp", _
                    StringComparison.OrdinalIgnoreCase) Then

                MessageBox.Show("ファイルの拡張子が正しくありません。", _
                                "申請書インポート", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
                Me.TextBox_インポートファイル.Focus()

                Exit Sub

            End If

            If Me.RadioButton_新規物件.Checked = False AndAlso _
                    Me.RadioButton_既存物件.Checked = False Then

                MessageBox.Show(String.Format("{0}が選択されていません。", "新規物件／既存物件"), _
                                "申請書インポート", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            '既存物件が選択されている場合はロックされていないかチェック
            If Me.RadioButton_既存物件.Checked Then
                ' Runs before the name check, so it uses whatever ID was last picked; an empty ID
                ' here means no property was chosen in this mode.
                If New IndexFileController().CheckLocked物件(_選択物件ID) = IndexFileController.LockResult.Locked Then
                    MessageBox.Show("他のユーザーが物件を編集中です。", _
                    Me.Name, _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Exclamation)

                    Exit Sub
                End If
            End If

            Dim 物件名 As String = Me.TextBox_物件名.Text.Trim
            ' For a new property the name is typed and must pass the required and length checks;
            ' for an existing one it comes from the selection dialog, so only presence is checked.
            If Me.RadioButton_新規物件.Checked Then
                '物件名の必須チェック、桁チェック
                '新規物件必須チェック
                If String.IsNullOrEmpty(物件名) Then
                    MessageBox.Show(String.Format("{0}が入力されていません。", "物件名"), _
                                "申請書インポート", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
                    Me.TextBox_物件名.Focus()

                    Exit Sub
                End If

                '新規物件桁チェック
                If CommonTools.ByteCount(物件名) > Me.TextBox_物件名.MaxLength Then
                    MessageBox.Show(String.Format("{0}が{1}バイトを超えています。", _
                                                    物件名, _
                                                    Me.TextBox_物件名.MaxLength), _
                                    MyBase.Text, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation)
                    Me.TextBox_物件名.Focus()

                    Exit Sub
                End If

            ElseIf Me.RadioButton_既存物件.Checked Then
                '既存物件必須チェック
                If String.IsNullOrEmpty(物件名) Then
                    MessageBox.Show(String.Format("{0}が選択されていません。", "物件"), _
                                "申請書インポート", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
                    Me.TextBox_物件名.Focus()

                    Exit Sub
                End If
            End If

            '申請書種別の選択をチェック
            If Me.ComboBox_申請書.SelectedValue Is Nothing Then
                MessageBox.Show(String.Format("{0}が選択されていません。", "申請書種別"), _
                                "申請書インポート", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
                Me.ComboBox_申請書.Focus()

                Exit Sub
            End If
            ' SelectedValue is converted with ValInt; this integer is matched against the Select
            ' Case below and stored as the form type.
            Dim 申請書種別ID As Integer = CommonTools.ValInt(Me.ComboBox_申請書.SelectedValue)

            ' Opens the archive again instead of reusing the prefill pass, because the path may
            ' have changed since then and errors here must be reported to the user.
            Using インポートファイルZip As New ZipFile(GlobalConst.ApplicationZipEncoding)

                Dim インポートファイルxml As ICollection(Of ZipEntry)

                Try
                    'インポート対象のファイルを読み込み
                    インポートファイルZip.Initialize(インポートファイルパス)
                Catch ex As Ionic.Zip.ZipException
                    'zipファイルでない場合は形式エラー
                    MessageBox.Show("ファイルの形式がZIP形式ではありません。", _
                                    "申請書インポート", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    Me.TextBox_インポートファイル.Focus()

                    Exit Sub
                End Try

                'インポートファイル.zip内に存在するxmlファイルを全て取得
                インポートファイルxml = インポートファイルZip.SelectEntries("*.xml")
                ' Exactly one XML entry is required: an empty archive and one with several
                ' documents are both reported as invalid data.
                If インポートファイルxml.Count <> 1 Then
                    'xmlが存在しない、複数あるの場合は不正ファイルと判断
                    MessageBox.Show("ファイルのデータが正しくありません。", _
                                    "申請書インポート", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    Me.TextBox_インポートファイル.Focus()

                    Exit Sub
                End If

                Using インポートファイルSR As New System.IO.StreamReader(インポートファイルxml(0).OpenReader)

                    Dim elem As XElement = XElement.Load(インポートファイルSR)

                    'XMLから申請計画一覧エントリーを読み込み
                    If elem.Name.LocalName <> "申請書" Then
                        'ルートタグ[申請書]ではない場合は不正ファイルと判断
                        MessageBox.Show("ファイルのデータが正しくありません。", _
                                        "申請書インポート", _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Error)
                        Me.TextBox_インポートファイル.Focus()

                        Exit Sub
                    End If

                    'xmlの申請書種別を検索（取れない、もしくは空の場合はエラー)
                    If elem.Elements("基本情報") Is Nothing _
                            OrElse elem.Elements("基本情報").Elements("申請書種別") Is Nothing _
                                OrElse String.IsNullOrEmpty(elem.Elements("基本情報").Elements("申請書種別").Value) Then
                        MessageBox.Show("ファイルのデータが正しくありません。", _
                                        "申請書インポート", _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Error)
                        Me.TextBox_インポートファイル.Focus()

                        Exit Sub
                    End If

                    '物件ID・申請書IDのセット
                    Dim 物件ID As String = String.Empty
                    ' A new property gets a 14-digit timestamp to the second as its ID. The form
                    ' ID below is taken the same way a moment later, so the two are usually equal
                    ' for a new-property import.
                    If Me.RadioButton_新規物件.Checked Then
                        '新規物件作成の場合は現在日時をIDとする
                        物件ID = System.DateTime.Now.ToString("yyyyMMddHHmmss")
                    Else
                        '既存物件の場合は選択された物件を取得しIDをセット
                        物件ID = _選択物件ID

                    End If


                    'インポート申請書IDの作成（XMLの種類に関わらず常に新しく指定する)
                    Dim 申請書ID As String = System.DateTime.Now.ToString("yyyyMMddHHmmss")

                    '既存申請書の判定区分を取得
                    Dim 判定区分 As Integer = GlobalConst.Get判定区分(elem.Elements("基本情報").Elements("判定区分").Value)

                    Dim IndexFileControl As New IndexFileController()

                    '既存物件を選択した場合の申請書種別存在チェック
                    If Me.RadioButton_既存物件.Checked Then

                        '物件インデックスから該当算定処理を取得
                        Select Case 申請書種別ID

                            '該当申請書が既に存在している場合チェックを行う種別
                            Case 1
                                'プログラムⅠの場合チェックを行う
                                If IndexFileControl.Get物件(物件ID).Elements("申請書").Any( _
                                        Function(選択物件) GlobalConst.Get判定区分(選択物件.Elements("判定区分").Value) = 判定区分 _
                                                AndAlso _
                                            CommonTools.ValInt(選択物件.Elements("申請書種別").Value) = 申請書種別ID) Then
                                    MessageBox.Show(String.Format("選択した物件には既に{0}が存在しており、複数作成は出来ません。", GlobalConst.Get申請書種別名(判定区分, 申請書種別ID)), _
                                                    "申請書インポート", _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Exclamation)
                                    Exit Sub
                                End If

                        End Select

                    End If

                    ' The confirmation is shown after all validation, so No leaves nothing
                    ' written: the folder, file and index entry are created only afterwards.
                    If MessageBox.Show(String.Format("物件：{0}" & vbCrLf & _
                                                     "申請書：{1}" & vbCrLf & _
                                                     "を作成します。よろしいですか？", _
                                                     物件名, _
                                                     GlobalConst.Get申請書種別名(判定区分, 申請書種別ID)), _
                                       "申請書インポート", _
                                       MessageBoxButtons.YesNo, _
                                       MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then

                        Exit Sub
                    End If

                    ' A duplicate name is only a warning for new properties and can be accepted;
                    ' existing properties reuse their stored name.
                    If Me.RadioButton_新規物件.Checked AndAlso _
                            IndexFileControl.Check物件名(物件名, "") = True Then

                        If MessageBox.Show("既に同一の物件名が登録されています。よろしいですか？", _
                                            "申請書インポート", _
                                            MessageBoxButtons.YesNo, _
                                            MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then

                            Exit Sub
                        End If
                    End If

                    '新しいバージョンのファイルを取り込もうとした場合は独自にエラーを出す
                    If バージョン比較(GlobalConst.ApplicationVersion, elem.Elements("基本情報").Elements("バージョン").Value) < 0 Then
                        ' Reached when the file's バージョン sorts after this application's version.
                        ' Numeric versions are compared component by component, so "1.10" sorts
                        ' after "1.9"; other values are compared as strings. A missing
                        ' バージョン element gives Nothing, which every string compares greater than,
                        ' so no prompt appears.
                        If MessageBox.Show("このファイルは新しいバージョンのツールで作成されているため、インポートによってデータが欠損する可能性があります。" & vbCrLf & _
                                           "処理を続行しますか？", _
                                           "申請書インポート", _
                                           MessageBoxButtons.YesNo, _
                                           MessageBoxIcon.Question) _
                                                <> Windows.Forms.DialogResult.Yes Then

                            MessageBox.Show("新しいバージョンのツールで作成されたファイルのため、インポートできませんでした。" & vbCrLf & _
                                            "最新版のツールをインストールしてください。", _
                                            "申請書インポート", _
                                            MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)

                            Exit Sub
                        End If
                    End If

                    ' Folder for the property under the configured data path, and the form file
                    ' inside it named after the form ID.
                    Dim savePath As String
                    Dim saveFilePath As String

                    '物件dir設定
                    savePath = System.IO.Path.Combine( _
                                                    AppSettings.UserConfig.DataPath, _
                                                    物件ID)
                    '物件dir作成
                    If Not System.IO.Directory.Exists(savePath) Then
                        ' For a new property this creates its folder; for an existing one the
                        ' folder is normally there already.
                        System.IO.Directory.CreateDirectory(savePath)
                    End If

                    '申請書データファイルパスの設定
                    saveFilePath = System.IO.Path.Combine(savePath, 申請書ID) & ".xml"

                    '申請書エンティティの生成
                    Dim 申請書 As New Entity.申請書_計画書
                    '基本情報作成
                    申請書.基本情報 = New Entity.申請書_基本情報
                    ' Header values are set before the XML is read in, so the new IDs, name, type
                    ' and the running application version are in place; both dates take the time
                    ' of import.
                    With 申請書.基本情報
                        .新規フラグ = True
                        .物件ID = 物件ID
                        .物件名 = 物件名
                        .申請書ID = 申請書ID
                        .判定区分 = 判定区分
                        .申請書種別 = 申請書種別ID
                        .バージョン = GlobalConst.ApplicationVersion

                        .作成日 = Date.Now
                        .更新日 = Date.Now
                    End With

                    'XMLフォーマット変移に対応するため、まず読み込み
                    Dim entityController As New EntityController
                    ' The source XML is passed in as parsed, so older or newer element layouts are
                    ' mapped onto the entity instead of the file being copied.
                    entityController.ReadOtherXmlToEntity(elem, 申請書, True, Me.RadioButton_新規物件.Checked, True)

                    'インポートしたデータを保存
                    entityController.SaveEntityToXml(申請書, _
                                                     saveFilePath, _
                                                     "申請書インポート", _
                                                     True, _
                                                     申請書)

                    '物件インデックスに申請書を書き込む
                    IndexFileControl.Add申請書(申請書)

                End Using

            End Using

            ' Reached only when the whole Using block completed; every early Exit Sub above skips
            ' the message, the refresh and the close.
            MessageBox.Show("インポートが完了しました。", _
                            "申請書インポート", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

            '物件検索画面の再検索
            Me._物件検索画面.Search(0)

            ' Closing after the refresh means the search screen already shows the new form when
            ' the user returns to it.
            Me.Close()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub RadioButton_新規物件_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_新規物件.CheckedChanged
        Try
            物件RadioButtonChanged()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub RadioButton_既存物件_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_既存物件.CheckedChanged
        Try
            物件RadioButtonChanged()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Both radio handlers call this, and it acts only for the button that is now checked. New mode
    ''' unlocks the name box and hides 物件選択. Existing mode clears the name and the picked ID, locks
    ''' the box, shows 物件選択 and hides the 建物名 check box, so names from the file are not used there.
    ''' </summary>
    Private Sub 物件RadioButtonChanged()
        If Me.RadioButton_新規物件.Checked Then
            Me.TextBox_物件名.ReadOnly = False

            Me.Button_物件選択.Visible = False

        ElseIf Me.RadioButton_既存物件.Checked Then
            ' Only existing mode changes the 建物名 box; switching back to new mode leaves it hidden.
            Me.CheckBox_建物名.Visible = False
            Me.TextBox_物件名.Text = String.Empty
            Me.TextBox_物件名.ReadOnly = True

            Me.Button_物件選択.Visible = True

            Me._選択物件ID = String.Empty
        End If
    End Sub

    Private Sub CheckBox_建物名_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_建物名.CheckedChanged
        Try
            ' Checking the box locks the name and reloads it from the file at once; unchecking
            ' only unlocks it and keeps the current text.
            If Me.CheckBox_建物名.Checked Then
                Me.TextBox_物件名.ReadOnly = True

                インポートファイル物件名抽出処理()
            Else
                Me.TextBox_物件名.ReadOnly = False
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_物件選択_Click(sender As Object, e As EventArgs) Handles Button_物件選択.Click
        Try
            ' The selection dialog lists rows from this grid, so an empty search result is stopped
            ' here with a prompt to search first.
            If Me._物件検索画面.SearchDataGridView.Rows.Count = 0 Then
                MessageBox.Show("物件検索結果がありません。物件検索画面に戻り検索を行ってください。", _
                                "物件名選択", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation)
                Return
            End If

            Dim fm As New 物件名選択ダイアログ(Me._物件検索画面)
            ' Cancelling keeps the previous ID and name, so an earlier choice stays in effect.
            If fm.ShowDialog = Windows.Forms.DialogResult.OK Then

                Me._選択物件ID = fm.物件ID
                Me.TextBox_物件名.Text = fm.物件名

            End If

            ' The dialog is closed and disposed explicitly because a form shown with ShowDialog is
            ' not disposed when it closes.
            fm.Close()
            fm.Dispose()
            fm = Nothing

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a negative number when a comes before b. When both parse as Version the comparison
    ''' is numeric field by field, so "2.0" against "2.0.1" is negative because the missing build
    ''' field counts as lower. If either value does not parse, String.CompareTo compares them
    ''' culture-sensitively as text.
    ''' </summary>
    Private Shared Function バージョン比較(ByVal a As String, ByVal b As String) As Integer
        Dim va As Version = Nothing
        Dim vb As Version = Nothing
        If Version.TryParse(a, va) AndAlso Version.TryParse(b, vb) Then
            Return va.CompareTo(vb)
        End If
        Return a.CompareTo(b)
    End Function
End Class
