Imports ClosedXML.Excel
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging

''' <summary>
''' The Excel outputs of 申請書作成画面_計画書's side menu and of 第五面's 住戸単位の別紙出力, run through
''' their handlers with the save dialog answered. The written workbook is read back.
''' </summary>
Public Class ExcelTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance writes into its own directory, named with a GUID and deleted with
    ''' everything in it by Dispose.
    ''' </summary>
    Private ReadOnly _dir As String = IO.Path.Combine(TestHome.Path, "excel-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(_dir)
        AppSettings.CopyInitialDataFiles()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_dir, True)
    End Sub

    ' Runs a side-menu button (or another handler) with its save dialog answered by the path.
    Private Function Export(fileName As String, click As Action) As String
        Dim path = IO.Path.Combine(_dir, fileName)
        ' The driver answers the save dialog with the path and collects the messages shown;
        ' exactly one save message is expected.
        Using driver As New OptModalDriver(path)
            click()
            Assert.Equal({"ファイルを保存しました。"}, driver.Messages)
        End Using
        Return path
    End Function

    Private Shared Function Sheet(path As String, name As String) As IXLWorksheet
        Dim ws = New XLWorkbook(path).Worksheet(name)
        ' Every exported sheet must carry the report version in the right header; ClosedXML keeps
        ' header text per occurrence, so the odd-page text is read.
        Assert.Equal(GlobalConst.ApplicationVersionForReport, ws.PageSetup.Header.Right.GetText(XLHFOccurrence.OddPages))
        Return ws
    End Function

    Private Shared Function NewPlan() As Entity.申請書_計画書
        Dim plan As New Entity.申請書_計画書
        plan.基本情報 = New Entity.申請書_基本情報 With {.物件ID = Guid.NewGuid().ToString("N"), .物件名 = "試験", .判定区分 = 1, .申請書種別 = 1, .新規フラグ = True}
        plan.基本情報.申請書ID = plan.基本情報.物件ID
        With plan.計画書.第二面
            .備考.建築物の名称 = "省エネ会館"
            .建築主.氏名 = "山田太郎"
            .設計者.建築士事務所名_事務所名 = "青空設計事務所"
            .設計者.氏名 = "鈴木一郎"
        End With
        Return plan
    End Function

    ' The screen as 申請書一覧画面 opens a saved application: its data file and index entry, as 保存 writes them.
    Private Shared Function SavedScreen(plan As Entity.申請書_計画書) As 申請書作成画面_計画書
        Directory.CreateDirectory(IO.Path.Combine(AppSettings.UserConfig.DataPath, plan.物件ID))
        ' The data file and index entry are written before the screen is built, so the screen
        ' loads them as a saved application.
        Call New EntityController().SaveEntityToXml(plan, AppSettings.GetDataFilePath(plan.物件ID, plan.申請書ID), "保存", True, Nothing)
        Call New IndexFileController().Add申請書(plan)
        ' The flag is cleared only after the entity is saved.
        plan.基本情報.新規フラグ = False
        Return New 申請書作成画面_計画書(plan.基本情報)
    End Function

    <Fact>
    Public Sub 設計内容説明書_住宅_WritesHeader()
        ' The plan is never saved; only the sheet and its header are checked.
        Dim screen As New 申請書作成画面_計画書(NewPlan().基本情報)
        Sheet(Export("住宅.xlsx", Sub() screen.MenuButtonClick(GlobalEnum.MenuButtonIndex.計画_設計内容説明書_住宅)), "住宅")
    End Sub

    <Fact>
    Public Sub 設計内容説明書_非住宅通常版_WritesNameAndDesigner()
        Dim plan = NewPlan()
        Try
            Dim screen = SavedScreen(plan)
            Dim ws = Sheet(Export("通常版.xlsx", Sub() screen.MenuButtonClick(GlobalEnum.MenuButtonIndex.計画_設計内容説明書_非住宅通常版)), "非住宅建築物（通常版）")
            Assert.Equal("省エネ会館", ws.Cell("M3").GetString())
            ' The office name and the designer's name are joined by a full-width space.
            Assert.Equal("青空設計事務所　鈴木一郎", ws.Cell("M4").GetString())
        Finally
            ' The index entry is removed even when an assertion fails.
            Call New IndexFileController().Remove申請書(plan.申請書ID)
        End Try
    End Sub

    <Fact>
    Public Sub 設計内容説明書_非住宅詳細版_SavesMacroEnabledWorkbook()
        Dim plan = NewPlan()
        Try
            Dim screen = SavedScreen(plan)
            Dim path = Export("詳細版.xlsm", Sub() screen.MenuButtonClick(GlobalEnum.MenuButtonIndex.計画_設計内容説明書_非住宅詳細版))
            Dim ws = Sheet(path, "非住宅建築物（詳細版）")
            Assert.Equal("省エネ会館", ws.Cell("N2").GetString())
            Assert.Equal("青空設計事務所　鈴木一郎", ws.Cell("N3").GetString())
            ' The document type is read from the package, so this checks the workbook part's
            ' content type and not just the .xlsm extension.
            Using doc = SpreadsheetDocument.Open(path, False)
                Assert.Equal(SpreadsheetDocumentType.MacroEnabledWorkbook, doc.DocumentType)
            End Using
        Finally
            Call New IndexFileController().Remove申請書(plan.申請書ID)
        End Try
    End Sub

    <Fact>
    Public Sub 取下げ届_TakesOwnerAndNameFromLatestSavedData()
        Dim plan = NewPlan()
        Try
            Dim screen = SavedScreen(plan)
            Dim ws = Sheet(Export("取下げ届.xlsx", Sub() screen.MenuButtonClick(GlobalEnum.MenuButtonIndex.計画_取下げ届)), "取り下げ届")
            Assert.Equal("山田太郎", ws.Cell("P24").GetString())
            Assert.Equal("省エネ会館", ws.Cell("I45").GetString())
        Finally
            Call New IndexFileController().Remove申請書(plan.申請書ID)
        End Try
    End Sub

    <Fact>
    Public Sub 取下げ届_BeforeAnythingSaved_StillWritesTemplateCells()
        Dim screen As New 申請書作成画面_計画書(NewPlan().基本情報)
        Dim ws = Sheet(Export("取下げ届.xlsx", Sub() screen.MenuButtonClick(GlobalEnum.MenuButtonIndex.計画_取下げ届)), "取り下げ届")
        ' With nothing saved, the owner and name cells stay empty, but the workbook is still
        ' written with its header.
        Assert.True(ws.Cell("P24").IsEmpty())
        Assert.True(ws.Cell("I45").IsEmpty())
    End Sub

    <Fact>
    Public Sub 住戸単位の別紙_WritesDwellingNumber()
        Dim form As New 入力フォーム_住戸に関する事項 With {.申請書_計画書 = NewPlan()}
        Find(Of Windows.Forms.TextBox)(form, "TextBox_住戸の番号").Text = "101号室"
        ' The form's button handler is run by name, with the plan set on the form and the dwelling
        ' number typed in.
        Dim ws = Sheet(Export("別紙.xlsx", Sub() Run(form, "Button_住戸単位の別紙出力_Click")), "住戸単位の別紙")
        Assert.Equal("101号室", ws.Cell("Q5").GetString())
    End Sub

End Class
