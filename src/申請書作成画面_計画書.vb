' A form for editing a plan application (計画書). It builds a side menu, swaps in one input page per
' menu button and checks the pages against each other. It also writes Excel documents from
' templates. The constructor wraps the given basic information in a new 申請書_計画書 and loads it. The
' Load handler then adds the menu and opens a default page. MenuButtonClick gives each page form
' the one entity held in _申請書_計画書 and wires preview and copy callbacks back to this form. The
' output methods share one sequence: check Excel, ask for a save path, open a template, write the
' header and some cells, then save.
Imports System.Xml.XPath

Public Class 申請書作成画面_計画書

    ''' <summary>
    ''' The one plan entity behind this screen. Every page form in MenuButtonClick is built from it,
    ''' and the copy callbacks, AdditionalConsistencyCheck and the Excel outputs all read it.
    ''' </summary>
    Private _申請書_計画書 As Entity.申請書_計画書

    Public Sub New()
        ' Parameterless form of the constructor. It passes an empty 申請書_基本情報 so the form can be
        ' built with no caller data.
        Me.New(New Entity.申請書_基本情報)
    End Sub

    ''' <summary>
    ''' 基本情報 must be set on the new plan entity before LoadEntity runs, because the wrapped entity
    ''' is what gets loaded.
    ''' </summary>
    Public Sub New(entity As Entity.申請書_基本情報)
        ' この呼び出しはデザイナーで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書_計画書 = New Entity.申請書_計画書
        _申請書_計画書.基本情報 = entity

        'データ読み込み処理
        Me.LoadEntity(_申請書_計画書)
    End Sub

    ''' <summary>
    ''' Adds the menu in display order: title labels take no event code and buttons take their
    ''' MenuButtonIndex. It then opens a default page chosen from 申請書種別. Any failure goes to
    ''' ErrorCatch.OnError with True.
    ''' </summary>
    Private Sub 申請書作成画面_計画書_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The title label text is prefixed with a space to match the other title labels below.
            AddMenuTitleLabel(" " & 申請書.基本情報.申請書種別名)
            AddMenuInputButton("第一面", GlobalEnum.MenuButtonIndex.計画_第一面)
            AddMenuInputButton("第二面", GlobalEnum.MenuButtonIndex.計画_第二面)
            AddMenuInputButton("第三面", GlobalEnum.MenuButtonIndex.計画_第三面)
            AddMenuInputButton("第四面", GlobalEnum.MenuButtonIndex.計画_第四面)
            AddMenuInputButton("第五面", GlobalEnum.MenuButtonIndex.計画_第五面)
            AddMenuInputButton("注意事項", GlobalEnum.MenuButtonIndex.計画_注意事項)

            AddMenuTitleLabel(" 委任状")
            AddMenuInputButton("委任状", GlobalEnum.MenuButtonIndex.計画_委任状)

            AddMenuTitleLabel(" 設計内容説明書")
            AddMenuInputButton("住宅用 出力", GlobalEnum.MenuButtonIndex.計画_設計内容説明書_住宅)
            AddMenuInputButton("非住宅建築物" & Environment.NewLine & "（通常版）出力", GlobalEnum.MenuButtonIndex.計画_設計内容説明書_非住宅通常版)
            AddMenuInputButton("非住宅建築物" & Environment.NewLine & "（詳細版）出力", GlobalEnum.MenuButtonIndex.計画_設計内容説明書_非住宅詳細版)

            AddMenuTitleLabel(" 取下げ届")
            AddMenuInputButton("取下げ届 出力", GlobalEnum.MenuButtonIndex.計画_取下げ届)

            'デフォルトの表示の設定
            Select Case _申請書_計画書.申請書種別
                ' Type 1 opens on 第二面, and types 2 and 3 open on 第一面. Any other value leaves no
                ' page shown until the user picks one.
                Case 1
                    MenuButtonClick(GlobalEnum.MenuButtonIndex.計画_第二面)
                Case 2, 3
                    MenuButtonClick(GlobalEnum.MenuButtonIndex.計画_第一面)
            End Select

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>メニューボタンをクリックした時の処理</summary>
    ''' <param name="eventCode"></param>
    Public Overrides Sub MenuButtonClick(eventCode As Integer)
        ' Each page case builds a new page form from the shared entity, hooks its preview to
        ' PreviewPage, swaps it into the input panel and highlights the button. The output and PDF
        ' cases neither change the panel nor highlight a button.
        Try
            Select Case eventCode
                'メニューボタンただし、タイトルラベルはeventcodeは設定なし
                Case GlobalEnum.MenuButtonIndex.計画_第一面
                    Dim form As New 申請書作成画面_計画書_第一面(_申請書_計画書)
                    form.Event_Preview = AddressOf Me.PreviewPage
                    Me.ChangeInputPanel(form)
                    Me.SetMenuButtonColor(eventCode)

                Case GlobalEnum.MenuButtonIndex.計画_第二面
                    Dim form As New 申請書作成画面_計画書_第二面(_申請書_計画書)
                    form.Event_Preview = AddressOf Me.PreviewPage
                    Me.ChangeInputPanel(form)
                    Me.SetMenuButtonColor(eventCode)

                Case GlobalEnum.MenuButtonIndex.計画_第三面
                    Dim form As New 申請書作成画面_計画書_第三面(_申請書_計画書)
                    form.Event_Preview = AddressOf Me.PreviewPage
                    Me.ChangeInputPanel(form)
                    Me.SetMenuButtonColor(eventCode)

                Case GlobalEnum.MenuButtonIndex.計画_第四面
                    Dim form As New 申請書作成画面_計画書_第四面_集約版(_申請書_計画書)
                    form.Event_Preview = AddressOf Me.PreviewPage
                    Me.ChangeInputPanel(form)
                    Me.SetMenuButtonColor(eventCode)

                Case GlobalEnum.MenuButtonIndex.計画_第五面
                    ' 第五面 can open only when the building use is "2" or "4" and 第四面 has already
                    ' created 第五面 entries. For example, a use of "1" shows the first warning, and
                    ' use "2" with an empty 第五面 shows the second.
                    If _申請書_計画書.計画書.第三面.建築物の用途 <> "2" AndAlso _申請書_計画書.計画書.第三面.建築物の用途 <> "4" Then
                        MessageBox.Show("第三面「6．建築物の用途」で「共同住宅等」または「複合建築物」を選択した場合のみ入力可能です。", _申請書_計画書.基本情報.申請書種別名, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ElseIf _申請書_計画書.計画書.第五面.Count = 0 Then
                        MessageBox.Show("第四面「2．建築物の住戸の数」の「第五面を作成」が行われていません。", _申請書_計画書.基本情報.申請書種別名, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        Dim form As New 申請書作成画面_計画書_第五面_集約版(_申請書_計画書)
                        form.Event_Preview = AddressOf Me.PreviewPage
                        Me.ChangeInputPanel(form)
                        Me.SetMenuButtonColor(eventCode)
                    End If

                Case GlobalEnum.MenuButtonIndex.計画_注意事項
                    ' The PDF name is the application type name plus "_注意事項.pdf" in the attachment
                    ' folder. A failure to open it shows its own warning instead of going to the
                    ' outer handler.
                    Dim path As String = System.IO.Path.Combine(AppSettings.GetAttachmentPath(), _申請書_計画書.基本情報.申請書種別名 & "_注意事項.pdf")
                    Try
                        CommonTools.StartProcess(path)
                    Catch ex As Exception
                        MessageBox.Show("PDFファイルを開くことができません。", "注意事項", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try

                Case GlobalEnum.MenuButtonIndex.計画_委任状
                    ' The power-of-attorney form gets callbacks rather than values, so each copy
                    ' reads the plan entity's current contents when the user asks for it.
                    Dim form As New 申請書作成画面_委任状(_申請書_計画書)
                    form.Event_Preview = AddressOf Me.PreviewPage
                    form.Event_申請書の建築主の内容を一括反映 = AddressOf Me.Event_申請書の建築主の内容を一括反映

                    With form.入力フォーム_委任状
                        .Event_申請書の建築物の名称をコピー = AddressOf Me.Event_申請書の建築物の名称の内容をコピー
                        .Event_申請書の地名地番の内容をコピー = AddressOf Me.Event_申請書の地名地番の内容をコピー
                        .Event_申請書の代理者の内容をコピー = AddressOf Me.Event_申請書の代理者の内容をコピー
                        .Event_申請書の建築主の内容をコピー = AddressOf Me.Event_申請書の建築主の内容をコピー

                    End With

                    Me.ChangeInputPanel(form)
                    Me.SetMenuButtonColor(eventCode)


                Case GlobalEnum.MenuButtonIndex.計画_設計内容説明書_住宅
                    Me.設計内容説明書_住宅_出力(_申請書_計画書)

                Case GlobalEnum.MenuButtonIndex.計画_設計内容説明書_非住宅通常版
                    Me.設計内容説明書_非住宅建築物_通常版_出力(_申請書_計画書)

                Case GlobalEnum.MenuButtonIndex.計画_設計内容説明書_非住宅詳細版
                    Me.設計内容説明書_非住宅建築物_詳細版_出力(_申請書_計画書)

                Case GlobalEnum.MenuButtonIndex.計画_取下げ届
                    Me.取下げ届_出力(_申請書_計画書)
            End Select

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Supplies the building name from 第二面.備考 to the power-of-attorney form.
    ''' </summary>
    Private Function Event_申請書の建築物の名称の内容をコピー() As String
        Return _申請書_計画書.計画書.第二面.備考.建築物の名称
    End Function


    ''' <summary>
    ''' Joins the four address parts with no separator between them. An empty part simply drops out
    ''' of the result.
    ''' </summary>
    Private Function Event_申請書の地名地番の内容をコピー() As String
        With _申請書_計画書.計画書.第三面.地名地番
            Return .都道府県 & .市区郡 & .区町村 & .番地
        End With
    End Function

    Private Function Event_申請書の代理者の内容をコピー() As Entity.代理者_設計者
        Return _申請書_計画書.計画書.第二面.代理者
    End Function

    Private Function Event_申請書の建築主の内容をコピー() As Entity.建築主
        Return _申請書_計画書.計画書.第二面.建築主
    End Function

    ''' <summary>
    ''' Returns the 第二面 list of additional building owners so the power-of-attorney form can apply
    ''' them in one step.
    ''' </summary>
    Private Function Event_申請書の建築主の内容を一括反映() As List(Of Entity.建築主)
        Return _申請書_計画書.計画書.第二面.その他の建築主
    End Function


    ''' <summary>
    ''' Appends warnings and errors across the pages. The result is True only when errorMessages
    ''' holds any text, including text already there before the call. Warnings never change the
    ''' result, and createFlag only controls the missing-application-date warning.
    ''' </summary>
    Protected Overrides Function AdditionalConsistencyCheck(errorMessages As System.Text.StringBuilder, warningMessages As System.Text.StringBuilder, createFlag As Boolean) As Boolean
        Dim 計画 = _申請書_計画書.計画書

        Dim 第一面 = 計画.第一面
        If createFlag Then
            If 第一面.申請日.HasValue = False Then
                warningMessages.AppendLine($"{NameOf(第一面)}/{NameOf(第一面.申請日)}が入力されていません。")
            End If
        End If
        With 第一面.計画変更_変更計画書
            ' Loads the inspection-body master from its file and asks whether the given notice
            ' date and representative name fall on the far side of a representative change. If so,
            ' it adds a warning.
            Dim master = New Entity.検査機関(AppSettings.GetFilePath_検査機関)
            If master.IsAlternated(.適合判定通知書交付年月日, .適合判定通知書交付者_代表者名) Then
                warningMessages.AppendLine(
                    $"{NameOf(第一面)}/計画変更/{NameOf(.適合判定通知書交付者_代表者名)}は令和3年8月27日付で機関代表者が交代しています。交付者欄を確認して下さい。")
            End If
        End With

        ' Runs the same representative check on the minor-change certificate block, using the same
        ' message text under the 計画変更 label.
        With 第一面.計画変更_軽微変更該当証明申請書
            Dim master = New Entity.検査機関(AppSettings.GetFilePath_検査機関)
            If master.IsAlternated(.適合判定通知書交付年月日, .適合判定通知書交付者_代表者名) Then
                warningMessages.AppendLine(
                    $"{NameOf(第一面)}/計画変更/{NameOf(.適合判定通知書交付者_代表者名)}は令和3年8月27日付で機関代表者が交代しています。交付者欄を確認して下さい。")
            End If
        End With

        Dim 第二面 = 計画.第二面
        ' Checks the main designer only when a name is entered. Each warning fires only when every
        ' field in its group is empty, so filling any single field suppresses it.
        If Not String.IsNullOrEmpty(第二面.設計者.氏名) Then
            If String.IsNullOrEmpty(第二面.設計者.資格_種別) AndAlso String.IsNullOrEmpty(第二面.設計者.資格_登録先) AndAlso String.IsNullOrEmpty(第二面.設計者.資格_登録番号) Then
                warningMessages.AppendLine($"{NameOf(第二面)}/{NameOf(第二面.設計者)}/資格が入力されていません。")
            End If

            If String.IsNullOrEmpty(第二面.設計者.建築士事務所名_種別) AndAlso String.IsNullOrEmpty(第二面.設計者.建築士事務所名_登録先) AndAlso
               String.IsNullOrEmpty(第二面.設計者.建築士事務所名_登録番号) AndAlso String.IsNullOrEmpty(第二面.設計者.建築士事務所名_事務所名) Then
                warningMessages.AppendLine($"{NameOf(第二面)}/{NameOf(第二面.設計者)}/建築士事務所名が入力されていません。")
            End If
        End If


        ' Applies the main designer rules to each additional designer and tags each message with
        ' that designer's 番号.
        For Each sub_instance In 第二面.その他の設計者
            If Not String.IsNullOrEmpty(sub_instance.氏名) Then
                If String.IsNullOrEmpty(sub_instance.資格_種別) AndAlso String.IsNullOrEmpty(sub_instance.資格_登録先) AndAlso String.IsNullOrEmpty(sub_instance.資格_登録番号) Then
                    warningMessages.AppendLine($"{NameOf(第二面)}/{NameOf(第二面.その他の設計者)}/{NameOf(第二面.設計者)}({sub_instance.番号})/資格が入力されていません。")
                End If

                If String.IsNullOrEmpty(sub_instance.建築士事務所名_種別) AndAlso String.IsNullOrEmpty(sub_instance.建築士事務所名_登録先) AndAlso
                   String.IsNullOrEmpty(sub_instance.建築士事務所名_登録番号) AndAlso String.IsNullOrEmpty(sub_instance.建築士事務所名_事務所名) Then
                    warningMessages.AppendLine($"{NameOf(第二面)}/{NameOf(第二面.その他の設計者)}/{NameOf(第二面.設計者)}({sub_instance.番号})/建築士事務所名が入力されていません。")
                End If
            End If
        Next

        Dim 第四面 = 計画.第四面
        Dim 第五面 = 計画.第五面
        ' A blank unit count counts as 0, so a blank count with no 第五面 entries passes. A count of
        ' 3 with 2 entries adds an error.
        If (第四面.建築物の住戸の数.GetValueOrDefault(0) <> 第五面.Count) Then
            errorMessages.AppendLine("第四面「2．建築物の住戸の数」に入力した数と第五面の住戸の数が一致しません。")
        End If

        ' Reads the selection list file on every check and takes the items that carry the labels
        ' for the calculation method IDs.
        Dim 選択リスト = XElement.Load(AppSettings.GetFilePath_選択リスト)
        Dim 計算仕様のリスト = 選択リスト.XPathSelectElements("./住戸のエネルギー消費性能_計算_仕様/Item")
        For Each 住戸 In 第五面
            Dim 外壁_窓等の計算仕様 = 住戸.住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.計算_仕様
            Dim 一次エネルギーの計算仕様 = 住戸.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.計算_仕様

            ' The ID pair "2" and "3" is rejected in either order. Labels for the message are
            ' looked up by the ID attribute, and an ID with no matching item shows as empty text.
            If (外壁_窓等の計算仕様 = "2" AndAlso 一次エネルギーの計算仕様 = "3") OrElse
               (外壁_窓等の計算仕様 = "3" AndAlso 一次エネルギーの計算仕様 = "2") Then
                Dim 外壁_窓等の項目内容 = 計算仕様のリスト.FirstOrDefault(Function(x) x.Attribute("ID")?.Value = 外壁_窓等の計算仕様)?.Value
                Dim 一次エネルギーの項目内容 = 計算仕様のリスト.FirstOrDefault(Function(x) x.Attribute("ID")?.Value = 一次エネルギーの計算仕様)?.Value
                errorMessages.AppendLine($"第五面/住戸に関する事項({住戸.番号})/「4．住戸のエネルギー消費性能」において、 (外壁、窓等を通しての熱の損失の防止に関する事項) で「{外壁_窓等の項目内容}」を選択した場合は、(一次エネルギー消費量に関する事項) で「{一次エネルギーの項目内容}」は選択できません。")
            End If
        Next

        Return String.IsNullOrEmpty(errorMessages.ToString) = False
    End Function


    ''' <summary>
    ''' Writes only the page header into the housing template. It fills no data cells and saves as
    ''' .xlsx.
    ''' </summary>
    Private Sub 設計内容説明書_住宅_出力(申請書_計画書 As Entity.申請書_計画書)
        Try
            Dim title = "設計内容説明書出力"

            '一応Excelが使える環境か確認しておく
            Dim excel = New ExcelLibrary
            ' Excel is checked before the save dialog so the user is never asked for a path that
            ' cannot be written.
            If excel.CanUseExcel = False Then
                MessageBox.Show("Microsoft Excelがインストールされていません。", title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Dim filename = $"{申請書_計画書.物件名}_設計内容説明書.xlsx"
            ' The suggested file name comes from 物件名 with characters invalid in file names
            ' removed.
            filename = CommonTools.RemoveInvalidFileNameChar(filename)

            'ファイルの保存場所はユーザーに選択させる
            Dim saveFile = New SaveFileDialog()
            saveFile.RestoreDirectory = True
            saveFile.FileName = filename
            saveFile.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            saveFile.Filter = "Excel (*.xlsx)|*.xlsx"
            saveFile.Title = title

            ' Cancelling returns here, and the Finally block still resets the cursor.
            If saveFile.ShowDialog <> DialogResult.OK Then
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            Dim templatePath = System.IO.Path.Combine(AppSettings.GetTemplatePath, GlobalConst.FileName_設計内容説明書_住宅)
            excel.ExcelOpen(templatePath)

            Dim sheetName As String = "住宅"

            'ヘッダー書き込み
            excel.PageRightHeaderWrite(sheetName, GlobalConst.ApplicationVersionForReport)

            'ファイルの分割保存
            excel.ExcelCloseAs(saveFile.FileName, False)

            MessageBox.Show("ファイルを保存しました。", title, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' Output errors go to ErrorCatch.OnError with False, unlike the True used by the Load
            ' and menu handlers.
            ErrorCatch.OnError(ex, False)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Like the housing output, but it also writes the building name to M3. M4 gets the designer's
    ''' office name and the designer's name joined by a full-width space.
    ''' </summary>
    Private Sub 設計内容説明書_非住宅建築物_通常版_出力(申請書_計画書 As Entity.申請書_計画書)
        Try
            Dim title = "設計内容説明書出力"

            '一応Excelが使える環境か確認しておく
            Dim excel = New ExcelLibrary
            If excel.CanUseExcel = False Then
                MessageBox.Show("Microsoft Excelがインストールされていません。", title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Dim filename = $"{申請書_計画書.物件名}_設計内容説明書.xlsx"
            filename = CommonTools.RemoveInvalidFileNameChar(filename)

            'ファイルの保存場所はユーザーに選択させる
            Dim saveFile = New SaveFileDialog()
            saveFile.RestoreDirectory = True
            saveFile.FileName = filename
            saveFile.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            saveFile.Filter = "Excel (*.xlsx)|*.xlsx"
            saveFile.Title = title

            If saveFile.ShowDialog <> DialogResult.OK Then
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            Dim templatePath = System.IO.Path.Combine(AppSettings.GetTemplatePath, GlobalConst.FileName_設計内容説明書_非住宅建築物_通常版)
            excel.ExcelOpen(templatePath)

            Dim sheetName As String = "非住宅建築物（通常版）"

            'ヘッダー書きこみ
            excel.PageRightHeaderWrite(sheetName, GlobalConst.ApplicationVersionForReport)

            excel.CellWrite(sheetName, "M3", 申請書_計画書.計画書.第二面.備考.建築物の名称)
            excel.CellWrite(sheetName, "M4", 申請書_計画書.計画書.第二面.設計者.建築士事務所名_事務所名 & "　" & 申請書_計画書.計画書.第二面.設計者.氏名)

            'ファイルの分割保存
            excel.ExcelCloseAs(saveFile.FileName, False)

            MessageBox.Show("ファイルを保存しました。", title, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ErrorCatch.OnError(ex, False)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Matches the normal version except for three things: the .xlsm extension and filter, the
    ''' target cells N2 and N3, and ExcelCloseAs called with True. It is the only output here that
    ''' passes True.
    ''' </summary>
    Private Sub 設計内容説明書_非住宅建築物_詳細版_出力(申請書_計画書 As Entity.申請書_計画書)
        Try
            Dim title = "設計内容説明書出力"
            '一応Excelが使える環境か確認しておく
            Dim excel = New ExcelLibrary
            If excel.CanUseExcel = False Then
                MessageBox.Show("Microsoft Excelがインストールされていません。", title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Dim filename = $"{申請書_計画書.物件名}_設計内容説明書.xlsm"
            filename = CommonTools.RemoveInvalidFileNameChar(filename)

            'ファイルの保存場所はユーザーに選択させる
            Dim saveFile = New SaveFileDialog()
            saveFile.RestoreDirectory = True
            saveFile.FileName = filename
            saveFile.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            saveFile.Filter = "Excel (*.xlsm)|*.xlsm"
            saveFile.Title = title

            If saveFile.ShowDialog <> DialogResult.OK Then
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            Dim templatePath = System.IO.Path.Combine(AppSettings.GetTemplatePath, GlobalConst.FileName_設計内容説明書_非住宅建築物_詳細版)
            excel.ExcelOpen(templatePath)

            Dim sheetName As String = "非住宅建築物（詳細版）"

            'ヘッダー書きこみ
            excel.PageRightHeaderWrite(sheetName, GlobalConst.ApplicationVersionForReport)

            excel.CellWrite(sheetName, "N2", 申請書_計画書.計画書.第二面.備考.建築物の名称)
            excel.CellWrite(sheetName, "N3", 申請書_計画書.計画書.第二面.設計者.建築士事務所名_事務所名 & "　" & 申請書_計画書.計画書.第二面.設計者.氏名)

            'ファイルの分割保存
            excel.ExcelCloseAs(saveFile.FileName, True)

            MessageBox.Show("ファイルを保存しました。", title, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ErrorCatch.OnError(ex, False)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Unlike the other outputs, this one ignores the entity passed in. It reads the latest saved
    ''' data file for 物件ID, so unsaved edits on this screen do not appear.
    ''' </summary>
    Private Sub 取下げ届_出力(申請書_計画書 As Entity.申請書_計画書)
        Try
            Dim title = "取下げ届出力"

            '一応Excelが使える環境か確認しておく
            Dim excel = New ExcelLibrary
            If excel.CanUseExcel = False Then
                MessageBox.Show("Microsoft Excelがインストールされていません。", title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Dim filename = $"{申請書_計画書.物件名}_取下げ届.xlsx"
            filename = CommonTools.RemoveInvalidFileNameChar(filename)

            'ファイルの保存場所はユーザーに選択させる
            Dim saveFile = New SaveFileDialog()
            saveFile.RestoreDirectory = True
            saveFile.FileName = filename
            saveFile.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            saveFile.Filter = "Excel (*.xlsx)|*.xlsx"
            saveFile.Title = title

            If saveFile.ShowDialog <> DialogResult.OK Then
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            Dim templatePath = System.IO.Path.Combine(AppSettings.GetTemplatePath, GlobalConst.FileName_取下げ届)
            excel.ExcelOpen(templatePath)

            Dim sheetName As String = "取り下げ届"

            'ヘッダー書きこみ
            excel.PageRightHeaderWrite(sheetName, GlobalConst.ApplicationVersionForReport)

            Dim controller = New IndexFileController
            Dim 申請書ID = controller.GetLatest申請書ID(物件ID)
            ' With no saved application ID, the template is saved with only the header written.
            If String.IsNullOrEmpty(申請書ID) Then
                'データが無い
            Else
                Dim xml As XElement = XElement.Load(AppSettings.GetDataFilePath(物件ID, 申請書ID))
                ' The XML axis Value gives the first matching element's text, or Nothing when the
                ' path is absent. P24 receives the building owner's name and I45 the building
                ' name.
                excel.CellWrite(sheetName, "P24", xml.<計画書>.<第二面>.<建築主>.<氏名>.Value)              '2.受付欄
                excel.CellWrite(sheetName, "I45", xml.<計画書>.<第二面>.<備考>.<建築物の名称>.Value)        '3.建築物の名称
            End If

            'ファイルの分割保存
            excel.ExcelCloseAs(saveFile.FileName, False)

            MessageBox.Show("ファイルを保存しました。", title, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ErrorCatch.OnError(ex, False)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


End Class
