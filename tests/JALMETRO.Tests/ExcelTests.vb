Imports ClosedXML.Excel
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging

''' <summary>
''' The Excel outputs of 申請書作成画面_計画書's side menu and of 第五面's 住戸単位の別紙出力. Their handlers
''' ask for the place in a SaveFileDialog, so each test does what the handler does after it: the
''' same template, sheet, cells and ExcelLibrary calls. The written workbook is read back.
''' </summary>
Public Class ExcelTests
    Implements IDisposable

    Private ReadOnly _dir As String = IO.Path.Combine(TestHome.Path, "excel-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(_dir)
        AppSettings.CopyInitialDataFiles()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_dir, True)
    End Sub

    ' ExcelOpen → PageRightHeaderWrite → CellWrite (address, value pairs) → ExcelCloseAs.
    Private Function Export(template As String, sheet As String, fileName As String, macroEnabled As Boolean, ParamArray cells As String()) As String
        Dim excel As New ExcelLibrary
        Assert.True(excel.CanUseExcel())
        excel.ExcelOpen(IO.Path.Combine(AppSettings.GetTemplatePath, template))
        excel.PageRightHeaderWrite(sheet, GlobalConst.ApplicationVersionForReport)
        For i = 0 To cells.Length - 1 Step 2
            excel.CellWrite(sheet, cells(i), cells(i + 1))
        Next
        Dim path = IO.Path.Combine(_dir, fileName)
        excel.ExcelCloseAs(path, macroEnabled)
        Return path
    End Function

    Private Shared Function Sheet(path As String, name As String) As IXLWorksheet
        Dim ws = New XLWorkbook(path).Worksheet(name)
        Assert.Equal(GlobalConst.ApplicationVersionForReport, ws.PageSetup.Header.Right.GetText(XLHFOccurrence.OddPages))
        Return ws
    End Function

    Private Shared Function NewPlan() As Entity.申請書_計画書
        Dim plan As New Entity.申請書_計画書
        plan.基本情報 = New Entity.申請書_基本情報 With {.物件ID = Guid.NewGuid().ToString("N"), .物件名 = "試験", .判定区分 = 1, .申請書種別 = 1}
        plan.基本情報.申請書ID = plan.基本情報.物件ID
        With plan.計画書.第二面
            .備考.建築物の名称 = "省エネ会館"
            .建築主.氏名 = "山田太郎"
            .設計者.建築士事務所名_事務所名 = "青空設計事務所"
            .設計者.氏名 = "鈴木一郎"
        End With
        Return plan
    End Function

    ' 取下げ届_出力: P24 and I45 come from the latest saved data file of the property, if any.
    Private Function 取下げ届(物件ID As String) As IXLWorksheet
        Dim cells As New List(Of String)
        Dim 申請書ID = New IndexFileController().GetLatest申請書ID(物件ID)
        If Not String.IsNullOrEmpty(申請書ID) Then
            Dim xml As XElement = XElement.Load(AppSettings.GetDataFilePath(物件ID, 申請書ID))
            cells.AddRange({"P24", xml.<計画書>.<第二面>.<建築主>.<氏名>.Value, "I45", xml.<計画書>.<第二面>.<備考>.<建築物の名称>.Value})
        End If
        Return Sheet(Export(GlobalConst.FileName_取下げ届, "取り下げ届", "取下げ届.xlsx", False, cells.ToArray()), "取り下げ届")
    End Function

    <Fact>
    Public Sub 設計内容説明書_住宅_WritesHeader()
        Sheet(Export(GlobalConst.FileName_設計内容説明書_住宅, "住宅", "住宅.xlsx", False), "住宅")
    End Sub

    <Fact>
    Public Sub 設計内容説明書_非住宅通常版_WritesNameAndDesigner()
        Dim 第二面 = NewPlan().計画書.第二面
        Dim ws = Sheet(Export(GlobalConst.FileName_設計内容説明書_非住宅建築物_通常版, "非住宅建築物（通常版）", "通常版.xlsx", False,
                              "M3", 第二面.備考.建築物の名称, "M4", 第二面.設計者.建築士事務所名_事務所名 & "　" & 第二面.設計者.氏名), "非住宅建築物（通常版）")
        Assert.Equal("省エネ会館", ws.Cell("M3").GetString())
        Assert.Equal("青空設計事務所　鈴木一郎", ws.Cell("M4").GetString())
    End Sub

    <Fact>
    Public Sub 設計内容説明書_非住宅詳細版_SavesMacroEnabledWorkbook()
        Dim 第二面 = NewPlan().計画書.第二面
        Dim path = Export(GlobalConst.FileName_設計内容説明書_非住宅建築物_詳細版, "非住宅建築物（詳細版）", "詳細版.xlsm", True,
                          "N2", 第二面.備考.建築物の名称, "N3", 第二面.設計者.建築士事務所名_事務所名 & "　" & 第二面.設計者.氏名)
        Dim ws = Sheet(path, "非住宅建築物（詳細版）")
        Assert.Equal("省エネ会館", ws.Cell("N2").GetString())
        Assert.Equal("青空設計事務所　鈴木一郎", ws.Cell("N3").GetString())
        Using doc = SpreadsheetDocument.Open(path, False)
            Assert.Equal(SpreadsheetDocumentType.MacroEnabledWorkbook, doc.DocumentType)
        End Using
    End Sub

    <Fact>
    Public Sub 取下げ届_TakesOwnerAndNameFromLatestSavedData()
        ' Saved as 申請書作成画面's 保存 does: the data file, then the index entry.
        Dim plan = NewPlan()
        Directory.CreateDirectory(IO.Path.Combine(AppSettings.UserConfig.DataPath, plan.物件ID))
        Call New EntityController().SaveEntityToXml(plan, AppSettings.GetDataFilePath(plan.物件ID, plan.申請書ID), "保存", True, Nothing)
        Dim index As New IndexFileController
        index.Add申請書(plan)
        Try
            Dim ws = 取下げ届(plan.物件ID)
            Assert.Equal("山田太郎", ws.Cell("P24").GetString())
            Assert.Equal("省エネ会館", ws.Cell("I45").GetString())
        Finally
            index.Remove申請書(plan.申請書ID)
        End Try
    End Sub

    <Fact>
    Public Sub 取下げ届_BeforeAnythingSaved_StillWritesTemplateCells()
        Dim ws = 取下げ届(Guid.NewGuid().ToString("N"))
        Assert.True(ws.Cell("P24").IsEmpty())
        Assert.True(ws.Cell("I45").IsEmpty())
    End Sub

    <Fact>
    Public Sub 住戸単位の別紙_WritesDwellingNumber()
        Dim ws = Sheet(Export(GlobalConst.FileName_住戸単位の別紙, "住戸単位の別紙", "別紙.xlsx", False, "Q5", "101号室"), "住戸単位の別紙")
        Assert.Equal("101号室", ws.Cell("Q5").GetString())
    End Sub

End Class
