' Provides the options dialog, which sets where property (物件) data is stored, the default output
' folder, the inspection-body names, the postal-code data and the editing locks on properties. The
' CallType passed to the constructor decides in Load whether every tab is shown or only the
' data-folder tab. Saving a data folder or finishing an import sets the flag behind SavedDataPath,
' which the caller can read after the dialog closes. Import unpacks an export archive into a temp
' folder, renumbers its 物件 and 申請書 IDs past the current maximums, then merges the index entries
' and copies the files into the data folder. Every handler catches its own exceptions and passes
' them to ErrorCatch.OnError.
Imports System.IO
Imports System.Text
Imports System.Xml.Linq
Imports System.Xml.XPath
Imports System.Configuration

''' <summary>
''' オプションダイアログクラス
''' </summary>
Public Class オプションダイアログ

    ''' <summary>
    ''' 呼び出し種別
    ''' </summary>
    Public Enum CallType
        ''' <summary>
        ''' 通常
        ''' </summary>
        Normal = 0
        ''' <summary>
        ''' 初回起動時
        ''' </summary>
        FirstStart
        ''' <summary>
        ''' データパスが存在しない
        ''' </summary>
        NotFoundDataPath
    End Enum


#Region " メンバ変数 "

    ''' <summary>
    ''' Set once in the constructor. Load uses it to choose which tabs to show, and the data-path
    ''' save button uses it to skip the "unchanged" check on first start.
    ''' </summary>
    Private _callType As CallType
    ''' <summary>
    ''' Becomes True only after the data path is saved or an import completes, just before the
    ''' dialog closes itself. Otherwise it stays False.
    ''' </summary>
    Private _savedDataPath As Boolean
#End Region

#Region " プロパティ "

    ''' <summary>
    ''' 物件データ保存先を保存したか
    ''' </summary>
    Public ReadOnly Property SavedDataPath As Boolean
        Get
            Return _savedDataPath
        End Get
    End Property
#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' The call type defaults to Normal, so a plain New() shows the full dialog with all tabs.
    ''' </summary>
    Public Sub New(Optional ByVal callType As CallType = CallType.Normal)
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() の呼び出しの後で初期化を追加します。
        _callType = callType
    End Sub
#End Region

#Region " コントロールイベント "

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    Private Sub オプションダイアログ_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Normal mode fills every tab from the user config and also loads the lock grid. The
            ' other two modes only need a valid data folder, so the else branch strips the dialog
            ' down to that tab.
            If _callType = CallType.Normal Then
                '通常起動
                ' タブページ設定
                ' 物件データ保存先
                TextBox_物件データ保存先.Text = AppSettings.UserConfig.DataPath
                ' LinkTextBox ties the browse button to its text box, so a folder picked there
                ' lands in the field that the save button reads.
                Button_物件データ保存先_参照.LinkTextBox = TextBox_物件データ保存先
                ' 申請ファイル出力先
                TextBox_申請用ファイル出力先.Text = AppSettings.UserConfig.DefaultOutputPath
                Button_申請ファイル出力先_参照.LinkTextBox = TextBox_申請用ファイル出力先
                ' 検査機関
                TextBox_機関名.Enabled = False
                TextBox_機関名.Text = AppSettings.UserConfig.Organization
                TextBox_代表者名.Text = AppSettings.UserConfig.Representative
                ' 郵便番号データ取込
                Button_郵便番号CSVファイル_参照.LinkTextBox = TextBox_郵便番号CSVファイル
                ' The link text is the URL itself, read from app.config, because the click handler
                ' opens the label's Text directly.
                LinkLabe_郵便番号CSVダウンロードリンク.Text = ConfigurationManager.AppSettings("PostDataDownloadUrl")
                LinkLabe_郵便番号CSVダウンロードリンク.TabStop = False

                ' ロック物件の検索
                Searchロック物件()

            Else
                ' 物件データ保存先
                TextBox_物件データ保存先.Text = AppSettings.UserConfig.DataPath
                Button_物件データ保存先_参照.LinkTextBox = TextBox_物件データ保存先
                ' 初回起動、データパス未設定
                If _callType = CallType.FirstStart Then
                    ' In the non-normal modes the red notice tells the user why only the
                    ' data-folder tab is available.
                    InformationLabel2.Text = "※ 初回起動時は物件データ保存先フォルダを設定します。"
                    InformationLabel2.ForeColor = Color.Red
                ElseIf _callType = CallType.NotFoundDataPath Then
                    InformationLabel2.Text = "※ 物件データ保存先フォルダが見つかりません。フォルダを再設定してください。"
                    InformationLabel2.ForeColor = Color.Red
                End If
                ' Migration help, export and import are hidden here because they work on an
                ' already configured data folder.
                Label_物件データ保存先_移行手順.Visible = False
                LinkLabel_物件データ保存先_移行手順.Visible = False
                Button_物件データ保存先_物件データエクスポート.Visible = False
                Button_物件データ保存先_物件データインポート.Visible = False

                ' 初回起動、データパスが存在しない なら、物件データ保存先以外のタブページを隠す
                OptionTab.TabPages.RemoveByKey(TabPage_申請ファイル出力先.Name)
                OptionTab.TabPages.RemoveByKey(TabPage_検査機関.Name)
                OptionTab.TabPages.RemoveByKey(TabPage_郵便番号データ取込.Name)
                OptionTab.TabPages.RemoveByKey(TabPage_物件ロック解除.Name)
            End If

            ' KeyPreview lets the form's KeyDown see Escape before the focused control does, so
            ' Escape closes the dialog from any tab.
            Me.KeyPreview = True
            Me.ActiveControl = Me.TextBox_物件データ保存先
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' キーが押された
    ''' </summary>
    Private Sub オプションダイアログ_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Closing this way leaves _savedDataPath False, so the caller can tell that nothing was
        ' saved.
        If e.KeyData = Keys.Escape Then Close()
    End Sub

    ''' <summary>
    ''' 選択されたタブが変わった
    ''' </summary>
    Private Sub OptionTab_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles OptionTab.SelectedIndexChanged
        Try
            ' Each tab gets its main input focused. A tab name that matches none of the branches
            ' leaves focus where it was.
            Dim tabPageName As String = Me.OptionTab.SelectedTab.Name

            If tabPageName = TabPage_物件データ保存先.Name Then
                Me.ActiveControl = Me.TextBox_物件データ保存先
            ElseIf tabPageName = TabPage_申請ファイル出力先.Name Then
                Me.ActiveControl = Me.TextBox_申請用ファイル出力先
            ElseIf tabPageName = TabPage_郵便番号データ取込.Name Then
                Me.ActiveControl = Me.TextBox_郵便番号CSVファイル
            ElseIf tabPageName = TabPage_検査機関.Name Then
                Me.ActiveControl = Me.TextBox_代表者名
            ElseIf tabPageName = TabPage_物件ロック解除.Name Then
                Me.ActiveControl = Me.Button_ロック解除_再表示
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' [物件データ保存先]保存ボタン
    ''' </summary>
    Private Sub Button_物件データ保存先_保存_Click(sender As System.Object, e As System.EventArgs) Handles Button_物件データ保存先_保存.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The checks run in order: empty, unchanged, missing, used by the other tool, then not
            ' writable. Each failure shows a message and returns with nothing saved.
            Dim inputFolder As String = TextBox_物件データ保存先.Text.Trim
            ' 空白チェック
            If String.IsNullOrEmpty(inputFolder) Then
                MessageBox.Show("フォルダが指定されていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_物件データ保存先.Focus()
                Exit Sub
            End If

            ' 初回起動のときだけ、変更チェックをスキップ
            Dim isChanged As Boolean = True
            ' On first start the configured path may equal the default, so the equality check
            ' would wrongly block the first save. Every other mode requires a different folder.
            If _callType <> CallType.FirstStart Then
                ' 変更なし
                isChanged = inputFolder <> AppSettings.UserConfig.DataPath
                If isChanged = False Then
                    MessageBox.Show(String.Format("{0}が変更されていません。", "フォルダ"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TextBox_物件データ保存先.Focus()
                    Exit Sub
                End If
            End If

            ' フォルダ存在チェック
            If Directory.Exists(inputFolder) = False Then
                MessageBox.Show("指定されたフォルダは存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_物件データ保存先.Focus()
                Exit Sub
            End If

            ' 他ツールで使用中のフォルダか？チェック
            ' 申請書インデックス.xmlが存在する
            If File.Exists(Path.Combine(inputFolder, "申請書インデックス.xml")) Then
                ' A folder belongs to the other tool when its 申請書インデックス.xml has the root element
                ' 申請書一覧. This tool's own index uses the root 申請書インデックス, so its own folders pass
                ' this check.
                Dim checkFile As String = Path.Combine(inputFolder, "申請書インデックス.xml")
                Dim index_in As XDocument = XDocument.Load(checkFile)

                ' Element() only looks at the root, so a file that loads with any other root is
                ' accepted. A file that is not valid XML throws from Load and ends in the outer
                ' catch.
                Dim soft2_index As XElement = index_in.Element("申請書一覧")
                If soft2_index IsNot Nothing Then
                    MessageBox.Show("指定されたフォルダは建築確認申請書作成ツールで使用されているため使用できません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            End If

            ' 書き込みができるか？チェック（一時ファイル作成）
            Try
                ' Writability is proved by creating and deleting a real file. Any exception in
                ' either step is reported as "cannot write", which keeps permission errors out of
                ' ErrorCatch.
                Dim tempFile As String = System.IO.Path.Combine(inputFolder, AppSettings.GetTempFileName)
                System.IO.File.Create(tempFile).Close()
                System.IO.File.Delete(tempFile)
            Catch ex As Exception
                MessageBox.Show("指定されたフォルダにファイルの書き込みができません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_物件データ保存先.Focus()
                Exit Sub
            End Try

            ' データ保存
            AppSettings.UserConfig.DataPath = inputFolder
            ' 初回起動フラグをoffにする
            AppSettings.UserConfig.FirstStartFlag = False
            ' The config is saved with FirstStartFlag cleared before the initial files are copied.
            ' If the copy throws, the new path is already stored, but _savedDataPath stays False.
            AppSettings.SaveUserConfig()

            ' データファイルコピー
            AppSettings.CopyInitialDataFiles()

            MessageBox.Show("物件データ保存先フォルダを設定しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' フラグON
            _savedDataPath = True

            ' The dialog closes only on success. Every failed check above returns with the dialog
            ' still open.
            Me.Close()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' これまでの物件データ移行手順（リンク）
    ''' </summary>
    Private Sub LinkLabel_物件データ保存先_移行手順_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_物件データ保存先_移行手順.LinkClicked
        Try
            ' Only a failure to launch the PDF viewer is shown as a plain message. A failure while
            ' building the path goes to ErrorCatch.
            Dim filePath As String = Path.Combine(AppSettings.GetAttachmentPath, "物件データ移行手順.pdf")

            Try
                CommonTools.StartProcess(filePath)
            Catch ex As Exception
                MessageBox.Show("PDFファイルを開くことができません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' [物件データ保存先]標準設定に戻すボタン
    ''' </summary>
    Private Sub Button_物件データ保存先_標準設定に戻す_Click(sender As System.Object, e As System.EventArgs) Handles Button_物件データ保存先_標準設定に戻す.Click
        Try
            ' This only fills the text box with the per-user DataFiles folder. Nothing is saved
            ' until the save button runs its checks.
            TextBox_物件データ保存先.Text = Path.Combine(AppSettings.GetUserAppPath, "DataFiles")
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' [物件データ保存先]物件データエクスポートボタン
    ''' </summary>
    Private Sub Button_物件データ保存先_物件データエクスポート_Click(sender As System.Object, e As System.EventArgs) Handles Button_物件データ保存先_物件データエクスポート.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim indexFileControl As New IndexFileController
            ' Export is refused while any 物件 is locked for editing, because a locked 物件 may be in
            ' the middle of being written.
            Dim lockBukkens As IEnumerable(Of XElement) = indexFileControl.GetLock物件
            If lockBukkens.Count > 0 Then
                MessageBox.Show("現在編集中の物件が存在します。" & Environment.NewLine & _
                                "編集中の物件はオプションダイアログの物件ロック解除画面より確認可能です。", _
                                "物件データエクスポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Dim saveFileDialog As New SaveFileDialog
            saveFileDialog.RestoreDirectory = True
            saveFileDialog.FileName = "省エネ計画書作成ツール物件データ.eneexp"
            saveFileDialog.Filter = "省エネ計画書作成ツールエクスポートファイル(*.eneexp)|*.eneexp"
            If saveFileDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

            ' The archive is built with the application's zip encoding at the highest compression
            ' level. The import handler opens archives with the same encoding, so Japanese entry
            ' names read back the same way.
            Dim zipfile As New Ionic.Zip.ZipFile(GlobalConst.ApplicationZipEncoding)
            zipfile.CompressionLevel = Ionic.Zlib.CompressionLevel.Level9

            ' The whole data folder, index included, goes into the archive. The import handler
            ' depends on 申請書インデックス.xml being one of the entry names.
            zipfile.AddDirectory(AppSettings.UserConfig.DataPath)
            zipfile.Save(saveFileDialog.FileName)

            MessageBox.Show("エクスポートが完了しました。", _
                            "物件データエクスポート", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' [物件データ保存先]物件データインポートボタン
    ''' </summary>
    Private Sub Button_物件データ保存先_物件データインポート_Click(sender As System.Object, e As System.EventArgs) Handles Button_物件データ保存先_物件データインポート.Click
        ' The temp path is fetched outside the Try so that the Finally block can delete it on
        ' every exit, including early returns and errors.
        Dim tempPath As String = AppSettings.GetTempDirectoryPath
        Try
            Me.Cursor = Cursors.WaitCursor
            ' 編集中物件が存在する場合、エラー
            Dim indexFileControl As New IndexFileController
            ' Import has the same lock guard as export, because the index file is rewritten at the
            ' end.
            Dim lockBukkens As IEnumerable(Of XElement) = indexFileControl.GetLock物件
            If lockBukkens.Count > 0 Then
                MessageBox.Show("現在編集中の物件が存在します。" & Environment.NewLine & _
                                "編集中の物件はオプションダイアログの物件ロック解除画面より確認可能です。", _
                                "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' 追加確認
            Dim dr As DialogResult = MessageBox.Show("物件データインポートを行うと、現在の物件データに追加されます。" & _
                                                     Environment.NewLine & "インポートを行いますか？", _
                                                     "物件データインポート", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If dr <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If

            Dim ofd As New OpenFileDialog
            ofd.Filter = "省エネ計画書作成ツールエクスポートファイル(*.eneexp)|*.eneexp"
            ofd.RestoreDirectory = True
            If ofd.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub

            ' ZIP解凍
            Using zipfile As New Ionic.Zip.ZipFile(GlobalConst.ApplicationZipEncoding)
                Try
                    ' Initialize reads the archive's directory. Only ZipException is treated as
                    ' "not a zip"; any other error falls through to ErrorCatch.
                    zipfile.Initialize(ofd.FileName)
                Catch ex As Ionic.Zip.ZipException
                    MessageBox.Show("インポートファイルがZIP形式ではありません。", _
                                    "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End Try
                ' An archive with no entries, or one whose entries do not include the index file,
                ' is rejected with the same message before anything is extracted.
                If zipfile.Count = 0 Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", _
                                    "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' 解凍対象に申請書インデックスファイルがあるかチェック
                If zipfile.EntryFileNames.Contains("申請書インデックス.xml") = False Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", _
                                    "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                ' Every entry must land inside the temp folder. A name with parent-folder parts
                ' stops the import before anything is extracted.
                If zipfile.EntryFileNames.Any(Function(name) IsInsideFolder(tempPath, Path.Combine(tempPath, name)) = False) Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", _
                                    "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' OK、解凍
                zipfile.ExtractAll(tempPath)
            End Using
            ' ファイル書込チェック
            If CommonTools.CheckFileWriting(AppSettings.GetIndexFilePath) = False Then
                MessageBox.Show("インデックスデータファイルのオープンに失敗しました。", _
                    "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' The imported index is edited in memory and saved back into the temp folder. The live
            ' index is loaded separately, so both are open at once.
            Dim tempIndexXDoc As XDocument = XDocument.Load(Path.Combine(tempPath, "申請書インデックス.xml"))
            Dim indexXDoc As XDocument = XDocument.Load(AppSettings.GetIndexFilePath)

            ' インポートファイルの物件/申請書ID
            Dim newBukkenId As String = String.Concat(DateTime.Now.ToString("yyyyMMdd"), "900001")
            ' Both ID counters start at today's date followed by 900001, for example P900001 for a
            ' date prefix P, so imported IDs form a block that is separate from normally issued
            ' ones.
            Dim newShinseishoId As String = String.Concat(DateTime.Now.ToString("yyyyMMdd"), "900001")
            ' 現在のインデックスデータファイルの最大ID
            Dim maxBukkenId As String = indexXDoc.XPathSelectElements("//物件ID").Max(Function(x) x.Value)
            ' The maximums are taken as strings. With the default binary string comparison,
            ' equal-length digit strings order the same way as their numbers.
            Dim maxShinseishoId As String = indexXDoc.XPathSelectElements("//申請書ID").Max(Function(x) x.Value)

            ' 新IDが現在の最大ID以下にならないようにする
            ' 新IDが最大ID以下の場合は最大ID+1から採番する
            If newBukkenId <= maxBukkenId Then
                ' If the live index already holds P900003, the start P900001 is not larger, so
                ' numbering starts at P900004 instead. The same rule applies to 申請書 IDs.
                newBukkenId = String.Concat(Convert.ToInt64(maxBukkenId) + 1)
            End If
            If newShinseishoId <= maxShinseishoId Then
                newShinseishoId = String.Concat(Convert.ToInt64(maxShinseishoId) + 1)
            End If

            ' ID採番しなおし [インデックスファイル]
            For Each backupBukkenId As String In tempIndexXDoc.XPathSelectElements("申請書インデックス/物件/物件ID").Select(Function(x) x.Value)
                ' フォルダ名変更
                Dim currentBukkenPath As String = Path.Combine(tempPath, backupBukkenId)
                ' The 物件 ID from the imported index becomes a folder name, so it is checked the
                ' same way as the archive entries before any folder is moved.
                If IsInsideFolder(tempPath, currentBukkenPath) = False Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", _
                                    "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                Dim newBukkenPath As String = Path.Combine(tempPath, newBukkenId)
                ' Each 物件 folder in the temp area is renamed to its new ID before its files are
                ' renamed, so the loops below work inside newBukkenPath.
                Directory.Move(currentBukkenPath, newBukkenPath)

                ' 物件ID採番しなおし
                Dim bukkenIdElement As XElement = tempIndexXDoc.XPathSelectElement(String.Format("申請書インデックス/物件[物件ID='{0}']", backupBukkenId))
                ' The XPath predicate finds the 物件 element by its old ID, and the ID is then
                ' overwritten in place, so later lookups must use the new ID.
                bukkenIdElement.Elements("物件ID").Value = newBukkenId

                ' 申請書IDに対して
                For Each shinseiElement As XElement In bukkenIdElement.XPathSelectElements("申請書")
                    ' The old 申請書 ID is kept because it is both the file-name prefix to search for
                    ' and the substring to replace.
                    Dim backupShinseishoId As String = shinseiElement.Elements("申請書ID").Value
                    ' IDの上書き
                    shinseiElement.Elements("物件ID").Value = newBukkenId
                    ' 申請書 IDs keep counting across all imported 物件 rather than restarting for each
                    ' one. For example, two 物件 with two 申請書 each get 申請書 IDs N, N+1, N+2 and N+3.
                    shinseiElement.Elements("申請書ID").Value = newShinseishoId

                    ' フォルダ内のファイル名変更
                    Dim renameTargets As String() = Directory.GetFiles(newBukkenPath, String.Concat(backupShinseishoId, "*"))
                    ' Every file whose name starts with the old 申請書 ID is renamed, with each
                    ' occurrence of that ID in the name replaced by the new one. For example,
                    ' oldID.xml becomes newID.xml.
                    For Each renameTarget As String In renameTargets
                        ' Replace changes every occurrence of the old ID in the name, not just the
                        ' leading one.
                        Dim newFileName As String = Path.GetFileName(renameTarget).Replace(backupShinseishoId, newShinseishoId)
                        Dim newFilePath As String = Path.Combine(newBukkenPath, newFileName)
                        File.Move(renameTarget, newFilePath)
                    Next

                    ' xmlファイル内のID上書き
                    Dim xmlPath As String = Path.Combine(newBukkenPath, String.Concat(newShinseishoId, ".xml"))
                    ' The 申請書 XML is looked up under its new name, so this step relies on the
                    ' rename loop having run first.
                    If File.Exists(xmlPath) Then
                        Dim shinseishoXdoc As XDocument = XDocument.Load(xmlPath)

                        shinseishoXdoc.Elements("申請書").Elements("基本情報").Elements("物件ID").Value = newBukkenId
                        shinseishoXdoc.Elements("申請書").Elements("基本情報").Elements("申請書ID").Value = newShinseishoId
                        ' ファイル名の変更
                        For Each row As XElement In shinseishoXdoc.XPathSelectElements("//ファイル名")
                            If String.IsNullOrEmpty(row.Value) = False Then
                                Dim fileName As String = Path.GetFileName(row.Value).Replace(backupShinseishoId, newShinseishoId)
                                ' Stored file paths are rebuilt to point at the final data folder,
                                ' not the temp folder, because these files are copied there below.
                                ' Only the file name from the old path is kept.
                                Dim newFilePath As String = String.Format("{0}\{1}\{2}", AppSettings.UserConfig.DataPath, newBukkenId, fileName)
                                row.Value = newFilePath
                            End If
                        Next
                        ' Saving is skipped when the XML is missing; the index entry and the
                        ' renamed files are still kept.
                        shinseishoXdoc.Save(xmlPath)
                    End If

                    ' 申請書ID採番
                    newShinseishoId = String.Concat(Convert.ToInt64(newShinseishoId) + 1)
                Next

                ' 物件ID採番
                newBukkenId = String.Concat(Convert.ToInt64(newBukkenId) + 1)
            Next

            ' 申請書インデックスファイル更新
            tempIndexXDoc.Save(Path.Combine(tempPath, "申請書インデックス.xml"))

            ' インデックスファイル マージ
            For Each mergeBukkenId As String In tempIndexXDoc.XPathSelectElements("申請書インデックス/物件/物件ID").Select(Function(x) x.Value)
                Dim newBukkenElement As XElement = tempIndexXDoc.XPathSelectElement(String.Format("申請書インデックス/物件[物件ID='{0}']", mergeBukkenId))
                ' Each renumbered 物件 element is appended under the first 申請書インデックス root of the
                ' live index. Nothing is written to disk until every file has been copied.
                indexXDoc.Elements("申請書インデックス").ElementAtOrDefault(0).Add(newBukkenElement)
            Next

            ' 物件データ移行
            For Each imbukkenElement As XElement In tempIndexXDoc.Elements("申請書インデックス").Elements("物件")
                ' This loop reads the IDs back from the renumbered temp index, so these are the
                ' new folder names.
                Dim imBukkenId As String = imbukkenElement.Elements("物件ID").Value
                Dim srcDirectoryPath As String = Path.Combine(tempPath, imBukkenId)
                Dim destDirectoryPath As String = Path.Combine(AppSettings.UserConfig.DataPath, imBukkenId)
                ' Both the source and the destination are checked, so an ID cannot point outside
                ' the temp folder or outside the data folder.
                If IsInsideFolder(tempPath, srcDirectoryPath) = False OrElse _
                   IsInsideFolder(AppSettings.UserConfig.DataPath, destDirectoryPath) = False Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", _
                                    "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' 物件データ関連ファイルもコピー
                If Directory.Exists(srcDirectoryPath) Then
                    If Directory.Exists(destDirectoryPath) = False Then
                        Directory.CreateDirectory(destDirectoryPath)
                    End If
                    ' Only the top-level files of each 物件 folder are copied, and files of the same
                    ' name in the destination are overwritten.
                    For Each isFile As String In Directory.GetFiles(srcDirectoryPath)
                        Dim copyPath As String = Path.Combine(destDirectoryPath, Path.GetFileName(isFile))
                        File.Copy(isFile, copyPath, True)
                    Next
                End If
            Next

            ' 申請書インデックス.xml書き込み
            indexXDoc.Save(AppSettings.GetIndexFilePath)

            MessageBox.Show("インポートが完了しました。", _
                            "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' After the import, the duplicate-property list is shown over the dialog's owner only
            ' when it reports at least one duplicate.
            Dim mainForm As New 同一物件リストダイアログ
            If mainForm.同一物件数 > 0 Then
                mainForm.Show(Me.Owner)
            End If

            ' フラグON
            _savedDataPath = True

            Me.Close()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            ' The temp folder is removed on success, on failure and on every early return, because
            ' every exit passes through this Finally block.
            If Directory.Exists(tempPath) Then
                Directory.Delete(tempPath, True)
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' [申請ファイル出力先]保存ボタン
    ''' </summary>
    Private Sub Button_申請ファイル出力先_保存_Click(sender As System.Object, e As System.EventArgs) Handles Button_申請ファイル出力先_保存.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' An empty text box also fails here, because a blank path never exists as a directory,
            ' so no separate blank check is needed.
            If Directory.Exists(TextBox_申請用ファイル出力先.Text.Trim) = False Then
                MessageBox.Show("指定されたフォルダは存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_申請用ファイル出力先.Focus()
                Exit Sub
            End If

            ' The trimmed text is stored, matching what the existence check tested.
            AppSettings.UserConfig.DefaultOutputPath = TextBox_申請用ファイル出力先.Text.Trim
            AppSettings.SaveUserConfig()
            MessageBox.Show("データを保存しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' [検査機関]保存ボタン
    ''' </summary>
    Private Sub Button_検査機関_保存_Click(sender As System.Object, e As System.EventArgs) Handles Button_検査機関_保存.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The organization box is disabled in Load, so only the representative can be edited,
            ' but both values are written back.
            AppSettings.UserConfig.Organization = TextBox_機関名.Text.Trim
            AppSettings.UserConfig.Representative = TextBox_代表者名.Text.Trim
            AppSettings.SaveUserConfig()

            MessageBox.Show("データを保存しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' [郵便番号データ取込]取込ボタン
    ''' </summary>
    Private Sub Button_郵便番号データ取込_Click(sender As System.Object, e As System.EventArgs) Handles Button_郵便番号データ取込.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Checks run in order: blank, file exists, then a .CSV extension compared
            ' case-insensitively by upper-casing it.
            Dim targetFile As String = TextBox_郵便番号CSVファイル.Text.Trim
            ' 空白チェック
            If String.IsNullOrEmpty(targetFile) Then
                MessageBox.Show(String.Format("{0}が入力されていません。", "ファイル"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_郵便番号CSVファイル.Focus()
                Exit Sub
            End If

            ' ファイル存在チェック
            If File.Exists(targetFile) = False Then
                MessageBox.Show("指定されたファイルは存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_郵便番号CSVファイル.Focus()
                Exit Sub
            End If
            ' 拡張子チェック
            If (Path.GetExtension(targetFile).ToUpper <> ".CSV") Then
                MessageBox.Show("ファイルの拡張子が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_郵便番号CSVファイル.Focus()
                Exit Sub
            End If

            ' CSVファイル読込
            Dim csvDatas As String() = File.ReadAllLines(targetFile, Encoding.GetEncoding("Shift_JIS"))

            ' CSVデータをXMLデータに変換する
            Dim Controller As New PostalDataController
            Dim postalXml As XElement = Controller.ConvertCsvToXml(csvDatas)
            ' Conversion that yields no child elements is reported as "no data to import", and the
            ' existing postal file is left untouched.
            If postalXml.Elements.Count = 0 Then
                MessageBox.Show("取込対象のデータが存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox_郵便番号CSVファイル.Focus()
                Exit Sub
            End If

            ' データ保存
            postalXml.Save(AppSettings.GetFilePath_郵便番号データ)
            ' The converted XML replaces the whole postal-code file rather than merging with it.
            MessageBox.Show("データを保存しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ErrorCatch.OnError(ex, False)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' [郵便番号データ取込]郵便番号データダウンロードリンクをクリック
    ''' </summary>
    Private Sub 郵便番号CSVダウンロードリンク_Click(sender As System.Object, e As System.EventArgs) Handles LinkLabe_郵便番号CSVダウンロードリンク.Click
        Try
            ' The label's Text is the URL set in Load, so the browser opens whatever app.config
            ' supplies.
            CommonTools.StartProcess(LinkLabe_郵便番号CSVダウンロードリンク.Text)
        Catch ex As Exception
            ErrorCatch.OnError(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' [物件ロック解除]再表示ボタン
    ''' </summary>
    Private Sub Button_ロック解除_再表示_Click(sender As System.Object, e As System.EventArgs) Handles Button_ロック解除_再表示.Click
        Try
            Searchロック物件()
        Catch ex As Exception
            ErrorCatch.OnError(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' [物件ロック解除]データグリッド内容クリック
    ''' </summary>
    Private Sub DataGridView_ロック解除_物件_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_ロック解除_物件.CellContentClick
        Try
            ' Header clicks arrive with index -1 and are ignored.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

            ' Only clicks in the 解除 button column act; clicks on the name or ID cells do nothing.
            If e.ColumnIndex = DataGridView_ロック解除_物件.Columns(Column_ロック解除_解除.Name).Index Then
                Dim targetRow As DataGridViewRow = DataGridView_ロック解除_物件.Rows(e.RowIndex)
                ' The hidden ID cell filled by Searchロック物件 identifies the 物件 to unlock; the name
                ' is used only in the confirmation text.
                Dim targetIndexId As String = targetRow.Cells(Column_ロック解除_物件ID.Name).Value.ToString
                Dim targetBukkenName As String = targetRow.Cells(Column_ロック解除_物件名.Name).Value.ToString

                Dim result As DialogResult = MessageBox.Show(String.Format("下記物件の編集中ロックを解除しますがよろしいですか？{0}物件名：{1}", Environment.NewLine, targetBukkenName), _
                                                             Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result <> System.Windows.Forms.DialogResult.Yes Then Exit Sub

                Dim indexFileControl As New IndexFileController
                ' After unlocking, the grid is rebuilt from the index, so the released row
                ' disappears.
                indexFileControl.Unlock物件(targetIndexId, True)
                MessageBox.Show("物件のロックを解除しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Searchロック物件()
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, False)
        End Try
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' 指定パスが基準フォルダの配下にあるか
    ''' </summary>
    Private Shared Function IsInsideFolder(ByVal baseFolder As String, ByVal targetPath As String) As Boolean
        ' The base is normalized to end in exactly one separator, so a sibling such as C:\tmp\abcd
        ' does not count as inside C:\tmp\abc.
        Dim baseFull As String = Path.GetFullPath(baseFolder).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        Dim targetFull As String = Path.GetFullPath(targetPath)
        ' GetFullPath resolves ".." first, so C:\tmp\abc\..\x becomes C:\tmp\x and fails the
        ' prefix test. The comparison ignores case, as Windows paths do.
        Return targetFull.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' ロック物件を検索
    ''' </summary>
    Private Sub Searchロック物件()
        ' The grid is cleared and refilled from the current lock list on every call: at Load in
        ' normal mode, from the refresh button, and after each unlock.
        Dim indexFileControl As New IndexFileController
        With DataGridView_ロック解除_物件
            ' クリア
            .Rows.Clear()
            ' 表示
            For Each indexElement As XElement In indexFileControl.GetLock物件
                Dim rowIndex As Integer = .Rows.Add()
                Dim row As DataGridViewRow = .Rows(rowIndex)
                row.Cells(Column_ロック解除_物件名.Name).Value = indexElement.Elements("物件名").Value
                row.Cells(Column_ロック解除_物件ID.Name).Value = indexElement.Elements("物件ID").Value
                ' The last column is filled with the button caption, which the click handler finds
                ' by column name.
                row.Cells(Column_ロック解除_解除.Name).Value = "解除"
            Next
            .Refresh()
        End With
    End Sub
#End Region

End Class
