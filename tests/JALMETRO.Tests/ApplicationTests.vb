Imports System.Windows.Forms

''' <summary>
''' The 計画書 application jobs: create and save, search, lock, open, add, rename, delete, check,
''' and the 第五面 dwelling list; then the rules they rest on.
''' </summary>
Public Class ApplicationTests
    Implements IDisposable

    ''' <summary>
    ''' Holds each property ID made by NewApplication, so Dispose can remove its index entry and
    ''' data directory.
    ''' </summary>
    Private ReadOnly _ids As New List(Of String)
    ''' <summary>
    ''' Holds every form a test shows, so Dispose can dispose them before the index is cleaned.
    ''' </summary>
    Private ReadOnly _forms As New List(Of Form)

    Public Sub New()
        Dim home = TestHome.Path
        AppSettings.CopyInitialDataFiles()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In _forms
            f.Dispose()
        Next
        ' One controller does all the removals and saves the index once at the end.
        Dim index As New IndexFileController
        For Each id In _ids
            ' The null-conditional is needed because a test such as
            ' DeletingApplicationsKeepsThePropertyUntilTheLastIsGone has already removed the
            ' property, and Get物件 then gives Nothing.
            index.Get物件(id)?.Remove()
            Dim dir = IO.Path.Combine(AppSettings.UserConfig.DataPath, id)
            If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Next
        index.Save()
    End Sub

#Region "helpers"
    ''' <summary>A new application as メインメニュー.NewRequestOpen makes it.</summary>
    Private Function NewApplication(name As String, Optional 種別 As Integer = 1, Optional 物件ID As String = Nothing) As Entity.申請書_計画書
        ' The ID is "T" plus the first 13 hex digits of a new GUID, 14 characters in all, so runs
        ' do not collide in the shared index.
        Dim id = "T" & Guid.NewGuid().ToString("N").Substring(0, 13)
        ' Only a new property is tracked for cleanup; a second application passed an existing 物件ID
        ' is cleaned up with its property.
        If 物件ID Is Nothing Then 物件ID = id : _ids.Add(id)
        Dim app As New Entity.申請書_計画書
        app.基本情報 = New Entity.申請書_基本情報 With {.新規フラグ = True, .物件ID = 物件ID, .物件名 = name, .申請書ID = id,
                                                       .判定区分 = 1, .申請書種別 = 種別, .バージョン = GlobalConst.ApplicationVersion}
        Return app
    End Function

    ''' <summary>What 保存 does: the data file from the shipped template, then the index.</summary>
    Private Shared Sub Save(app As Entity.申請書_計画書)
        ' The property directory must exist before the data file is written into it.
        Directory.CreateDirectory(IO.Path.Combine(AppSettings.UserConfig.DataPath, app.物件ID))
        app.基本情報.新規フラグ = False
        Call New EntityController().SaveEntityToXml(app, AppSettings.GetDataFilePath(app.物件ID, app.申請書ID), "test", True, Nothing)
        Call New IndexFileController().Add申請書(app)
    End Sub

    ''' <summary>The XML 整合性チェック validates: the entity saved through the template to a temp file.</summary>
    Private Shared Function Check(app As Entity.申請書_計画書, Optional edit As Action(Of XElement) = Nothing) As String
        Dim temp = AppSettings.GetTempFilePath()
        Call New EntityController().SaveEntityToXml(app, temp, "test", False, Nothing)
        ' The temp file is deleted before validation, so a failing check leaves no file behind.
        Dim root = XDocument.Load(temp).Root
        File.Delete(temp)
        ' The edit runs on the XML rather than the entity, so a test can put in values the typed
        ' entity cannot hold, such as "abc" for a Decimal.
        If edit IsNot Nothing Then edit(root)
        Return New ValidateManager(ValidateManager.EventType.Normal, app.基本情報).Validate(root).ToString()
    End Function

    Private Function Show(control As Control) As Control
        ' The host is shown and the control docked to fill it, so the control is laid out before
        ' the test works its grids and tabs.
        Dim host As New Form With {.Width = 1200, .Height = 900}
        _forms.Add(host)
        host.Controls.Add(control)
        control.Dock = DockStyle.Fill
        host.Show()
        Return control
    End Function

    ''' <summary>Gives every writable value of the tree a value, and every list two filled rows.</summary>
    Private Shared Sub Fill(target As Object, ByRef n As Integer)
        ' Only readable, non-indexed properties are visited, and n rises for each one, even one
        ' that is skipped, so every value set in the tree differs.
        For Each p In target.GetType().GetProperties().Where(Function(x) x.CanRead AndAlso x.GetIndexParameters().Length = 0)
            ' Example: if the first property visited is a String it gets "v1"; an Integer? would
            ' get 1, a Decimal? 1.25, a Date? 2020-01-02, and a Boolean? False, since 1 Mod 2 is
            ' not 0.
            n += 1
            Dim t = p.PropertyType
            If t Is GetType(String) AndAlso p.CanWrite Then
                p.SetValue(target, "v" & n)
            ElseIf t Is GetType(Integer?) AndAlso p.CanWrite Then
                p.SetValue(target, CType(n, Integer?))
            ElseIf t Is GetType(Decimal?) AndAlso p.CanWrite Then
                p.SetValue(target, CType(n + 0.25D, Decimal?))
            ElseIf t Is GetType(Date?) AndAlso p.CanWrite Then
                p.SetValue(target, CType(New Date(2020, 1, 1).AddDays(n), Date?))
            ElseIf t Is GetType(Boolean?) AndAlso p.CanWrite Then
                p.SetValue(target, CType(n Mod 2 = 0, Boolean?))
            ElseIf t.IsGenericType AndAlso t.GetGenericTypeDefinition() Is GetType(List(Of )) Then
                ' The list is taken from the getter, not replaced, so the entity must already hold
                ' a list instance; each of the two rows is filled with the same running n.
                Dim list = CType(p.GetValue(target), IList)
                For i = 1 To 2
                    Dim row = Activator.CreateInstance(t.GetGenericArguments()(0))
                    Fill(row, n)
                    list.Add(row)
                Next
            ElseIf t.Namespace = "JALMETRO.Entity" AndAlso t.IsClass AndAlso p.GetValue(target) IsNot Nothing Then
                Fill(p.GetValue(target), n)
            End If
        Next
    End Sub
#End Region

#Region "jobs"
    <Fact>
    Public Sub NewPropertyDialogThenSaveWritesDataFileAndIndexAndReopens()
        Dim name = "新規" & Guid.NewGuid().ToString("N")
        Dim dialog As New 申請書新規作成ダイアログ("")
        _forms.Add(dialog)
        dialog.Show()
        ' The dialog's controls are reached by name, and its click handler is run by name, as a
        ' user would drive them.
        Part(Of Object)(dialog, "TextBox_物件名").Text = name
        Part(Of Object)(dialog, "ComboBox_判定区分").SelectedValue = "1"
        Part(Of Object)(dialog, "ComboBox_申請書種別").SelectedValue = "1"
        Run(dialog, "NewButton_Click", Nothing, EventArgs.Empty)
        Dim made = dialog.物件申請書作成
        Assert.Equal(name, made.物件名)
        Assert.Equal(1, CommonTools.ValInt(made.申請書種別))

        Dim app = NewApplication(made.物件名, CommonTools.ValInt(made.申請書種別))
        app.計画書.第二面.建築主.氏名 = "建築 太郎"
        app.計画書.第三面.建築面積 = 120.5D
        Save(app)

        ' The data file lies at DataPath/物件ID/申請書ID.xml.
        Assert.True(File.Exists(IO.Path.Combine(AppSettings.UserConfig.DataPath, app.物件ID, app.申請書ID & ".xml")))
        Dim entry = New IndexFileController().Get物件(app.物件ID)
        Assert.Equal(name, entry.<物件名>.Value)
        Assert.Equal("建築 太郎", entry.<申請書>.<建築主名>.Value)
        ' Opened from the list as 申請書一覧画面.SelectData hands it to the screen.
        Using screen As New 申請書作成画面_計画書(New Entity.申請書_基本情報 With {.物件ID = app.物件ID, .申請書ID = app.申請書ID, .判定区分 = 1, .申請書種別 = 1})
            Dim opened = CType(screen.申請書, Entity.申請書_計画書)
            Assert.Equal(name, opened.物件名)
            Assert.Equal("建築 太郎", opened.計画書.第二面.建築主.氏名)
            Assert.Equal(120.5D, opened.計画書.第三面.建築面積)
        End Using
    End Sub

    <Fact>
    Public Sub SearchFindsPropertyByEachCondition()
        ' The tag keeps this property apart from other entries in the shared index.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim app = NewApplication("検索[" & tag)
        With app.計画書.第二面
            .建築主.氏名 = "主" & tag : .代理者.氏名 = "代" & tag : .設計者.氏名 = "設" & tag
        End With
        app.計画書.第三面.地名地番.都道府県 = "県" & tag
        app.計画書.第三面.地名地番.市区郡 = "市" & tag
        Save(app)

        Dim index As New IndexFileController
        Dim hits = Function(r As IEnumerable(Of XElement)) r.Select(Function(x) x.<物件ID>.Value).ToList()
        ' "[" plus the tag is only part of the name 検索[tag, bracket included, so this hit shows
        ' that the name condition matches part of a name.
        Assert.Equal({app.物件ID}, hits(index.Search物件("[" & tag, "", "", "", "", "")))
        Assert.Equal({app.物件ID}, hits(index.Search物件("", "主" & tag, "", "", "", "")))
        Assert.Equal({app.物件ID}, hits(index.Search物件("", "", "代" & tag, "", "", "")))
        Assert.Equal({app.物件ID}, hits(index.Search物件("", "", "", "設" & tag, "", "")))
        Assert.Equal({app.物件ID}, hits(index.Search物件("", "", "", "", "県" & tag, "")))
        Assert.Equal({app.物件ID}, hits(index.Search物件("", "", "", "", "", "市" & tag)))
        ' The name condition matches, but "代" plus the tag is passed in the 建築主 slot, where the
        ' stored value is "主" plus the tag; no hit means that every condition given must hold.
        Assert.Empty(hits(index.Search物件(tag, "代" & tag, "", "", "", "")))
    End Sub

    <Fact>
    Public Sub OpeningPropertyListLocksItAndLeavingUnlocks()
        Dim app = NewApplication("ロック")
        Save(app)
        Dim menu As New メインメニュー
        _forms.Add(menu)
        Dim list As New 申請書一覧画面(app.物件ID)

        menu.LockChange(list, True)
        Dim entry = XDocument.Load(AppSettings.GetIndexFilePath()).Descendants("物件").Single(Function(x) x.<物件ID>.Value = app.物件ID)
        ' Locking writes this process's ProcessID as the LockID attribute of the property's entry.
        Assert.Equal(AppSettings.ProcessID, entry.@LockID)
        ' A lock held by the same process is reported as NotLocked.
        Assert.Equal(IndexFileController.LockResult.NotLocked, New IndexFileController().CheckLocked物件(app.物件ID))

        menu.LockChange(list, False)
        Assert.Empty(New IndexFileController().GetLock物件().Where(Function(x) x.<物件ID>.Value = app.物件ID))
    End Sub

    <Fact>
    Public Sub AddingApplicationReadsThePreviousOneExceptItsOwnParts()
        Dim first = NewApplication("追加")
        first.計画書.第一面.申請日 = New Date(2025, 4, 1)
        first.計画書.第二面.建築主.氏名 = "前回 建築主"
        first.計画書.第二面.備考.建築物の名称 = "前回の名称"
        first.委任状.委任先.氏名 = "前回 委任先"
        Save(first)

        Dim index As New IndexFileController
        Dim latest = index.GetLatest申請書ID(first.物件ID)
        Assert.Equal(first.申請書ID, latest)
        Dim added = NewApplication("追加", 2, first.物件ID)
        added.計画書.第二面.備考.建築物の名称 = "追加"
        ' The assertions below show what is carried over: 建築主 is copied, 申請日 is left empty, the
        ' new application's own 建築物の名称 is kept, and 委任先 is not copied.
        Call New EntityController().ReadOtherXmlToEntity(AppSettings.GetDataFilePath(first.物件ID, latest), added, False, False, False)

        Assert.Equal("前回 建築主", added.計画書.第二面.建築主.氏名)
        Assert.Null(added.計画書.第一面.申請日)
        Assert.Equal("追加", added.計画書.第二面.備考.建築物の名称)
        Assert.True(String.IsNullOrEmpty(added.委任状.委任先.氏名))
        Save(added)
        Assert.Equal(2, New IndexFileController().Count申請書(first.物件ID))
    End Sub

    <Fact>
    Public Sub RenamingPropertyKeepsTheNewNameInTheIndex()
        Dim app = NewApplication("旧名")
        Save(app)
        Dim newName = "新名" & Guid.NewGuid().ToString("N")

        Dim index As New IndexFileController
        ' False means no other property already has the new name.
        Assert.False(index.Check物件名(newName, app.物件ID))
        ' The name is changed in the index XML itself and saved, then read back by a fresh
        ' controller.
        index.Get物件(app.物件ID).<物件名>.Value = newName
        index.Save()

        Assert.Equal(newName, New IndexFileController().Get物件(app.物件ID).<物件名>.Value)
    End Sub

    <Fact>
    Public Sub DeletingApplicationsKeepsThePropertyUntilTheLastIsGone()
        Dim first = NewApplication("削除")
        first.計画書.第二面.建築主.氏名 = "一件目"
        Save(first)
        Dim second = NewApplication("削除", 2, first.物件ID)
        second.計画書.第二面.建築主.氏名 = "二件目"
        Save(second)

        File.Delete(AppSettings.GetDataFilePath(second.物件ID, second.申請書ID))
        Call New IndexFileController().Remove申請書(second.申請書ID)
        Dim index As New IndexFileController
        Assert.Equal(1, index.Count申請書(first.物件ID))
        ' After the second application is removed, the property keeps the first one's 建築主名.
        Assert.Equal("一件目", index.Get物件(first.物件ID).<建築主名>.Value)

        File.Delete(AppSettings.GetDataFilePath(first.物件ID, first.申請書ID))
        Call New IndexFileController().Remove申請書(first.申請書ID)
        Assert.Null(New IndexFileController().Get物件(first.物件ID))
        ' Once the last application is removed, the property's directory is gone as well.
        Assert.False(Directory.Exists(IO.Path.Combine(AppSettings.UserConfig.DataPath, first.物件ID)))
    End Sub

    <Fact>
    Public Sub ConsistencyCheckListsBadInputAndNothingOnGoodInput()
        Dim app = NewApplication("整合性")
        app.計画書.第一面.申請者.氏名 = "申請者"
        app.計画書.第二面.備考.建築物の名称 = "名称"
        With app.計画書.第三面
            .地名地番.都道府県 = "東京都" : .建築物の用途 = "1" : .工事種別 = "1" : .該当する地域の区分 = "6"
        End With

        ' "abc" cannot be held by the Decimal 建築面積 on the entity, so it is put straight into the
        ' XML.
        Dim bad = Check(app, Sub(root) root.Element("計画書").Element("第三面").Element("建築面積").Value = "abc")
        Assert.Contains("計画書/第二面/建築主/氏名が入力されていません。", bad)
        Assert.Contains("計画書/第三面/建築面積がDecimal型ではありません。", bad)

        app.計画書.第二面.建築主.氏名 = "建築主"
        ' With 建築主 filled in, the check returns an empty string: no messages at all.
        Assert.Equal("", Check(app))
    End Sub

    <Fact>
    Public Sub DwellingMovedThenCopiedIsWhatTheInputTabShows()
        Dim app = NewApplication("住戸")
        app.計画書.第三面.建築物の用途 = "4"
        For Each n In {1, 2, 3}
            ' "ABC"(n - 1) picks one character, so units 1, 2 and 3 get A, B and C.
            app.計画書.第五面.Add(New Entity.計画書_住戸に関する事項 With {.番号 = n, .住戸の番号 = "ABC"(n - 1)})
        Next
        Dim screen = Show(New 申請書作成画面_計画書_第五面_集約版(app))
        Dim grid = Part(Of DataGridView)(screen, "DataGridView_住戸選択")

        ' ▲ on the third row, as Button_上移動 does.
        grid.CurrentCell = grid.Rows(2).Cells(Part(Of DataGridViewColumn)(screen, "Column_住戸選択_住戸の番号").Name)
        Run(screen, "移動", -1)
        Assert.Equal({"A", "C", "B"}, app.計画書.第五面.Select(Function(x) x.住戸の番号))
        ' コピー of unit 1 onto unit 3, as Button_コピー hands the list to the dialog.
        Dim dialog As New コピーダイアログ(Of Entity.計画書_住戸に関する事項)(app.計画書.第五面, "住戸に関する事項", True)
        _forms.Add(dialog)
        ' Copying 1 onto 3 turns the third item (B after the move) into a copy of A, giving A, C,
        ' A; so after the move the numbers follow the positions.
        Part(Of Object)(dialog, "TextBox_コピー元").Text = "1"
        Part(Of Object)(dialog, "TextBox_コピー先_From").Text = "3"
        Run(dialog, "CopyButton_Click", Nothing, EventArgs.Empty)
        ' The grid is rebuilt from the entity, because the dialog changed only the list.
        Run(screen, "EntityToDataGridView") ' as Button_コピー does after OK

        Part(Of TabControl)(screen, "TabControl").SelectedTab = Part(Of TabPage)(screen, "TabPage_住戸入力")
        ' The values read back are those of the input form on the 住戸入力 tab, not the grid.
        Dim shown As List(Of Entity.計画書_住戸に関する事項) = Part(Of Object)(screen, "入力フォーム_他の住戸に関する事項").GetValues()
        Assert.Equal({"A", "C", "A"}, shown.Select(Function(x) x.住戸の番号))
    End Sub

    <Fact>
    Public Sub LeavingWithUnsavedChangesIsNoticed()
        Dim app = NewApplication("未保存")
        Dim screen = CType(Show(New 申請書作成画面_計画書(app.基本情報)), 申請書作成画面_計画書)
        ' A screen just opened reports no unsaved input; changing the entity in memory is enough
        ' to make InputInfo True.
        Assert.False(screen.InputInfo)

        CType(screen.申請書, Entity.申請書_計画書).計画書.第三面.建築面積 = 10D
        Assert.True(screen.InputInfo)
    End Sub
#End Region

#Region "rules"
    <Fact>
    Public Sub EveryPageRoundTripsThroughTheShippedTemplate()
        Dim app = NewApplication("往復")
        Dim n = 0
        Fill(app.計画書, n)
        Fill(app.委任状, n)
        ' 区分4/5 belong to the older 第五面 screen, which nothing opens; the 集約版 第四面 has three.
        With app.計画書.第四面.非住宅部分の用途
            ' These four are blanked so that only fields the template writes are compared after
            ' loading.
            .区分4 = "" : .概要4 = "" : .区分5 = "" : .概要5 = ""
        End With
        Save(app)

        Dim loaded As New Entity.申請書_計画書
        loaded.基本情報 = New Entity.申請書_基本情報 With {.物件ID = app.物件ID, .申請書ID = app.申請書ID}
        ' The loaded entity starts with only IDs, so everything compared comes from the saved
        ' file.
        Call New EntityController().LoadEntity(loaded)

        Dim controller As New EntityController
        ' CompareEntity is expected to give False for the reloaded copy of the fully filled
        ' entity.
        Assert.False(controller.CompareEntity(loaded, app))
        ' These check values deep in the second row of nested lists, which Fill made for every
        ' list.
        Assert.Equal(app.計画書.第五面(1).住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI, loaded.計画書.第五面(1).住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI)
        Assert.Equal(app.委任状.その他の委任者(1).日付, loaded.委任状.その他の委任者(1).日付)
    End Sub

    <Fact>
    Public Sub ListsAreWrittenFromTheirRowTemplateWithoutAttributes()
        Dim app = NewApplication("一覧")
        For Each n In {1, 2}
            app.計画書.第五面.Add(New Entity.計画書_住戸に関する事項 With {.番号 = n, .住戸の番号 = "R" & n})
        Next
        Save(app)

        Dim root = XDocument.Load(AppSettings.GetDataFilePath(app.物件ID, app.申請書ID)).Root
        Assert.Equal({"R1", "R2"}, root.Element("計画書").Element("第五面").Elements("住戸に関する事項").Select(Function(x) x.Element("住戸の番号").Value))
        ' An empty list still gets its element, with no child rows.
        Assert.False(root.Element("計画書").Element("第一面").Element("その他の申請者").HasElements)
        ' No element anywhere in the saved file carries an attribute.
        Assert.Empty(root.DescendantsAndSelf().Attributes())
    End Sub

    <Fact>
    Public Sub LockOfAnotherStartHoldsUntilForced()
        Dim app = NewApplication("他ロック")
        Save(app)
        Dim index As New IndexFileController
        Dim readBefore As New IndexFileController
        index.Get物件(app.物件ID).SetAttributeValue("LockID", Guid.NewGuid().ToString())
        index.Save()
        ' readBefore was made before the foreign LockID was saved, yet it reports Locked, so
        ' Lock物件 uses the index as it stands when called.
        Assert.Equal(IndexFileController.LockResult.Locked, readBefore.Lock物件(app.物件ID))

        Dim other As New IndexFileController
        Assert.Equal(IndexFileController.LockResult.Locked, other.CheckLocked物件(app.物件ID))
        Assert.Equal(IndexFileController.LockResult.Locked, other.Lock物件(app.物件ID))
        Assert.Equal(IndexFileController.LockResult.Locked, other.Unlock物件(app.物件ID))
        ' Only the forced unlock clears a lock held by another start; afterwards the property
        ' reads NotLocked.
        Assert.Equal(IndexFileController.LockResult.Success, other.Unlock物件(app.物件ID, True))
        Assert.Equal(IndexFileController.LockResult.NotLocked, New IndexFileController().CheckLocked物件(app.物件ID))
    End Sub

    <Fact>
    Public Sub DuplicateNameCheckIsExactAndSkipsTheOwnProperty()
        ' The apostrophe sits in the name on purpose; Substring(0, 10) below is "重複'" plus the
        ' first seven hex digits.
        Dim name = "重複'" & Guid.NewGuid().ToString("N")
        Dim app = NewApplication(name)
        Save(app)

        Dim index As New IndexFileController
        ' True means the name is taken: with an empty own ID, the saved property counts as a
        ' duplicate.
        Assert.True(index.Check物件名(name, ""))
        Assert.False(index.Check物件名(name, app.物件ID))
        ' A prefix of the name is not a duplicate, so the match is exact.
        Assert.False(index.Check物件名(name.Substring(0, 10), ""))
    End Sub

    <Fact>
    Public Sub TypeChecksLeaveEmptyValuesAndCatchBadIntegersAndDates()
        Dim app = NewApplication("型")
        app.計画書.第一面.申請者.氏名 = "申請者"
        app.計画書.第二面.建築主.氏名 = "建築主"
        app.計画書.第二面.備考.建築物の名称 = "名称"
        With app.計画書.第三面
            .地名地番.都道府県 = "東京都" : .建築物の用途 = "1" : .工事種別 = "1" : .該当する地域の区分 = "6"
        End With

        Dim result = Check(app, Sub(root)
                                    Dim p3 = root.Element("計画書").Element("第三面")
                                    p3.Element("建築物の階数").Element("地上").Value = "x"
                                    ' "20251340" has month 13 and day 40, which gives two
                                    ' messages, one for the Date type and one for the yyyyMMdd
                                    ' form, in that order.
                                    p3.Element("工事着手予定年月日").Value = "20251340"
                                End Sub)
        Dim lines = result.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        ' Exactly three lines come back, so the many fields left empty produce no type message.
        Assert.Equal({"計画書/第三面/建築物の階数/地上がInteger型ではありません。",
                      "計画書/第三面/工事着手予定年月日がDate型ではありません。",
                      "計画書/第三面/工事着手予定年月日がyyyyMMddではありません。"}, lines)
    End Sub
#End Region

End Class
