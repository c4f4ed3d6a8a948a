Imports System.Text
Imports System.Windows.Forms

''' <summary>
''' Data folders, zips and index entries that the option and master tests make.
''' </summary>
Friend Module OptTestKit

    ''' <summary>A data folder of the test's own with the initial files; the old one comes back on Dispose.</summary>
    Public Function OwnDataPath() As IDisposable
        ' The scope is meant for a Using block, so the old data path is restored and the test's
        ' folder is deleted even when an assertion fails.
        Return New DataPathScope()
    End Function

    Private Class DataPathScope
        Implements IDisposable
        Private ReadOnly _old As String = AppSettings.UserConfig.DataPath
        Private ReadOnly _path As String = IO.Path.Combine(TestHome.Path, "opt-data-" & Guid.NewGuid().ToString("N"))
        Public Sub New()
            Directory.CreateDirectory(_path)
            AppSettings.UserConfig.DataPath = _path
            ' This runs only after DataPath points at the new folder, so the initial files are set
            ' up for that folder and not for the shared one.
            AppSettings.CopyInitialDataFiles()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            ' The path is restored before the folder is deleted, and the recursive delete removes
            ' whatever the test wrote there.
            AppSettings.UserConfig.DataPath = _old
            Directory.Delete(_path, True)
        End Sub
    End Class

    ''' <summary>
    ''' The "N" format of a Guid gives 32 hex digits with no dashes, so folders made by different
    ''' tests do not collide.
    ''' </summary>
    Public Function TempDir() As String
        Dim dir = IO.Path.Combine(TestHome.Path, "opt-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>Writes a zip whose entry names are Shift_JIS, as the other tool's exports are.</summary>
    Public Sub WriteZip(file As String, ParamArray entries As String())
        Using zip As New Ionic.Zip.ZipFile(Encoding.GetEncoding("Shift_JIS"))
            ' Entries come in name/content pairs: even positions are names and odd positions are
            ' contents. An odd count reads past the end of the array.
            For i = 0 To entries.Length - 1 Step 2
                zip.AddEntry(entries(i), Encoding.UTF8.GetBytes(entries(i + 1)))
            Next
            zip.Save(file)
        End Using
    End Sub

    ''' <summary>
    ''' The whole index file is replaced by a 申請書インデックス root that holds just these entries, so
    ''' whatever the index held before is gone.
    ''' </summary>
    Public Sub WriteIndex(ParamArray 物件 As XElement())
        ' Call is needed because a Visual Basic statement cannot begin with New.
        Call New XDocument(New XElement("申請書インデックス", 物件)).Save(AppSettings.GetIndexFilePath())
    End Sub

    ''' <summary>
    ''' The id fills 物件ID, 作成日, 更新日 and 申請書ID, while the owner and address are fixed. Two entries
    ''' with the same name therefore match on name, owner and address. A LockID of Nothing leaves
    ''' the attribute out, because a Visual Basic XML literal creates no attribute for a Nothing
    ''' value.
    ''' </summary>
    Public Function 物件(id As String, name As String, Optional lockId As String = Nothing) As XElement
        Return <物件 LockID=<%= lockId %>><物件ID><%= id %></物件ID><物件名><%= name %></物件名><建築主名>山田</建築主名>
                   <地名地番_都道府県>東京都</地名地番_都道府県><地名地番_市区郡>千代田区</地名地番_市区郡><地名地番_区町村>丸の内</地名地番_区町村><地名地番_番地>1</地名地番_番地>
                   <作成日><%= id %></作成日><更新日><%= id %></更新日>
                   <申請書><申請書ID><%= id %></申請書ID><判定区分>1</判定区分><申請書種別>1</申請書種別></申請書></物件>
    End Function
End Module

''' <summary>
''' Runs the option dialog's private handlers the way clicks would, with OptModalDriver answering
''' the message boxes and file dialogs they open. AppSettings.UserConfig is shared by every test in
''' the process, so each test puts back what it changes.
''' </summary>
Public Class OptionTests

    Public Sub New()
        ' Reading TestHome.Path runs its initializer, so the temporary home exists before
        ' AppSettings is first touched.
        Dim home = TestHome.Path
    End Sub

    ''' <summary>
    ''' Texts are appended to the caller's list, so one list can record the messages of several
    ''' saves in order. The dialog is returned so that SavedDataPath can be checked.
    ''' </summary>
    Private Shared Function SaveDataFolder(folder As String, messages As List(Of String)) As オプションダイアログ
        Dim dialog As New オプションダイアログ(オプションダイアログ.CallType.Normal)
        Part(Of TextBox)(dialog, "TextBox_物件データ保存先").Text = folder
        ' The driver has to exist before Run, because the handler waits on its message box until
        ' the driver's timer answers it.
        Using driver As New OptModalDriver()
            Run(dialog, "Button_物件データ保存先_保存_Click")
            messages.AddRange(driver.Messages)
        End Using
        Return dialog
    End Function

    <Fact>
    Public Sub DataFolderChangeCopiesInitialFilesAndStandardSettingPointsHome()
        ' Both values are written back to config.xml in Finally, because that file is shared with
        ' later tests.
        Dim oldPath = AppSettings.UserConfig.DataPath, oldFlag = AppSettings.UserConfig.FirstStartFlag
        Dim folder = TempDir()
        Try
            Dim messages As New List(Of String)
            Dim dialog = SaveDataFolder(folder, messages)

            Assert.True(dialog.SavedDataPath)
            Assert.Equal(folder, AppSettings.UserConfig.DataPath)
            Assert.True(File.Exists(IO.Path.Combine(folder, "マスタデータ_建築主.xml")))
            ' The config file is read as text to show that the save reached the disk and did not
            ' stay only in memory.
            Assert.Contains("<DataPath>" & folder & "</DataPath>", File.ReadAllText(IO.Path.Combine(AppSettings.GetUserAppPath(), "config.xml")))

            Run(dialog, "Button_物件データ保存先_標準設定に戻す_Click")
            ' Only the text box is checked, and it should show the DataFiles folder under
            ' GetUserAppPath.
            Assert.Equal(IO.Path.Combine(AppSettings.GetUserAppPath(), "DataFiles"), Part(Of TextBox)(dialog, "TextBox_物件データ保存先").Text)
        Finally
            AppSettings.UserConfig.DataPath = oldPath
            AppSettings.UserConfig.FirstStartFlag = oldFlag
            AppSettings.SaveUserConfig()
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub DataFolderRefusesMissingUnchangedOtherToolsAndUnwritableFolders()
        Dim oldPath = AppSettings.UserConfig.DataPath
        Dim calmetro = TempDir()
        ' This index file marks calmetro as a folder that the other tool uses.
        File.WriteAllText(IO.Path.Combine(calmetro, "申請書インデックス.xml"), "<申請書一覧/>")
        Try
            Dim messages As New List(Of String)
            For Each folder In {IO.Path.Combine(calmetro, "none"), oldPath, calmetro, "/proc/self"}
                Assert.False(SaveDataFolder(folder, messages).SavedDataPath)
            Next

            ' The whole list is compared, so any extra prompt from one of the four saves fails the
            ' test.
            Assert.Equal({"指定されたフォルダは存在しません。", "フォルダが変更されていません。",
                          "指定されたフォルダは建築確認申請書作成ツールで使用されているため使用できません。",
                          "指定されたフォルダにファイルの書き込みができません。"}, messages)
            Assert.Equal(oldPath, AppSettings.UserConfig.DataPath)
        Finally
            Directory.Delete(calmetro, True)
        End Try
    End Sub

    <Fact>
    Public Sub ExportThenImportRenumbersMergesAndListsTheDuplicates()
        Dim work = TempDir()
        Using OwnDataPath()
            ' The drawing's ファイル名 and its file name both carry the old id, so after the import
            ' both must carry the new one.
            WriteIndex(物件("20240101100000", "輸出邸"))
            Dim dataDir = IO.Path.Combine(AppSettings.UserConfig.DataPath, "20240101100000")
            Directory.CreateDirectory(dataDir)
            File.WriteAllText(IO.Path.Combine(dataDir, "20240101100000.xml"),
                              "<申請書><基本情報><物件ID>20240101100000</物件ID><申請書ID>20240101100000</申請書ID></基本情報><図><ファイル名>x/20240101100000_付近見取図.png</ファイル名></図></申請書>")
            File.WriteAllText(IO.Path.Combine(dataDir, "20240101100000_付近見取図.png"), "png")
            Dim zip = IO.Path.Combine(work, "all.eneexp")

            Dim dialog As New オプションダイアログ(オプションダイアログ.CallType.Normal)
            ' The same path answers both file dialogs: export saves to it, and import then reads
            ' it back.
            Using driver As New OptModalDriver(zip, zip)
                Run(dialog, "Button_物件データ保存先_物件データエクスポート_Click")
                Run(dialog, "Button_物件データ保存先_物件データインポート_Click")
                ' The middle message is the confirmation, which the driver answers with Yes.
                Assert.Equal({"エクスポートが完了しました。", "物件データインポートを行うと、現在の物件データに追加されます。" & Environment.NewLine & "インポートを行いますか？", "インポートが完了しました。"}, driver.Messages)
            End Using

            ' The imported property is numbered with today's yyyyMMdd followed by 900001. The next
            ' test shows that a second import on the same day gets 900002.
            Dim newId = Date.Now.ToString("yyyyMMdd") & "900001"
            Dim index = XDocument.Load(AppSettings.GetIndexFilePath())
            Assert.Equal({"20240101100000", newId}, index.Root.Elements("物件").Select(Function(x) x.Element("物件ID").Value))
            Assert.Equal(newId, index.Root.Elements("物件").Last().Element("申請書").Element("申請書ID").Value)
            Dim newDir = IO.Path.Combine(AppSettings.UserConfig.DataPath, newId)
            Dim data = XDocument.Load(IO.Path.Combine(newDir, newId & ".xml"))
            Assert.Equal(newId, data.Root.Element("基本情報").Element("物件ID").Value)
            ' Only the end of the path is checked, and it uses a backslash separator.
            Assert.EndsWith(newId & "\" & newId & "_付近見取図.png", data.Root.Element("図").Element("ファイル名").Value)
            Assert.True(File.Exists(IO.Path.Combine(newDir, newId & "_付近見取図.png")))
            Assert.True(dialog.SavedDataPath)

            ' The duplicate list is still open after the handler returns, so it is taken from
            ' OpenForms. The imported copy matches the original on name, owner and address, so the
            ' count is 1. The list is closed afterwards so later tests do not find it.
            Dim duplicates = Application.OpenForms.OfType(Of 同一物件リストダイアログ)().Single()
            Assert.Equal(1, duplicates.同一物件数)
            duplicates.Close()
        End Using
        Directory.Delete(work, True)
    End Sub

    <Fact>
    Public Sub SecondImportOfTheDayContinuesAfterTheFirstAndRefusesLocksAndNonZips()
        Dim work = TempDir()
        Using OwnDataPath()
            Dim today = Date.Now.ToString("yyyyMMdd")
            ' Each zip holds one property under the same old id and differs only in its name. Both
            ' imports therefore have to be renumbered to avoid a clash.
            Dim zips = {"別邸", "離れ"}.Select(Function(name)
                                                  Dim zip = IO.Path.Combine(work, name & ".eneexp")
                                                  WriteZip(zip, "申請書インデックス.xml", New XElement("申請書インデックス", 物件("20230101000000", name)).ToString(),
                                                           "20230101000000/20230101000000.xml", "<申請書><基本情報><物件ID>20230101000000</物件ID><物件名>" & name & "</物件名></基本情報></申請書>")
                                                  Return zip
                                              End Function).ToArray()
            ' The file has the export extension, so only its content can give it away.
            Dim notZip = IO.Path.Combine(work, "text.eneexp")
            File.WriteAllText(notZip, "not a zip")
            Dim dialog As New オプションダイアログ(オプションダイアログ.CallType.Normal)

            ' The three paths are used in order, one by each of the three import clicks.
            Using driver As New OptModalDriver(notZip, zips(0), zips(1))
                For i = 1 To 3
                    Run(dialog, "Button_物件データ保存先_物件データインポート_Click")
                Next
                ' The first message is the import confirmation, answered Yes, so the zip refusal
                ' is the second.
                Assert.Equal("インポートファイルがZIP形式ではありません。", driver.Messages(1))
            End Using
            Dim ids = XDocument.Load(AppSettings.GetIndexFilePath()).Descendants("物件ID").Select(Function(x) x.Value)
            ' The refused file takes no number, so the two real imports get 900001 and 900002.
            Assert.Equal({today & "900001", today & "900002"}, ids)
            ' Pairing ids with names in import order checks that each data file landed in the
            ' folder of its new id and kept its own name.
            For Each pair In ids.Zip({"別邸", "離れ"}, Function(id, name) New With {id, name})
                Dim data = XDocument.Load(IO.Path.Combine(AppSettings.UserConfig.DataPath, pair.id, pair.id & ".xml"))
                Assert.Equal(pair.name, data.Root.Element("基本情報").Element("物件名").Value)
            Next

            ' The index now holds one entry, and it has a LockID, so both export and import should
            ' stop on the lock.
            WriteIndex(物件("20240101100000", "編集中邸", "other-process"))
            ' No paths are queued, because both handlers are expected to stop at the lock message
            ' before any file dialog opens.
            Using driver As New OptModalDriver()
                Run(dialog, "Button_物件データ保存先_物件データエクスポート_Click")
                Run(dialog, "Button_物件データ保存先_物件データインポート_Click")
                ' Messages are counted by their opening words, so each of the two handlers must
                ' give the lock message once.
                Assert.Equal(2, driver.Messages.Where(Function(m) m.StartsWith("現在編集中の物件が存在します。")).Count())
            End Using
        End Using
        Directory.Delete(work, True)
    End Sub

    <Fact>
    Public Sub DuplicatePropertiesAreThoseWithSameNameOwnerAndAddress()
        Using OwnDataPath()
            Dim other = 物件("20240103000000", "甲邸")
            ' This entry differs from the 甲邸 pair only in 番地, and 乙邸 differs only in name. Neither
            ' counts as a duplicate.
            other.Element("地名地番_番地").Value = "2"
            WriteIndex(物件("20240101000000", "甲邸"), 物件("20240102000000", "甲邸"), other, 物件("20240104000000", "乙邸"))

            Dim found = New IndexFileController().Search物件_重複物件().ToList()

            ' Of the two identical 甲邸 entries, only the later id is returned; the first one it
            ' repeats is not.
            Assert.Equal("20240102000000", found.Single().Element("物件ID").Value)
        End Using
    End Sub

    <Fact>
    Public Sub OutputFolderAndRepresentativeAreSavedToConfig()
        Dim oldOutput = AppSettings.UserConfig.DefaultOutputPath, oldRep = AppSettings.UserConfig.Representative, oldOrg = AppSettings.UserConfig.Organization
        Dim folder = TempDir()
        Try
            Dim dialog As New オプションダイアログ(オプションダイアログ.CallType.Normal)
            Using driver As New OptModalDriver()
                ' The first save names a missing folder and should be refused. The second names a
                ' real one.
                Part(Of TextBox)(dialog, "TextBox_申請用ファイル出力先").Text = IO.Path.Combine(folder, "none")
                Run(dialog, "Button_申請ファイル出力先_保存_Click")
                Part(Of TextBox)(dialog, "TextBox_申請用ファイル出力先").Text = folder
                Run(dialog, "Button_申請ファイル出力先_保存_Click")
                ' Organization is set to its current value, so Representative is the only field
                ' this save changes.
                Part(Of TextBox)(dialog, "TextBox_機関名").Text = oldOrg
                Part(Of TextBox)(dialog, "TextBox_代表者名").Text = "代表　試験　次郎"
                Run(dialog, "Button_検査機関_保存_Click")
                ' Only the first message, the refusal, is checked. The later messages are not.
                Assert.Equal("指定されたフォルダは存在しません。", driver.Messages(0))
            End Using

            Dim config = XDocument.Load(IO.Path.Combine(AppSettings.GetUserAppPath(), "config.xml")).Root
            Assert.Equal(folder, config.Element("DefaultOutputPath").Value)
            Assert.Equal("代表　試験　次郎", config.Element("Representative").Value)
        Finally
            AppSettings.UserConfig.DefaultOutputPath = oldOutput
            AppSettings.UserConfig.Representative = oldRep
            AppSettings.UserConfig.Organization = oldOrg
            AppSettings.SaveUserConfig()
            Directory.Delete(folder, True)
        End Try
    End Sub

    Private Shared ReadOnly KenAll As String() = {
        "13101,""100  "",""1000001"",""ﾄｳｷｮｳﾄ"",""ﾁﾖﾀﾞｸ"",""ﾁﾖﾀﾞ"",""東京都"",""千代田区"",""千代田"",0,0,0,0,0,0",
        "01101,""064  "",""0640941"",""ﾎｯｶｲﾄﾞｳ"",""ｻｯﾎﾟﾛｼﾁｭｳｵｳｸ"",""ｱｻﾋｶﾞｵｶ"",""北海道"",""札幌市中央区"",""旭ケ丘"",0,0,0,0,0,0",
        "01101,""064  "",""0640941"",""ﾎｯｶｲﾄﾞｳ"",""ｻｯﾎﾟﾛｼﾁｭｳｵｳｸ"",""ﾐﾔﾉﾓﾘ"",""北海道"",""札幌市中央区"",""宮の森"",0,0,0,0,0,0"}

    ''' <summary>
    ''' Shared and Friend, so it runs without an OptionTests instance. The CSV is written in
    ''' Shift_JIS, and a .txt copy is made to be refused first.
    ''' </summary>
    Friend Shared Sub ImportPostalCsv()
        Dim work = TempDir()
        Dim csv = IO.Path.Combine(work, "KEN_ALL.CSV")
        File.WriteAllLines(csv, KenAll, Encoding.GetEncoding("Shift_JIS"))
        File.Copy(csv, IO.Path.Combine(work, "KEN_ALL.txt"))
        Dim dialog As New オプションダイアログ(オプションダイアログ.CallType.Normal)
        Using driver As New OptModalDriver()
            Part(Of TextBox)(dialog, "TextBox_郵便番号CSVファイル").Text = IO.Path.Combine(work, "KEN_ALL.txt")
            Run(dialog, "Button_郵便番号データ取込_Click")
            ' After the .txt file is refused, the postal data file holds only an empty Root
            ' element.
            Assert.Equal("<Root />", XDocument.Load(AppSettings.GetFilePath_郵便番号データ()).Root.ToString())
            Part(Of TextBox)(dialog, "TextBox_郵便番号CSVファイル").Text = csv
            Run(dialog, "Button_郵便番号データ取込_Click")
            ' One message comes from each click: the .txt refusal, then the save of the CSV.
            Assert.Equal({"ファイルの拡張子が正しくありません。", "データを保存しました。"}, driver.Messages)
        End Using
        Directory.Delete(work, True)
    End Sub

    <Fact>
    Public Sub PostalCsvImportWritesPostalDataFile()
        Using OwnDataPath()
            ImportPostalCsv()

            Dim posts = XDocument.Load(AppSettings.GetFilePath_郵便番号データ()).Root.Elements("Post").ToList()
            Assert.Equal(3, posts.Count)
            ' The third Post comes from the third CSV row, so the rows keep their order.
            Assert.Equal({"0640941", "北海道", "札幌市中央区", "宮の森"}, {posts(2).@Code, posts(2).@Add1, posts(2).@Add2, posts(2).@Add3})
        End Using
    End Sub

    <Fact>
    Public Sub PostalCsvConversionTakesKenAllFieldsAndStripsQuotes()
        Dim xml = New PostalDataController().ConvertCsvToXml({KenAll(0)})

        ' Formatting is turned off so the result can be compared as an exact string. The test
        ' expects the code from the third field and the three address parts from the seventh to
        ' ninth fields, with their quotes removed.
        Assert.Equal("<Root><Post Code=""1000001"" Add1=""東京都"" Add2=""千代田区"" Add3=""千代田"" /></Root>", xml.ToString(SaveOptions.DisableFormatting))
    End Sub

    <Fact>
    Public Sub LockReleaseListsLockedPropertiesAndUnlocksTheChosenOne()
        Using OwnDataPath()
            WriteIndex(物件("20240101000000", "鍵邸", "other-process"), 物件("20240102000000", "開邸"))
            Dim dialog As New オプションダイアログ(オプションダイアログ.CallType.Normal)
            ' The handler fills this grid, so the same object can be checked after the unlock.
            Dim grid = Part(Of DataGridView)(dialog, "DataGridView_ロック解除_物件")

            ' Only the locked entry, 鍵邸, should be listed after the refresh.
            Run(dialog, "Button_ロック解除_再表示_Click")
            Assert.Equal("鍵邸", grid.Rows.Cast(Of DataGridViewRow)().Single().Cells(0).Value)
            Using driver As New OptModalDriver()
                ' The event arguments point at the 解除 column of row 0, and the grid is passed as
                ' the sender.
                Run(dialog, "DataGridView_ロック解除_物件_CellContentClick", grid, New DataGridViewCellEventArgs(grid.Columns("Column_ロック解除_解除").Index, 0))
                Assert.Equal("物件のロックを解除しました。", driver.Messages.Last())
            End Using

            ' The lock is gone from the index itself, and the grid has been refreshed to no rows.
            Assert.Empty(New IndexFileController().GetLock物件())
            Assert.Equal(0, grid.Rows.Count)
        End Using
    End Sub
End Class
