Imports System.Windows.Forms
Imports System.Xml.XPath
Imports Ionic.Zip

''' <summary>
''' The exchange jobs: 申請ファイル作成 (.jalmetro), 申請書エクスポート (.eneexp), the four sources of
''' 申請書データ読込 and 申請書インポート. 申請書データ読込ダイアログ's and 申請書インポートダイアログ's handlers are
''' called as the dialogs call them; 申請ファイル作成 and 申請書エクスポート, whose handlers ask first
''' (Yes/No, SaveFileDialog), are run with the calls the handler makes after asking. The other tool's files (建築確認申請書作成ツール) are written here by hand.
''' </summary>
Public Class ExchangeTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own scratch directory under the test home, named with a fresh
    ''' GUID, so exported archives, temp XML and the other tool's data tree never collide between
    ''' tests; Dispose deletes it recursively.
    ''' </summary>
    Private ReadOnly _dir As String = IO.Path.Combine(TestHome.Path, "exchange-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Application IDs this test added to the index, either through Save or after the import test
    ''' reads its new ID back; Dispose removes each one so later tests only see their own index
    ''' entries.
    ''' </summary>
    Private ReadOnly _saved As New List(Of String)

    Public Sub New()
        ' The scratch directory, the data directory and the initial data files all exist before
        ' any test saves a plan, opens a dialog or touches the index.
        Directory.CreateDirectory(_dir)
        Directory.CreateDirectory(AppSettings.UserConfig.DataPath)
        AppSettings.CopyInitialDataFiles()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Index entries are removed through IndexFileController, one per recorded ID, before the
        ' scratch directory goes.
        For Each id In _saved
            Call New IndexFileController().Remove申請書(id)
        Next
        ' The recursive delete also takes the .jalmetro, .eneexp and temp files written under
        ' _dir.
        Directory.Delete(_dir, True)
    End Sub

    ''' <summary>
    ''' Builds a plan with fresh 物件ID and 申請書ID and one telltale value in each section the exchange
    ''' tests check. For example, 建築物の名称 becomes 物件名 &amp; "の建物" and the 委任状 name becomes 物件名 &amp;
    ''' "の委任", so a target named 読込先 shows whether those values came from the source.
    ''' </summary>
    Private Shared Function NewPlan(物件名 As String, 判定区分 As Integer, 申請書種別 As Integer) As Entity.申請書_計画書
        Dim plan As New Entity.申請書_計画書
        plan.基本情報 = New Entity.申請書_基本情報 With {.物件ID = Guid.NewGuid().ToString("N"), .申請書ID = Guid.NewGuid().ToString("N"),
            .物件名 = 物件名, .判定区分 = 判定区分, .申請書種別 = 申請書種別, .バージョン = GlobalConst.ApplicationVersion}
        With plan.計画書
            ' The applicant, 計画通知 and both 計画変更 blocks are all filled, so the ReadOtherXmlToEntity
            ' tests can see which of them survive a change of 判定区分 or 申請書種別.
            .第一面.申請者.住所 = "東京都千代田区1-1"
            .第一面.申請者.氏名 = "山田太郎"
            .第一面.計画通知.省エネ計画通知書番号 = "通知-1"
            .第一面.計画変更_変更計画書.計画変更の概要 = "変更の概要"
            .第一面.計画変更_変更計画書.適合判定通知書番号 = "変更-1"
            .第一面.計画変更_軽微変更該当証明申請書.軽微な変更の概要 = "軽微の概要"
            .第一面.計画変更_軽微変更該当証明申請書.適合判定通知書番号 = "軽微-1"
            .第二面.建築主.氏名 = "山田太郎"
            .第二面.備考.建築物の名称 = 物件名 & "の建物"
            ' 工事種別 starts at "1" so the building-application test can see the mapping replace it
            ' with "2".
            .第三面.工事種別 = "1"
        End With
        plan.委任状.建築物の名称 = 物件名 & "の委任"
        Return plan
    End Function

    ' 保存 (RequestInputControl.Button_保存_Click): data file from the template, then the index.
    Private Function Save(plan As Entity.申請書_計画書) As String
        ' The data path is built from both IDs, so two plans sharing a 物件ID, as in the 他物件 test,
        ' get different files for the same property.
        Dim path = AppSettings.GetDataFilePath(plan.物件ID, plan.申請書ID)
        Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        ' Written with the same arguments as Saved below, so a plan saved here and one read by
        ' ReadOtherXmlToEntity have the same form.
        Call New EntityController().SaveEntityToXml(plan, path, "保存", True, plan)
        ' The index entry is added after the data file exists, and the ID is recorded for Dispose.
        Call New IndexFileController().Add申請書(plan)
        _saved.Add(plan.申請書ID)
        Return path
    End Function

    ' 申請書一覧画面.ExportData after its questions: the data file at the root of a Shift_JIS zip.
    Private Function Export(plan As Entity.申請書_計画書) As String
        ' The archive is named after 物件名, so two exports with the same name in one test would
        ' overwrite each other.
        Dim path = IO.Path.Combine(_dir, plan.物件名 & ".eneexp")
        ' Written with the application's zip encoding, which the export test also uses to read the
        ' entry names back.
        Using zip As New ZipFile(GlobalConst.ApplicationZipEncoding)
            ' Save runs first, so an exported plan is also indexed and recorded in _saved. The
            ' empty directory puts the data file at the archive root, which is why the only entry
            ' is 申請書ID & ".xml".
            zip.AddFile(Save(plan), String.Empty)
            zip.Save(path)
        End Using
        Return path
    End Function

    ' 選択 on row 0 of a grid, as a click on its 選択 button cell.
    Private Shared Function SelectCell(grid As DataGridView, column As String) As DataGridViewCellEventArgs
        ' The column is looked up by name and the row is fixed at 0, the first listed row.
        Return New DataGridViewCellEventArgs(grid.Columns(column).Index, 0)
    End Function

    <Fact>
    Public Sub 申請ファイル作成_KeepsOutputSections_And申請ファイル読込_TakesThemBack()
        Dim source = NewPlan("提出物件", 1, 1)
        ' A date is set so the test can show that this load path carries 申請日 over, unlike the 他物件
        ' path.
        source.計画書.第一面.申請日 = #4/1/2024#
        Dim temp = IO.Path.Combine(_dir, "temp.xml")
        ' The plan is written as 申請ファイル作成 writes it; its top-level elements are then checked
        ' against the CreateDocument define.
        Call New EntityController().SaveEntityToXml(source, temp, "申請ファイル作成", False, source)
        Dim define = New ValidateManager(ValidateManager.EventType.CreateDocument, source.基本情報).Define
        Dim submitted = XDocument.Load(temp)
        ' Exactly these three sections, in this order; an extra or missing section fails.
        Assert.Equal({"基本情報", "計画書", "委任状"}, submitted.Root.Elements().Select(Function(p) p.Name.LocalName))
        ' Each written section must be marked Output='True' in the define; for 計画書 the XPath is
        ' 申請書/計画書[@Output = 'True'].
        Assert.All(submitted.Root.Elements(), Sub(p) Assert.NotNull(define.XPathSelectElement(String.Format("申請書/{0}[@Output = 'True']", p.Name))))
        Dim file = IO.Path.Combine(_dir, "提出物件_計画書.jalmetro")
        submitted.Save(file)

        Dim target = NewPlan("読込先", 1, 1)
        ' Emptied so the later assertion proves the 建築主 name came from the file and not from
        ' NewPlan.
        target.計画書.第二面.建築主.氏名 = ""
        Using dialog As New 申請書データ読込ダイアログ(target)
            Find(Of TextBox)(dialog, "TextBox_申請ファイル読込").Text = file
            Run(dialog, "TakingButton_申請ファイル読込_Click")
            ' ChangeInfo tells the dialog's caller that the target was changed.
            Assert.True(dialog.ChangeInfo)
        End Using
        Assert.Equal("山田太郎", target.計画書.第二面.建築主.氏名)
        ' This path brings over 申請日, 建築物の名称 and the 委任状, but 物件名 stays the target's own.
        Assert.Equal(#4/1/2024#, target.計画書.第一面.申請日.Value)
        Assert.Equal("提出物件の建物", target.計画書.第二面.備考.建築物の名称)
        Assert.Equal("提出物件の委任", target.委任状.建築物の名称)
        Assert.Equal("読込先", target.物件名)
    End Sub

    <Fact>
    Public Sub 申請書エクスポート_ZipIsTakenByエクスポートファイル読込()
        Dim source = NewPlan("輸出物件", 1, 1)
        ' A value unlike NewPlan's default, so a successful load is visible.
        source.計画書.第二面.建築主.氏名 = "輸出主"
        Dim file = Export(source)
        Using zip = ZipFile.Read(file, New ReadOptions With {.Encoding = GlobalConst.ApplicationZipEncoding})
            ' The archive holds exactly one entry, and it sits at the root.
            Assert.Equal({source.申請書ID & ".xml"}, zip.EntryFileNames)
        End Using

        Dim target = NewPlan("読込先", 1, 1)
        Using dialog As New 申請書データ読込ダイアログ(target)
            Find(Of TextBox)(dialog, "TextBox_エクスポートファイル読込").Text = file
            Run(dialog, "TakingButton_エクスポートファイル読込_Click")
            Assert.True(dialog.ChangeInfo)
        End Using
        Assert.Equal("輸出主", target.計画書.第二面.建築主.氏名)
        Assert.Equal("輸出物件の建物", target.計画書.第二面.備考.建築物の名称)
        Assert.Equal(target.基本情報.物件ID, target.物件ID)
    End Sub

    <Fact>
    Public Sub 他物件選択_LoadsLatestApplicationOfChosenProperty()
        ' A unique 物件名 makes the search match only this test's property, whatever else is in the
        ' index.
        Dim name = "他物件" & Guid.NewGuid().ToString("N")
        Dim older = NewPlan(name, 1, 1)
        older.計画書.第一面.申請日 = #1/10/2024#
        Save(older)
        Dim newer = NewPlan(name, 1, 2)
        ' The newer application shares the older one's 物件ID, so both belong to one property.
        newer.基本情報.物件ID = older.物件ID
        newer.計画書.第一面.申請日 = #2/10/2024#
        newer.計画書.第二面.建築主.氏名 = "新しい建築主"
        Save(newer)

        Dim target = NewPlan("読込先", 1, 1)
        Using dialog As New 申請書データ読込ダイアログ(target)
            Find(Of TextBox)(dialog, "TextBox_物件名").Text = name
            Run(dialog, "SerchButton_Click")
            Dim grid = Find(Of DataGridView)(dialog, "SearchDataGridView")
            ' The grid has one row per property, not one per application.
            Assert.Equal(1, grid.Rows.Count)
            Run(dialog, "SearchDataGridView_CellContentClick", Nothing, SelectCell(grid, "Column_選択"))
            Assert.True(dialog.ChangeInfo)
        End Using
        ' The test expects the later application (later 申請日, 種別 2) to be the one loaded.
        Assert.Equal("新しい建築主", target.計画書.第二面.建築主.氏名)
        ' Unlike the 申請ファイル path, 申請日 and 建築物の名称 keep the target's values: Nothing and 読込先の建物.
        Assert.Null(target.計画書.第一面.申請日)
        Assert.Equal("読込先の建物", target.計画書.第二面.備考.建築物の名称)
    End Sub

    <Fact>
    Public Sub 建築確認申請書物件選択_ListsNewestBuildingApplications_AndMapsTheChosenOne()
        ' The other tool's home is a CALMETRO directory in the shared test home, holding a
        ' Config.xml whose DataPath points into _dir.
        Dim rct = IO.Path.Combine(TestHome.Path, "CALMETRO")
        Dim data = IO.Path.Combine(_dir, "rct")
        Directory.CreateDirectory(IO.Path.Combine(data, "R1", "建築物"))
        Directory.CreateDirectory(rct)
        Dim config = <?xml version="1.0" encoding="utf-8"?><UserConfig><DataPath><%= data %></DataPath></UserConfig>
        config.Save(IO.Path.Combine(rct, "Config.xml"))
        ' Builds one index record; its 物件名 is the property ID followed by ビル.
        Dim row = Function(id As String, doc As String, 区分 As String, 種別 As String, 更新 As String) _
            <物件><物件ID><%= id %></物件ID><申請書ID><%= doc %></申請書ID><区分><%= 区分 %></区分><申請書種別><%= 種別 %></申請書種別>
                <物件名><%= id %>ビル</物件名><代表者名>鈴木</代表者名><住所_都道府県>東京都</住所_都道府県><最終更新日><%= 更新 %></最終更新日></物件>
        Dim index = <物件インデックス><%= row("R1", "A1", "1", "1", "20240101000000") %><%= row("R1", "A2", "1", "1", "20240102000000") %>
                 <%= row("R2", "B1", "2", "1", "20240103000000") %><%= row("R3", "C1", "1", "2", "20240104000000") %>
                 <%= row("R4", "D1", "1", "4", "20231231000000") %></物件インデックス>
        index.Save(IO.Path.Combine(data, "物件インデックス.xml"))
        ' Holds only what the mapping reads: one further designer, and 工事種別 with 増築 set.
        Dim rctFile = <申請書><確認申請書_建築物>
                 <第二面><その他の設計者><設計者><番号>2</番号><資格_種別>一級</資格_種別><氏名>佐藤次郎</氏名><資格_建設業許可>国土交通大臣</資格_建設業許可>
                     <建築士事務所名_建設業許可>東京都</建築士事務所名_建設業許可><作成又は確認した設計図書>構造図</作成又は確認した設計図書></設計者></その他の設計者></第二面>
                 <第三面><建築物の数><申請に係る建築物の数>1</申請に係る建築物の数></建築物の数></第三面>
                 <第四面><建築物別概要><工事種別><新築>0</新築><増築>1</増築><改築>0</改築></工事種別></建築物別概要></第四面>
             </確認申請書_建築物></申請書>
        rctFile.Save(IO.Path.Combine(data, "R1", "建築物", "A2.xml"))

        Dim target = NewPlan("読込先", 1, 1)
        ' Finally removes the CALMETRO directory even when an assertion fails, since it sits in
        ' the test home that other tests share.
        Try
            Using dialog As New 申請書データ読込ダイアログ(target)
                Run(dialog, "Button_建築確認申請書物件選択_検索_Click")
                Dim grid = Find(Of DataGridView)(dialog, "DataGridView_建築確認申請書物件選択_物件選択")
                ' R1 is listed once, with A2 because its 最終更新日 is later than A1's. R2 is left out
                ' by 区分 2 and R3 by 申請書種別 2. R4 is kept even though its date is the oldest.
                Assert.Equal({"R1/A2", "R4/D1"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Column_建築確認申請書物件選択_物件ID").Value & "/" & r.Cells("Column_建築確認申請書物件選択_申請書ID").Value))
                Run(dialog, "DataGridView_建築確認申請書物件選択_物件選択_CellContentClick", Nothing, SelectCell(grid, "Column_建築確認申請書物件選択_選択"))
                Assert.True(dialog.ChangeInfo)
            End Using
        Finally
            Directory.Delete(rct, True)
        End Try
        ' The other tool's 建設業許可 fields land in the 登録先 fields, and 作成又は確認した設計図書 lands in
        ' 作成した設計図書.
        Dim designer = Assert.Single(target.計画書.第二面.その他の設計者)
        Assert.Equal({"2", "佐藤次郎", "一級", "国土交通大臣", "東京都", "構造図"},
                     {designer.番号.ToString(), designer.氏名, designer.資格_種別, designer.資格_登録先, designer.建築士事務所名_登録先, designer.作成した設計図書})
        ' 増築 set to 1 maps to 工事種別 "2", replacing NewPlan's "1".
        Assert.Equal("2", target.計画書.第三面.工事種別)
    End Sub

    <Fact>
    Public Sub 申請書インポート_SavesTheFileAsANewPropertyInTheIndex()
        Dim file = Export(NewPlan("取込元", 1, 1))
        ' 新規物件 and 申請書種別 2 chosen in the dialog; the confirmation is answered Yes.
        Using search As New 物件検索画面(), dialog As New 申請書インポートダイアログ(search)
            ' The dialog is shown before its controls are filled, as it would be for a user.
            dialog.Show()
            Find(Of TextBox)(dialog, "TextBox_インポートファイル").Text = file
            Find(Of RadioButton)(dialog, "RadioButton_新規物件").Checked = True
            Find(Of TextBox)(dialog, "TextBox_物件名").Text = "取込物件"
            Find(Of ComboBox)(dialog, "ComboBox_申請書").SelectedValue = "2"
            ' The driver collects the messages shown during the import; the last one must be the
            ' completion message.
            Using driver As New OptModalDriver()
                Run(dialog, "ImportButton_Click")
                Assert.Equal("インポートが完了しました。", driver.Messages.Last())
            End Using
        End Using
        ' Last picks the newest entry with this 物件名 if an older one is still in the index.
        Dim imported = XDocument.Load(AppSettings.GetIndexFilePath()).Descendants("物件").Last(Function(p) p.<物件名>.Value = "取込物件")
        Dim importedID = imported.<申請書>.<申請書ID>.Value
        ' Recorded so Dispose removes the imported entry as well.
        _saved.Add(importedID)
        Dim path = AppSettings.GetDataFilePath(imported.<物件ID>.Value, importedID)

        Dim saved = XElement.Load(path)
        ' The saved file carries the new property's ID and name and 種別 "2" from the combo, while
        ' 建築主 and 建築物の名称 are the exported plan's.
        Assert.Equal({imported.<物件ID>.Value, "取込物件", "2", "山田太郎", "取込元の建物"},
                     {saved.<基本情報>.<物件ID>.Value, saved.<基本情報>.<物件名>.Value, saved.<基本情報>.<申請書種別>.Value,
                      saved.<計画書>.<第二面>.<建築主>.<氏名>.Value, saved.<計画書>.<第二面>.<備考>.<建築物の名称>.Value})
        ' The index also lists the new application under the new property.
        Dim 物件 = New IndexFileController().Get物件(imported.<物件ID>.Value)
        Assert.Equal("取込物件", 物件.<物件名>.Value)
        Assert.Equal(importedID, 物件.<申請書>.<申請書ID>.Value)
    End Sub

    ' Button_申請書データ読込_Click shows the loaded data again with MenuButtonClick(12) for 種別 1 and (11)
    ' for 種別 2 and 3.
    <Fact>
    Public Sub 申請書データ読込_AfterwardsCodes12And11OpenPages2And1()
        ' Code 12 must leave the 第二面 page alone in InputPanel, and code 11 the 第一面 page; Single
        ' fails if more than one control is there.
        Using screen As New 申請書作成画面_計画書(NewPlan("画面", 1, 1).基本情報)
            screen.MenuButtonClick(12)
            Assert.IsType(Of 申請書作成画面_計画書_第二面)(screen.Controls.Find("InputPanel", True).First().Controls.Cast(Of Control).Single())
            screen.MenuButtonClick(11)
            Assert.IsType(Of 申請書作成画面_計画書_第一面)(screen.Controls.Find("InputPanel", True).First().Controls.Cast(Of Control).Single())
        End Using
    End Sub

    ' A saved application of the given kind, as ReadOtherXmlToEntity receives it.
    Private Function Saved(判定区分 As Integer, 申請書種別 As Integer) As XElement
        Dim plan = NewPlan("元", 判定区分, 申請書種別)
        ' 申請日 is set so the readAll:=False test can show it is not copied.
        plan.計画書.第一面.申請日 = #3/3/2024#
        Dim file = IO.Path.Combine(_dir, Guid.NewGuid().ToString("N") & ".xml")
        ' Not indexed, because ReadOtherXmlToEntity takes the loaded XElement directly.
        Call New EntityController().SaveEntityToXml(plan, file, "保存", True, plan)
        Return XElement.Load(file)
    End Function

    ''' <summary>
    ''' The target knows only its 判定区分 and 申請書種別. readAll is passed for all three Boolean arguments.
    ''' </summary>
    Private Function Read(判定区分 As Integer, 申請書種別 As Integer, into判定区分 As Integer, into種別 As Integer, Optional readAll As Boolean = True) As Entity.申請書_計画書
        Dim target As New Entity.申請書_計画書
        target.基本情報 = New Entity.申請書_基本情報 With {.判定区分 = into判定区分, .申請書種別 = into種別}
        Call New EntityController().ReadOtherXmlToEntity(Saved(判定区分, 申請書種別), target, readAll, readAll, readAll)
        Return target
    End Function

    <Fact>
    Public Sub ReadOtherXmlToEntity_Drops計画通知AndAddressesFrom通常Into計画通知()
        ' With the same 判定区分 and 種別 on both sides, the 計画通知 number and the address are kept.
        Dim notice = Read(2, 1, 2, 1)
        Assert.Equal("通知-1", notice.計画書.第一面.計画通知.省エネ計画通知書番号)
        Assert.Equal("東京都千代田区1-1", notice.計画書.第一面.申請者.住所)

        ' From 判定区分 1 into 2, the 通知 number and the address come back empty, but the applicant's
        ' name is still copied.
        Dim fromNormal = Read(1, 1, 2, 1)
        Assert.Equal("", fromNormal.計画書.第一面.計画通知.省エネ計画通知書番号)
        Assert.Equal("", fromNormal.計画書.第一面.申請者.住所)
        Assert.Equal("山田太郎", fromNormal.計画書.第一面.申請者.氏名)

        ' Into 種別 3 under 判定区分 2, the address is kept.
        Dim into軽微 = Read(1, 1, 2, 3)
        Assert.Equal("東京都千代田区1-1", into軽微.計画書.第一面.申請者.住所)
    End Sub

    <Fact>
    Public Sub ReadOtherXmlToEntity_Moves計画変更BetweenTheChangeKinds()
        ' From 種別 1 into 2, neither change block gets a number.
        Dim from計画書 = Read(1, 1, 1, 2)
        Assert.Equal("", from計画書.計画書.第一面.計画変更_変更計画書.適合判定通知書番号)
        Assert.Equal("", from計画書.計画書.第一面.計画変更_軽微変更該当証明申請書.適合判定通知書番号)

        ' From 種別 2 into 3, the 変更計画書 number and 概要 move into the 軽微 block, and the 変更 block stays
        ' empty.
        Dim into軽微 = Read(1, 2, 1, 3)
        Assert.Equal({"変更-1", "変更の概要"}, {into軽微.計画書.第一面.計画変更_軽微変更該当証明申請書.適合判定通知書番号, into軽微.計画書.第一面.計画変更_軽微変更該当証明申請書.軽微な変更の概要})
        Assert.Equal("", into軽微.計画書.第一面.計画変更_変更計画書.適合判定通知書番号)

        ' The reverse case: the 軽微 values move into the 変更計画書 block.
        Dim into変更 = Read(1, 3, 1, 2)
        Assert.Equal({"軽微-1", "軽微の概要"}, {into変更.計画書.第一面.計画変更_変更計画書.適合判定通知書番号, into変更.計画書.第一面.計画変更_変更計画書.計画変更の概要})
        Assert.Equal("", into変更.計画書.第一面.計画変更_軽微変更該当証明申請書.適合判定通知書番号)
    End Sub

    <Fact>
    Public Sub ReadOtherXmlToEntity_Leaves申請日名称And委任状UnlessAsked()
        ' With all three flags False, 申請日, 建築物の名称 and the 委任状 stay empty while 建築主 is still
        ' copied.
        Dim kept = Read(1, 1, 1, 1, readAll:=False)
        Assert.Null(kept.計画書.第一面.申請日)
        Assert.Equal("", kept.計画書.第二面.備考.建築物の名称)
        Assert.Equal("", kept.委任状.建築物の名称)
        Assert.Equal("山田太郎", kept.計画書.第二面.建築主.氏名)
    End Sub

    <Fact>
    Public Sub RctDefine_IF_XPath_Merge_StartIndex()
        Dim source = <RCT><r>
                         <氏名>佐藤</氏名><会社名>佐藤建設</会社名><支店>東京支店</支店><住所><番地>1</番地></住所><電話 有="0">03-0000-0000</電話><郵便>100-0001</郵便>
                         <他><建築主><氏名>一人目</氏名></建築主><建築主><氏名>二人目</氏名></建築主><建築主><氏名>三人目</氏名></建築主></他>
                         <面積>123.45</面積></r></RCT>
        Dim define = <申請書><計画書>
                         <第二面>
                             <建築主>
                                 <氏名 XPath="r/氏名"/>
                                 <会社名 XPath="r/会社名" Type="Merge" XPath1="r/支店"/>
                                 <住所_番地 XPath="r/住所"/>
                                 <電話番号 IF="r/電話/@有='1'" XPath="r/電話"/>
                                 <郵便番号 IF="count(r/郵便)=1" XPath="r/郵便"/>
                             </建築主>
                             <その他の建築主 XPath="r/他/建築主" StartIndex="2"/>
                         </第二面>
                         <第三面 IF="false()"><備考 XPath="r/氏名"/></第三面>
                         <第四面><備考><複合建築物における非住宅部分の床面積 XPath="r/面積"/></備考></第四面>
                     </計画書></申請書>
        Dim target As New Entity.申請書_計画書
        ' Preset so the assertion can show it is left as it was, although r/住所 exists in the
        ' source.
        target.計画書.第二面.建築主.住所_番地 = "元の番地"
        ' A stale entry the expected list lacks, so reading must replace the list rather than
        ' append to it.
        target.計画書.第二面.その他の建築主.Add(New Entity.建築主 With {.氏名 = "消える"})
        Run(New EntityController(), "ReadXmlWithDefine", target, source, define)

        With target.計画書.第二面.建築主
            ' Merge joins 会社名 and 支店 with a full-width space. The 電話 IF is false because 有 is "0",
            ' giving "". count(r/郵便)=1 holds, so 郵便番号 is filled.
            Assert.Equal({"佐藤", "佐藤建設　東京支店", "元の番地", "", "100-0001"}, {.氏名, .会社名, .住所_番地, .電話番号, .郵便番号})
        End With
        ' StartIndex="2" skips the first of the three 建築主 elements, leaving the second and third.
        Assert.Equal({"二人目", "三人目"}, target.計画書.第二面.その他の建築主.Select(Function(p) p.氏名))
        ' IF="false()" on 第三面 skips its whole subtree, so 備考 stays "".
        Assert.Equal("", target.計画書.第三面.備考)
        ' The element text is read as the decimal 123.45.
        Assert.Equal(123.45D, target.計画書.第四面.備考.複合建築物における非住宅部分の床面積.Value)
    End Sub

End Class
