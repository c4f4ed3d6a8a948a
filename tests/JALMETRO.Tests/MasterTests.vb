Imports System.Text
Imports System.Windows.Forms

Public Class MasterTests

    Public Sub New()
        Dim home = TestHome.Path
    End Sub

    ''' <summary>
    ''' Two owner records; each has all ten columns, with only 氏名 and 会社名 filled.
    ''' </summary>
    Private Const Owners As String = "<NewDataSet><建築主><氏名>山田太郎</氏名><会社名>山田建設</会社名><氏名のフリガナ/><会社名のフリガナ/><郵便番号/><住所_都道府県/><住所_市区郡/><住所_区町村/><住所_番地/><電話番号/></建築主>" &
                                     "<建築主><氏名>鈴木一郎</氏名><会社名>鈴木商事</会社名><氏名のフリガナ/><会社名のフリガナ/><郵便番号/><住所_都道府県/><住所_市区郡/><住所_区町村/><住所_番地/><電話番号/></建築主></NewDataSet>"

    ''' <summary>
    ''' Returns the 氏名 values in file order. Every record must have a 氏名 element, or .Value on
    ''' Nothing throws.
    ''' </summary>
    Private Shared Function Names(file As String, record As String) As String()
        Return XElement.Load(file).Elements(record).Select(Function(x) x.Element("氏名").Value).ToArray()
    End Function

    ''' <summary>マスタ設定画面 shown in a form, as メニュー選択画面 shows it.</summary>
    Private Shared Function ShowMasterScreen() As マスタ設定画面
        ' The screen is a control, so it is hosted in a shown Form so that focus and cell
        ' rectangles work; callers close it with FindForm().Close().
        Dim screen As New マスタ設定画面()
        Dim host As New Form()
        host.Controls.Add(screen)
        host.Show()
        Return screen
    End Function

    ''' <summary>A mouse click on a cell of the grid.</summary>
    Private Shared Sub ClickCell(grid As DataGridView, column As String, row As Integer)
        ' False asks for the whole cell rectangle, relative to the grid. The rows clicked here are
        ' visible on a freshly shown grid.
        Dim cell = grid.GetCellDisplayRectangle(grid.Columns(column).Index, row, False)
        ' Presses 5 pixels inside the cell's top-left corner, as a real left click would.
        Run(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0))
    End Sub

    <Fact>
    Public Sub MasterGridEditsAddsDeletesAndSavesOwnerRows()
        Using OwnDataPath()
            File.WriteAllText(AppSettings.GetFilePath_マスタデータ_建築主(), Owners)
            Dim screen = ShowMasterScreen()
            Dim grid = Part(Of CustomMasterDataGridView)(screen, "BuildingOwnerDataGridView")
            ' The two rows of the file and the new row, nothing more.
            Assert.Equal(3, grid.Rows.Count)

            ' Row 0 is edited through the cell value directly.
            grid.Rows(0).Cells("建築主_会社名").Value = "山田建設株式会社"
            ' Typed into the new row once focus has left the grid: the click focuses it, and the
            ' key begins the edit.
            Dim save = Part(Of Button)(screen, "BuildingOwnerSaveButton")
            Using driver As New OptModalDriver()
                ' Focus starts on the save button, so the click on the new row (row 2) must bring
                ' focus back to the grid, as the next assert checks.
                save.Focus()
                ClickCell(grid, "建築主_氏名", 2)
                Assert.True(grid.ContainsFocus)
                ' BeginEdit(True) selects the cell's content, so setting the editing control's
                ' text replaces it.
                grid.BeginEdit(True)
                grid.EditingControl.Text = "佐藤花子"
                ' A click on the 削除 cell of row 1 deletes that row, so its owner is missing from
                ' the saved file.
                Run(grid, "OnCellClick", New DataGridViewCellEventArgs(grid.Columns("建築主_削除").Index, 1))
                ' Focus leaves the grid again so the typed name is committed before the save
                ' handler runs.
                save.Focus()
                Run(screen, "BuildingOwnerSaveButton_Click")
                Assert.Equal("データを保存しました。", driver.Messages.Single())
            End Using

            Dim masterFile = AppSettings.GetFilePath_マスタデータ_建築主()
            ' Row 0 is kept (edited), row 1 is deleted and the new row is saved, in that order.
            Assert.Equal({"山田太郎", "佐藤花子"}, Names(masterFile, "建築主"))
            Assert.Equal("山田建設株式会社", XElement.Load(masterFile).Element("建築主").Element("会社名").Value)
            screen.FindForm().Close()
        End Using
    End Sub

    <Fact>
    Public Sub MasterGridDeletesTheRowOfTheCurrentCellAndWritesNoBlankRecord()
        Using OwnDataPath()
            File.WriteAllText(AppSettings.GetFilePath_マスタデータ_建築主(), Owners)
            Dim screen = ShowMasterScreen()
            ' Only the 削除 cell of row 1 is clicked. The saved file must keep just row 0, and the
            ' empty new row must not be written as a blank record.
            ClickCell(Part(Of CustomMasterDataGridView)(screen, "BuildingOwnerDataGridView"), "建築主_削除", 1)
            Using driver As New OptModalDriver()
                Run(screen, "BuildingOwnerSaveButton_Click")
            End Using

            Assert.Equal({"山田太郎"}, Names(AppSettings.GetFilePath_マスタデータ_建築主(), "建築主"))
            screen.FindForm().Close()
        End Using
    End Sub

    <Fact>
    Public Sub MasterGridRefusesARowWithoutName()
        Using OwnDataPath()
            File.WriteAllText(AppSettings.GetFilePath_マスタデータ_建築主(), Owners)
            Dim screen = ShowMasterScreen()
            ' A row with an empty 氏名 goes into the bound table; save refuses with one message and
            ' leaves the file as it was.
            CType(Part(Of CustomMasterDataGridView)(screen, "BuildingOwnerDataGridView").DataSource, Data.DataSet).Tables("建築主").Rows.Add("", "会社のみ")
            Using driver As New OptModalDriver()
                Run(screen, "BuildingOwnerSaveButton_Click")
                Assert.Equal("氏名が入力されていません。", driver.Messages.Single())
            End Using

            Assert.Equal({"山田太郎", "鈴木一郎"}, Names(AppSettings.GetFilePath_マスタデータ_建築主(), "建築主"))
            screen.FindForm().Close()
        End Using
    End Sub

    <Fact>
    Public Sub MasterGridDropsOnlyTheRecordWithoutName()
        Using OwnDataPath()
            ' A nameless third record is appended to the file before the screen loads it.
            File.WriteAllText(AppSettings.GetFilePath_マスタデータ_建築主(), Owners.Replace("</NewDataSet>", "<建築主><氏名/><会社名>名無し</会社名></建築主></NewDataSet>"))
            Dim screen = ShowMasterScreen()
            Dim grid = Part(Of CustomMasterDataGridView)(screen, "BuildingOwnerDataGridView")

            ' The grid lists the nameless record as a third row whose name reads as "".
            Assert.Equal({"山田太郎", "鈴木一郎", ""}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(If(r.Cells("建築主_氏名").Value, ""))))
            screen.FindForm().Close()
        End Using
    End Sub

    <Fact>
    Public Sub MasterExportZipsBothMasterFiles()
        Dim zip = IO.Path.Combine(TempDir(), "master.eneexp")
        Using OwnDataPath()
            Dim screen = ShowMasterScreen()
            ' The driver is given the archive path for the export.
            Using driver As New OptModalDriver(zip)
                Run(screen, "BuildingOwnerExportButton_Click")
            End Using
            screen.FindForm().Close()
        End Using

        Using archive As New Ionic.Zip.ZipFile(zip, Encoding.GetEncoding("Shift_JIS"))
            ' OrderByDescending on Length < 15 puts True first. マスタデータ_建築主.xml has 14 characters
            ' and the 代理者 file 18, so the comparison does not depend on the entries' order in the
            ' archive.
            Assert.Equal({"マスタデータ_建築主.xml", "マスタデータ_代理者_設計者.xml"}, archive.EntryFileNames.OrderByDescending(Function(x) x.Length < 15))
        End Using
        Directory.Delete(IO.Path.GetDirectoryName(zip), True)
    End Sub

    ''' <summary>
    ''' The overwrite flag picks the 上書き or 追加 radio button, and both master kinds are always
    ''' checked. Messages are appended to the caller's list, so one list can span several imports.
    ''' </summary>
    Private Shared Sub ImportMasters(file As String, overwrite As Boolean, messages As List(Of String))
        Dim screen = ShowMasterScreen()
        Dim dialog As New マスタインポートダイアログ(screen)
        Part(Of RadioButton)(dialog, If(overwrite, "RadioButton_既存のマスタデータを上書きする", "RadioButton_既存のマスタデータを追加する")).Checked = True
        Part(Of CheckBox)(dialog, "CheckBox_建築主").Checked = True
        Part(Of CheckBox)(dialog, "CheckBox_代理者_設計者").Checked = True
        Using driver As New OptModalDriver(file)
            Run(dialog, "Button_インポート_Click")
            messages.AddRange(driver.Messages)
        End Using
        screen.FindForm().Close()
    End Sub

    <Fact>
    Public Sub MasterImportAddsTheOtherToolsRecordsWithItsFieldsMapped()
        Dim work = TempDir()
        Dim rct = IO.Path.Combine(work, "calmetro.rctexp")
        ' The other tool's two master files carry extra fields (建築物, 昇降機, 工作物, ファックス番号 and others)
        ' that the import must not keep.
        WriteZip(rct, "マスタデータ_建築主_設置者_築造主.xml", "<NewDataSet><建築主><氏名>確認一郎</氏名><会社名>確認不動産</会社名><建築物>1</建築物><昇降機>0</昇降機><工作物>1</工作物></建築主></NewDataSet>",
                 "マスタデータ_代理者_設計者_工事監理者.xml", "<NewDataSet><代理者等><氏名>確認設計士</氏名><資格_建設業許可>大臣</資格_建設業許可><建築士事務所名_建設業許可>北海道知事</建築士事務所名_建設業許可>" &
                 "<作成又は確認した設計図書>意匠図</作成又は確認した設計図書><ファックス番号>0</ファックス番号><工事と照合する設計図書>全部</工事と照合する設計図書><構造設計資格番号>1</構造設計資格番号><設備設計資格番号>2</設備設計資格番号>" &
                 "<建築物>1</建築物><昇降機>1</昇降機><工作物>0</工作物></代理者等></NewDataSet>")
        Using OwnDataPath()
            File.WriteAllText(AppSettings.GetFilePath_マスタデータ_建築主(), Owners)
            Dim messages As New List(Of String)
            ' Add mode: the imported owner comes after the two existing ones.
            ImportMasters(rct, False, messages)

            Assert.Equal("インポートが完了しました。", messages.Last())
            Dim ownerRows = XElement.Load(AppSettings.GetFilePath_マスタデータ_建築主()).Elements("建築主").ToList()
            Assert.Equal({"山田太郎", "鈴木一郎", "確認一郎"}, ownerRows.Select(Function(x) x.Element("氏名").Value))
            ' Only 氏名 and 会社名 remain on the imported owner.
            Assert.Equal({"氏名", "会社名"}, ownerRows.Last().Elements().Select(Function(x) x.Name.LocalName))
            Dim agent = XElement.Load(AppSettings.GetFilePath_マスタデータ_代理者_設計者()).Elements("代理者等").Last()
            ' 建設業許可 fields become 登録先 fields and 作成又は確認した設計図書 becomes 作成した設計図書; every other field
            ' is dropped.
            Assert.Equal({"氏名", "資格_登録先", "建築士事務所名_登録先", "作成した設計図書"}, agent.Elements().Select(Function(x) x.Name.LocalName))
            Assert.Equal("北海道知事", agent.Element("建築士事務所名_登録先").Value)
        End Using
        Directory.Delete(work, True)
    End Sub

    <Fact>
    Public Sub MasterImportOverwritesFromEneexpAndRefusesAnotherKindOfFile()
        Dim work = TempDir()
        Dim own = IO.Path.Combine(work, "master.eneexp")
        Dim agents = "<NewDataSet><代理者等><氏名>高橋三郎</氏名></代理者等></NewDataSet>"
        WriteZip(own, "マスタデータ_建築主.xml", "<NewDataSet><建築主><氏名>新しい人</氏名></建築主></NewDataSet>", "マスタデータ_代理者_設計者.xml", agents)
        Dim wrong = IO.Path.Combine(work, "wrong.eneexp")
        ' An .eneexp that holds the other tool's entry names.
        WriteZip(wrong, "マスタデータ_建築主_設置者_築造主.xml", agents, "マスタデータ_代理者_設計者_工事監理者.xml", agents)
        Using OwnDataPath()
            File.WriteAllText(AppSettings.GetFilePath_マスタデータ_建築主(), Owners)
            Dim messages As New List(Of String)
            ' Even in overwrite mode the wrong file is refused with a message, and the owner file
            ' stays unchanged.
            ImportMasters(wrong, True, messages)
            Assert.Equal("ファイルのデータが正しくありません。", messages.Last())
            Assert.Equal({"山田太郎", "鈴木一郎"}, Names(AppSettings.GetFilePath_マスタデータ_建築主(), "建築主"))

            ' The tool's own archive overwrites both masters: one owner and one agent remain.
            ImportMasters(own, True, messages)
            Assert.Equal({"新しい人"}, Names(AppSettings.GetFilePath_マスタデータ_建築主(), "建築主"))
            Assert.Equal({"高橋三郎"}, Names(AppSettings.GetFilePath_マスタデータ_代理者_設計者(), "代理者等"))
        End Using
        Directory.Delete(work, True)
    End Sub

    <Fact>
    Public Sub RegisterOwnerAddsANewRowThenOverwritesItAndWantsAName()
        Using OwnDataPath()
            Dim masterFile = AppSettings.GetFilePath_マスタデータ_建築主()
            Using driver As New OptModalDriver()
                ' An empty 氏名 is refused with the 必須 message.
                Dim dialog As New マスタ登録ダイアログ_建築主(New Entity.建築主 With {.氏名 = "", .会社名 = "名無し"}, Enum_伏図編集表示モード.登録)
                dialog.Show()
                Run(dialog, "SaveButton_Click")
                Assert.Equal("氏名は必須入力です。", driver.Messages.Last())
                dialog.Close()

                dialog = New マスタ登録ダイアログ_建築主(New Entity.建築主 With {.氏名 = "山田太郎", .会社名 = "山田建設"}, Enum_伏図編集表示モード.登録)
                dialog.Show()
                Run(dialog, "SaveButton_Click")
                Assert.Equal({"山田太郎"}, Names(masterFile, "建築主"))
                ' A blank-named record goes in front of each existing owner record; the file has
                ' one, so the blank becomes the first record.
                File.WriteAllText(masterFile, File.ReadAllText(masterFile).Replace("<建築主>", "<建築主><氏名 /></建築主><建築主>"))

                dialog = New マスタ登録ダイアログ_建築主(New Entity.建築主 With {.氏名 = "山田花子", .会社名 = "山田建設"}, Enum_伏図編集表示モード.登録)
                dialog.Show()
                ' The message lists the named record as No.1 although the blank record comes first
                ' in the file.
                Run(dialog, "InscriptionButton_Click")
                Assert.StartsWith("No.1 山田太郎 山田建設", driver.Messages.Last())
            End Using

            ' The named record is replaced by the new one, and the blank record is left first.
            Assert.Equal({"", "山田花子"}, Names(masterFile, "建築主"))
        End Using
    End Sub

    <Fact>
    Public Sub RegisterAgentAddsANewRow()
        Using OwnDataPath()
            Using driver As New OptModalDriver()
                Dim dialog As New マスタ登録ダイアログ_代理者_設計者(New Entity.代理者_設計者 With {.氏名 = "高橋三郎", .建築士事務所名_事務所名 = "高橋設計"}, 1)
                dialog.Show()
                Run(dialog, "SaveButton_Click")
            End Using

            Dim agent = XElement.Load(AppSettings.GetFilePath_マスタデータ_代理者_設計者()).Elements("代理者等").Single()
            Assert.Equal("高橋設計", agent.Element("建築士事務所名_事務所名").Value)
        End Using
    End Sub

    ''' <summary>Picks row <paramref name="row"/> of a list dialog the way its 選択 button does.</summary>
    Private Shared Sub Pick(form As Form, row As Integer)
        ' Only the two list dialogs are handled; any other form is left alone.
        If TypeOf form Is マスタ参照ダイアログ Then
            Dim grid = Part(Of DataGridView)(form, "MasterDataGridView")
            ' The handler is called with the grid as sender and the 選択 column of the given row.
            Run(form, "MasterDataGridView_CellContentClick", grid, New DataGridViewCellEventArgs(grid.Columns("SelectButtonColumn").Index, row))
        ElseIf TypeOf form Is 住所一覧ダイアログ Then
            Dim grid = Part(Of DataGridView)(form, "PostDataGridView")
            Run(form, "PostDataGridView_CellContentClick", grid, New DataGridViewCellEventArgs(grid.Columns("Column_選択").Index, row))
        End If
    End Sub

    <Fact>
    Public Sub ReferenceFillsTheOwnerFormFromTheChosenMasterRow()
        Using OwnDataPath()
            ' A blank record comes first in the file. Row 1 gives the second owner, so the
            ' reference list leaves the blank record out.
            File.WriteAllText(AppSettings.GetFilePath_マスタデータ_建築主(), Owners.Replace("<NewDataSet>", "<NewDataSet><建築主><氏名 /></建築主>"))
            Dim form As New 入力フォーム_建築主()
            Using driver As New OptModalDriver()
                driver.OnDialog = Sub(f) Pick(f, 1)
                Run(form, "Button_参照_Click")
            End Using

            Assert.Equal("鈴木商事", form.GetValues().会社名)
            Assert.Equal("鈴木一郎", form.GetValues().氏名)
        End Using
    End Sub

    <Fact>
    Public Sub AddressAndPostalCodeSearchFillTheOwnerForm()
        Using OwnDataPath()
            ' Loads the postal data the address search reads.
            OptionTests.ImportPostalCsv()
            Dim form As New 入力フォーム_建築主()
            Dim post = Part(Of TextBoxBase)(form, "TextBox_郵便番号")
            Using driver As New OptModalDriver()
                driver.OnDialog = Sub(f) Pick(f, 1)
                post.Text = "1000001"
                Part(Of Button)(form, "Button_住所検索").PerformClick()
                Assert.Equal("千代田", form.GetValues().住所_区町村)

                post.Text = "0640941"
                Part(Of Button)(form, "Button_住所検索").PerformClick()
                Assert.Equal("宮の森", form.GetValues().住所_区町村)

                ' A code with no match gives the 見つかりません message.
                post.Text = "9999999"
                Part(Of Button)(form, "Button_住所検索").PerformClick()
                Assert.Equal("一致するデータが見つかりません。", driver.Messages.Last())

                Part(Of TextBoxBase)(form, "TextBox_住所_区町村").Text = "旭ケ丘"
                Part(Of Button)(form, "Button_郵便番号検索").PerformClick()
            End Using

            ' The search by 区町村 fills the postal code; hyphens are stripped before the comparison.
            Assert.Equal("0640941", post.Text.Replace("-", ""))
        End Using
    End Sub

    <Fact>
    Public Sub CalendarChoiceComesBackInTheJapaneseEra()
        Dim control As New JapaneseCalendarControl()
        Using driver As New OptModalDriver()
            ' The handler sets the date in the calendar dialog and raises DateSelected as a click
            ' on that date would.
            driver.OnDialog = Sub(f)
                                  Dim calendar = Part(Of MonthCalendar)(f, "CalendarControl")
                                  calendar.SetDate(New Date(2019, 5, 1))
                                  Run(f, "CalendarControl_DateSelected", calendar, New DateRangeEventArgs(New Date(2019, 5, 1), New Date(2019, 5, 1)))
                              End Sub
            Run(control, "CalendarJpButton_Click")
        End Using

        Assert.Equal(New Date(2019, 5, 1), control.GetValue().Value)
        ' The first day of 令和 shows as 元年, with zero-padded month and day.
        Assert.Equal("令和元年05月01日", Part(Of Label)(control, "CalendarJpLabel").Text)
    End Sub

    <Fact>
    Public Sub EraConversionChangesEraOnItsFirstDay()
        ' The time of day does not matter: the last second before an era starts stays in the old
        ' era, and the first day of a new era is 元年.
        Assert.Equal("昭和64年01月07日", EraTools.DateToEraFormString(New Date(1989, 1, 7, 23, 59, 59)))
        Assert.Equal("平成元年01月08日", EraTools.DateToEraFormString(New Date(1989, 1, 8)))
        Assert.Equal("平成31年04月30日", EraTools.DateToEraFormString(New Date(2019, 4, 30, 12, 0, 0)))
        Assert.Equal("令和元年05月01日", EraTools.DateToEraFormString(New Date(2019, 5, 1)))
        ' The report form pads month and day with spaces instead of zeros.
        Assert.Equal("令和 2年 1月 2日", EraTools.DateToEraReportString(New Date(2020, 1, 2)))
        ' A date before the supported eras gives "".
        Assert.Equal("", EraTools.DateToEraFormString(New Date(1800, 1, 1)))
    End Sub

    <Fact>
    Public Sub VersionDialogShowsTheProgramVersion()
        Dim dialog As New バージョン情報ダイアログ()
        dialog.Show()
        ' The label is "バージョン " followed by the version of the assembly that holds AppSettings.
        Assert.Equal("バージョン " & GetType(AppSettings).Assembly.GetName().Version.ToString(), Part(Of Label)(dialog, "LabelVersion").Text)
        dialog.Close()
    End Sub

    <Fact>
    Public Sub HelpOpensItsPdfThroughTheViewerOrWarns()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        Dim bin = TempDir()
        Dim log = IO.Path.Combine(bin, "opened.txt")
        ' The stub writes its first argument, the path of the opened file, to opened.txt.
        File.WriteAllText(IO.Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > " & log & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & IO.Path.Combine(bin, "xdg-open")).WaitForExit()
        Dim menu As New メインメニュー()
        Try
            Using driver As New OptModalDriver()
                ' With PATH holding only the stub directory, the first help click must open the
                ' help file without a message.
                Environment.SetEnvironmentVariable("PATH", bin)
                Run(menu, "HelpToolStripMenuItem_Click")
                ' The second click has no viewer on PATH, so the only message collected is the
                ' warning.
                Environment.SetEnvironmentVariable("PATH", IO.Path.Combine(bin, "none"))
                Run(menu, "HelpToolStripMenuItem_Click")
                Assert.Equal({"PDFファイルを開くことができません。"}, driver.Messages)
            End Using
            ' The stub runs in another process, so the log is polled for up to 50 × 100 ms = 5 s.
            For i = 1 To 50
                If File.Exists(log) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal(IO.Path.Combine(AppSettings.GetAppPath(), "省エネ計画書作成ツール.pdf"), File.ReadAllText(log).Trim())
        Finally
            ' PATH is restored, and the menu and stub directory removed, even if an assertion
            ' fails.
            Environment.SetEnvironmentVariable("PATH", oldPath)
            menu.Dispose()
            Directory.Delete(bin, True)
        End Try
    End Sub
End Class
