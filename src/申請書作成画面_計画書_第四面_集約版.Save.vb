Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Data

Partial Public Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

#Region "メソッド"
    '------------------------------------------------------------
    ' 画面情報をクラスに格納
    '------------------------------------------------------------
    Private Sub Save_建築物に関する事項()
        ' save points at the fourth sheet's class, so every assignment below writes straight into
        ' the application data.
        Dim save = 申請書_計画書.計画書.第四面

        ' 基本情報
        save.非住宅部分の用途.区分1 = Label_非住宅部分の用途_区分_1.Text
        save.非住宅部分の用途.区分2 = Label_非住宅部分の用途_区分_2.Text
        save.非住宅部分の用途.区分3 = Label_非住宅部分の用途_区分_3.Text

        save.非住宅部分の用途.概要1 = TextBox_非住宅部分の用途_概要_1.Text
        save.非住宅部分の用途.概要2 = TextBox_非住宅部分の用途_概要_2.Text
        save.非住宅部分の用途.概要3 = TextBox_非住宅部分の用途_概要_3.Text

        ' The dwelling count is read here through IntegerValue, while the 第五面 button reads the
        ' same box's Text through CommonTools.ValInt, so the two places can read the box in
        ' different ways.
        save.建築物の住戸の数 = TextBox_建築物の住戸の数.IntegerValue

        ' Floor areas for 新築, 増築 and 改築 are all saved on every call. No branch picks one
        ' construction type, so values typed into any group are kept.
        save.建築物の床面積.新築_床面積 = TextBox_建築物の床面積_新築_床面積.DecimalValue
        save.建築物の床面積.新築_開放部分を除いた部分の床面積 = TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.DecimalValue
        save.建築物の床面積.新築_開放部分及び共用部分を除いた部分の床面積 = TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.DecimalValue

        save.建築物の床面積.増築_全体_床面積 = TextBox_建築物の床面積_増築_全体_床面積.DecimalValue
        save.建築物の床面積.増築_全体_開放部分を除いた部分の床面積 = TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalValue
        save.建築物の床面積.増築_全体_開放部分及び共用部分を除いた部分の床面積 = TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.DecimalValue
        save.建築物の床面積.増築_増築部分_床面積 = TextBox_建築物の床面積_増築_増築部分_床面積.DecimalValue
        save.建築物の床面積.増築_増築部分_開放部分を除いた部分の床面積 = TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalValue
        save.建築物の床面積.増築_増築部分_開放部分及び共用部分を除いた部分の床面積 = TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.DecimalValue

        save.建築物の床面積.改築_全体_床面積 = TextBox_建築物の床面積_改築_全体_床面積.DecimalValue
        save.建築物の床面積.改築_全体_開放部分を除いた部分の床面積 = TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalValue
        save.建築物の床面積.改築_全体_開放部分及び共用部分を除いた部分の床面積 = TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.DecimalValue
        save.建築物の床面積.改築_改築部分_床面積 = TextBox_建築物の床面積_改築_改築部分_床面積.DecimalValue
        save.建築物の床面積.改築_改築部分_開放部分を除いた部分の床面積 = TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalValue
        save.建築物の床面積.改築_改築部分_開放部分及び共用部分を除いた部分の床面積 = TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.DecimalValue


        ' 建築物のエネルギー消費性能
        save.建築物のエネルギー消費性能.建築物の用途 = System.String.Empty
        ' The codes 1 to 4 follow the radio order and must match the codes set in
        ' RadioButton_建築物の用途_CheckedChanged. Both places write the value that is copied to 第三面.
        ' With no radio checked, the empty string set just above stays.
        If RadioButton_建築物の用途_非住宅建築物.Checked Then
            save.建築物のエネルギー消費性能.建築物の用途 = "1"
        ElseIf RadioButton_建築物の用途_複合建築物.Checked Then
            save.建築物のエネルギー消費性能.建築物の用途 = "2"
        ElseIf RadioButton_建築物の用途_一戸建ての住宅.Checked Then
            save.建築物のエネルギー消費性能.建築物の用途 = "3"
        ElseIf RadioButton_建築物の用途_共同住宅等.Checked Then
            save.建築物のエネルギー消費性能.建築物の用途 = "4"
        End If
        '建物の用途更新時、第三面に反映する
        申請書_計画書.計画書.第三面.建築物の用途 = save.建築物のエネルギー消費性能.建築物の用途

        ' Every dependent field is reset first, so a choice that is no longer selected leaves no
        ' stale value in the saved class.
        save.建築物のエネルギー消費性能.非住宅部分.適用した基準 = String.Empty
        ' The same pattern holds for each standard group below. Clear the dependent fields, then
        ' fill only the ones that go with the chosen option. Because of the ElseIf chain, only the
        ' first checked radio in a group counts.
        save.建築物のエネルギー消費性能.非住宅部分.モデル建物法 = String.Empty
        save.建築物のエネルギー消費性能.非住宅部分.国土交通大臣が認める方法及びその結果 = String.Empty
        ' Codes "1" to "4" follow the order of the four radio buttons for the non-residential
        ' standard.
        If RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Checked Then
            save.建築物のエネルギー消費性能.非住宅部分.適用した基準 = "1"
        ElseIf RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Checked Then
            save.建築物のエネルギー消費性能.非住宅部分.適用した基準 = "2"
            ' The model-building sub-choice is kept only when standard 2 is selected; otherwise it
            ' stays empty.
            If RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Checked Then
                save.建築物のエネルギー消費性能.非住宅部分.モデル建物法 = "1"
            ElseIf RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Checked Then
                save.建築物のエネルギー消費性能.非住宅部分.モデル建物法 = "2"
            End If
        ElseIf RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Checked Then
            save.建築物のエネルギー消費性能.非住宅部分.適用した基準 = "3"
            ' The free-text result is saved only for standard 3. Text left in the box under any
            ' other choice is not stored.
            save.建築物のエネルギー消費性能.非住宅部分.国土交通大臣が認める方法及びその結果 = TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Text
        ElseIf RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Checked Then
            save.建築物のエネルギー消費性能.非住宅部分.適用した基準 = "4"
        End If

        ' The envelope section has seven options, stored as "1" to "7". The free-text field is
        ' cleared here and filled again only for option 4.
        save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 = String.Empty
        save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.国土交通大臣が認める方法及びその結果 = String.Empty
        If RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 = "1"
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 = "2"
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 = "3"
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 = "4"
            ' For the envelope section the free-text result goes with standard 4, not 3.
            save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.国土交通大臣が認める方法及びその結果 = TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 = "5"
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 = "6"
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 = "7"
        End If

        ' The primary energy section has five options, stored as "1" to "5". Its option 5 is kept
        ' in step with envelope option 7 by the CheckedChanged handlers further down.
        save.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.適用した基準 = String.Empty
        save.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果 = String.Empty
        ' A combo with no selection stores an empty string instead of Nothing.
        save.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.基準省令第4条第3項に掲げる数値の区分等 = If(ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.SelectedValue?.ToString(), String.Empty)
        ' Unlike the free text, the combo value above is saved whatever standard is chosen here,
        ' including none.
        If RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.適用した基準 = "1"
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.適用した基準 = "2"
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.適用した基準 = "3"
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.適用した基準 = "4"
            ' As with the envelope section, the free-text result is kept only for option 4, so
            ' switching to another option and saving drops it.
            save.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果 = TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text
        ElseIf RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Checked Then
            save.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.適用した基準 = "5"
        End If

        ' The aggregate table is copied exactly as the boxes hold it. Nothing is computed here, so
        ' the BEI values and totals saved are whatever the controls show.
        save.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分_設計一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分_基準一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分_BEI = TextBox_一次エネルギー消費量集計表_住戸部分_BEI.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_設計一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_基準一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_BEI = TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.住宅共用部_設計一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.住宅共用部_基準一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_設計一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_基準一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_BEI = TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_BEI_基準値 = TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.合計_設計一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.DecimalValue
        save.建築物のエネルギー消費性能.一次エネルギー消費量.合計_基準一次エネルギー消費量 = TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.DecimalValue

        ' Reference values come first, then design values. Detached houses have one UA/HAC pair
        ' and 共同住宅等 has two numbered pairs, _1 and _2.
        save.建築物のエネルギー消費性能.外皮性能.外皮基準値_UA = TextBox_外皮性能集計表_外皮基準値_UA.DecimalValue
        save.建築物のエネルギー消費性能.外皮性能.外皮基準値_HAC = TextBox_外皮性能集計表_外皮基準値_HAC.DecimalValue
        save.建築物のエネルギー消費性能.外皮性能.外皮設計値_一戸建ての住宅_UA = TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.DecimalValue
        save.建築物のエネルギー消費性能.外皮性能.外皮設計値_一戸建ての住宅_HAC = TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.DecimalValue
        save.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_1 = TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.DecimalValue
        save.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_2 = TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.DecimalValue
        save.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_1 = TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.DecimalValue
        save.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_2 = TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.DecimalValue

        ' The remarks are saved last. The two floor areas are numbers and the remark is free text.
        save.備考.複合建築物における非住宅部分の床面積 = TextBox_備考_複合建築物における非住宅部分の床面積.DecimalValue
        save.備考.上記床面積から開放部分を除いた床面積 = TextBox_備考_上記床面積から開放部分を除いた床面積.DecimalValue
        save.備考.備考 = TextBox_備考_備考.Text
    End Sub

    '------------------------------------------------------------
    ' プレビュー
    '------------------------------------------------------------
    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        ' If saving throws, Event_Preview is never invoked. The exception goes to
        ' ErrorCatch.OnError, so no preview opens with half-saved data.
        Try
            ' 画面情報をクラスに格納
            Save_建築物に関する事項()

            ' GetReport is passed as a delegate; whoever is set as Event_Preview supplies the file path
            ' it reads.
            If Event_Preview IsNot Nothing Then Event_Preview.Invoke(AddressOf GetReport)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    '------------------------------------------------------------
    ' レポート取得処理
    '------------------------------------------------------------
    Private Function GetReport(ByVal filePath As String) As SectionDocument
        Dim document As SectionDocument = New SectionDocument()
        ' The document title comes from the application's type name. This is the name the preview
        ' shows for the combined document.
        document.Name = _申請書_計画書.申請書種別名
        Dim report As Reports.計画書_第4面_集約版 = New Reports.計画書_第4面_集約版()
        ' The XPath binds the report only to the 第四面 node of the saved XML.
        Dim source As XMLDataSource = New XMLDataSource(filePath, "//計画書/第四面")
        ' The report reads the XML at filePath, not the in-memory class that Save_建築物に関する事項 fills.
        ' What it shows therefore depends on that file's contents.
        report.DataSource = source
        ' Run renders the report so that report.Document holds pages before they are copied below.
        report.Run()
        ' The rendered pages are copied into a new document named after the application type,
        ' which becomes the preview.
        document.Pages.AddRange(report.Document.Pages)
        ' The caller receives the new document. The report object itself is not returned.
        Return document
    End Function

#Region "非住宅部分の用途"
    ''' <summary>
    ''' Each of the three use rows has its own button with the same steps. Each handler writes only
    ''' to its own label and summary box.
    ''' </summary>
    Private Sub Button_非住宅部分の用途_区分_1_Click(sender As Object, e As EventArgs) Handles Button_非住宅部分の用途_区分_1.Click
        Try
            ' ShowDialog(Me) is modal, so IsCancel and Selected are read only after the user
            ' closes the dialog.
            Dim dialog As New 用途区分選択ダイアログ()
            dialog.ShowDialog(Me)
            If Not dialog.IsCancel Then
                Label_非住宅部分の用途_区分_1.Text = dialog.Selected.Key
                ' The selected Key goes to the label and the description to the summary box, cut
                ' to 100 characters. Cancelling leaves both unchanged.
                TextBox_非住宅部分の用途_概要_1.Text = strCut(dialog.Selected.Value, 100)
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' after its result has been read.
            dialog.Dispose()
            dialog = Nothing
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' This is the same as row 1, but it writes to the row 2 label and summary box.
    ''' </summary>
    Private Sub Button_非住宅部分の用途_区分_2_Click(sender As Object, e As EventArgs) Handles Button_非住宅部分の用途_区分_2.Click
        Try
            Dim dialog As New 用途区分選択ダイアログ()
            dialog.ShowDialog(Me)
            If Not dialog.IsCancel Then
                Label_非住宅部分の用途_区分_2.Text = dialog.Selected.Key
                TextBox_非住宅部分の用途_概要_2.Text = strCut(dialog.Selected.Value, 100)
            End If
            dialog.Dispose()
            dialog = Nothing
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, ties this handler to the row 3 button.
    ''' </summary>
    Private Sub Button_用途区分選択非住宅部分の用途_区分_3_Click(sender As Object, e As EventArgs) Handles Button_非住宅部分の用途_区分_3.Click
        Try
            Dim dialog As New 用途区分選択ダイアログ()
            dialog.ShowDialog(Me)
            If Not dialog.IsCancel Then
                Label_非住宅部分の用途_区分_3.Text = dialog.Selected.Key
                TextBox_非住宅部分の用途_概要_3.Text = strCut(dialog.Selected.Value, 100)
            End If
            dialog.Dispose()
            dialog = Nothing
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "文字数制限"

    '------------------------------------------------------------
    ' 文字制限処理
    '------------------------------------------------------------
    Private Function strCut(ByVal str As String, ByVal cnt As Integer) As String
        ' For example, with cnt 100, Nothing or "" gives "". A 150-character string gives its
        ' first 100 characters. A string of 80 or exactly 100 characters comes back unchanged,
        ' because the test is > and not >=.
        Dim Result As String = String.Empty
        Try
            '文字なし？
            If String.IsNullOrEmpty(str) Then
                Result = String.Empty
            ElseIf str.Length > cnt Then
                ' Length counts UTF-16 code units, so a surrogate pair uses two of the cnt places.
                ' A negative cnt makes Substring throw. The Catch then reports the error and
                ' returns the empty Result.
                Result = str.Substring(0, cnt)
            Else
                Result = str
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
        Return Result
    End Function

#End Region

#End Region

#Region "イベント"

#Region "第五面を作成_クリック"
    ''' <summary>
    ''' The flow is: check the count, read the requested and existing sheet counts, add, restore or
    ''' flag sheets by 番号, then report the net change.
    ''' </summary>
    Private Sub Button_第五面を作成_Click(sender As Object, e As EventArgs) Handles Button_第五面を作成.Click
        Try
            ' An empty box skips the limit check. The count is capped at 999 before any sheet is
            ' created or flagged.
            If Not String.IsNullOrEmpty(TextBox_建築物の住戸の数.Text) AndAlso CommonTools.ValInt(TextBox_建築物の住戸の数.Text) > 999 Then
                ' The warning names the 999 limit. Nothing in the list has been changed yet when
                ' this shows.
                MessageBox.Show("建築物の住戸の数は999以下を指定してください。", "第五面作成", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Focus returns the user to the box to correct it before the click is ended.
                TextBox_建築物の住戸の数.Focus()
                Exit Sub
            End If

            '第五面数
            Dim iDst As Integer = CommonTools.ValInt(TextBox_建築物の住戸の数.Text)

            '第五面作成済数
            Dim iCnt As Integer = 申請書_計画書.計画書.第五面.Count

            '削除フラグON
            Dim iDelFlg As Integer = 申請書_計画書.計画書.第五面.FindAll(Function(p) p.削除フラグ.HasValue AndAlso p.削除フラグ.Value).Count
            ' Sheets are matched by 番号 from 1 to the requested count. They are never removed here;
            ' a sheet past the count is only flagged, and a flagged sheet inside the count is
            ' restored.
            If iDst >= iCnt Then
                ' When the list is growing or the same size, each number from 1 to iDst is either
                ' created or un-flagged. For example, an empty list and a count of 3 adds sheets
                ' 1, 2 and 3.
                For ii As Integer = 1 To iDst
                    Dim ii_sv As Integer = ii
                    ' Find returns the first sheet with that 番号, or Nothing if there is none, and
                    ' that decides between adding and restoring.
                    Dim a = 申請書_計画書.計画書.第五面.Find(Function(p) p.番号 = ii_sv)
                    If a Is Nothing Then
                        ' Only 番号 is set on a new sheet. Its other fields keep whatever the entity
                        ' starts with.
                        a = New JALMETRO.Entity.計画書_住戸に関する事項()
                        a.番号 = ii_sv
                        申請書_計画書.計画書.第五面.Add(a)
                    Else
                        a.削除フラグ = False
                    End If
                Next
            Else
                ' This branch needs sheets numbered 1 to iCnt to exist. A missing number gives
                ' Nothing from Find, the assignment throws, and the Catch reports it.
                For ii As Integer = 1 To iDst
                    Dim ii_sv As Integer = ii
                    Dim a = 申請書_計画書.計画書.第五面.Find(Function(p) p.番号 = ii_sv)
                    a.削除フラグ = False
                Next
                ' Every sheet numbered above the new count and up to the old list size is flagged
                ' for deletion.
                For ii As Integer = iDst + 1 To iCnt
                    ' This is the same lookup as above, but it sets the flag, so flagged sheets
                    ' stay in the list with their data.
                    Dim ii_sv As Integer = ii
                    Dim a = 申請書_計画書.計画書.第五面.Find(Function(p) p.番号 = ii_sv)
                    a.削除フラグ = True
                Next
            End If

            ' iCnt - iDelFlg is the number of active sheets before this click. For example, with 5
            ' sheets of which 2 are flagged and a count of 4, sheets 1 to 4 become active, sheet 5
            ' is flagged, and the message reports 4 - 3 = 1 added.
            If iCnt - iDelFlg = 0 Then
                ' With no active sheets and a count of 0, or an empty box, the user is told the
                ' dwelling count has not been entered.
                If iDst = 0 Then
                    MessageBox.Show(String.Format("{0}が入力されていません。", "建築物の住戸の数"), "第五面作成", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    MessageBox.Show(String.Format("住戸を{0}つ作成しました。", iDst), "第五面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                ' For example, 3 active sheets and a count of 3 gives "作成済". In that case the
                ' loops above only re-clear flags that were already clear.
                If iDst = iCnt - iDelFlg Then
                    MessageBox.Show("住戸は作成済です。", "第五面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf iCnt - iDelFlg > iDst Then
                    ' For example, 5 active sheets and a count of 3 flags sheets 4 and 5. The
                    ' message reports 5 - 0 - 3 = 2 marked for deletion.
                    MessageBox.Show(String.Format("住戸を{0}つ削除対象としました。", iCnt - iDelFlg - iDst), "第五面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show(String.Format("住戸を{0}つ追加しました。", iDst - (iCnt - iDelFlg)), "第五面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If


        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "建物の用途_クリック"
    ''' <summary>
    ''' A single click can raise CheckedChanged for both the radio losing the check and the radio
    ''' gaining it. Setting Checked in code below also raises it, so the body can run more than once
    ''' per change.
    ''' </summary>
    Private Sub RadioButton_建築物の用途_CheckedChanged(sender As Object, e As EventArgs) Handles _
        RadioButton_建築物の用途_非住宅建築物.CheckedChanged,
        RadioButton_建築物の用途_複合建築物.CheckedChanged,
        RadioButton_建築物の用途_一戸建ての住宅.CheckedChanged,
        RadioButton_建築物の用途_共同住宅等.CheckedChanged
        Try
            ' item is the class stored in 第四面, so the assignments below change the saved data
            ' directly.
            Dim item = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能

            ' The prompt appears only when sheets exist and the stored use is not "1" or "3", that
            ' is, it is "2", "4" or empty. Because item is read before it is updated below, it
            ' still holds the use from before this click.
            If 1 <= _申請書_計画書.計画書.第五面.Count AndAlso
               item.建築物の用途 <> "1" AndAlso
               item.建築物の用途 <> "3" Then
                '第五面のデータが存在する
                If RadioButton_建築物の用途_非住宅建築物.Checked OrElse
                    RadioButton_建築物の用途_一戸建ての住宅.Checked Then

                    '変更されると用途外のデータはクリア対象なので確認
                    If MessageBox.Show("「非住宅建築物」または「一戸建ての住宅」を選択した場合、第五面に入力した内容はクリアされます。よろしいですか？",
                                       _申請書_計画書.基本情報.申請書種別名, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' Agreeing replaces the whole list, so every per-dwelling sheet is dropped
                        ' at once rather than flagged for deletion as the create button does.
                        _申請書_計画書.計画書.第五面 = New System.Collections.Generic.List(Of JALMETRO.Entity.計画書_住戸に関する事項)
                    Else
                        '用途選択前の状態に戻す
                        Select Case item.建築物の用途
                            ' Setting Checked back raises CheckedChanged again. On that pass 複合建築物
                            ' is checked, so the prompt condition fails and the stored use is set
                            ' to "2" once more.
                            Case "2"
                                RadioButton_建築物の用途_複合建築物.Checked = True
                            ' Restoring 共同住宅等 re-enters the handler the same way, and the stored
                            ' use ends as "4".
                            Case "4"
                                RadioButton_建築物の用途_共同住宅等.Checked = True
                            Case Else
                                ' The stored use was empty, so every radio is unchecked. The
                                ' re-entered handler then finds none checked and stores an empty
                                ' use.
                                RadioButton_建築物の用途_非住宅建築物.Checked = False
                                RadioButton_建築物の用途_一戸建ての住宅.Checked = False
                                RadioButton_建築物の用途_共同住宅等.Checked = False
                                RadioButton_建築物の用途_複合建築物.Checked = False
                        End Select
                        ' Leaving here skips the update, the copy to 第三面 and InitControlEnabled.
                        ' The re-entered pass raised by the restore does those instead.
                        Exit Sub
                    End If
                End If
            End If

            ' The stored use is updated only after the guard above has passed. When no radio is
            ' checked it becomes empty.
            If RadioButton_建築物の用途_非住宅建築物.Checked Then
                ' These codes are the same as in Save_建築物に関する事項, which must stay in step with this
                ' list.
                item.建築物の用途 = "1"
            ElseIf RadioButton_建築物の用途_複合建築物.Checked Then
                item.建築物の用途 = "2"
            ElseIf RadioButton_建築物の用途_一戸建ての住宅.Checked Then
                item.建築物の用途 = "3"
            ElseIf RadioButton_建築物の用途_共同住宅等.Checked Then
                item.建築物の用途 = "4"
            Else
                item.建築物の用途 = String.Empty
            End If

            '第三面へ反映する
            _申請書_計画書.計画書.第三面.建築物の用途 = item.建築物の用途

            ' チェックボックス制御
            InitControlEnabled(DirectCast(sender, RadioButton))
        Catch ex As Exception
            ' An error here is reported through ErrorCatch.OnError. It is not passed on to the
            ' radio button that raised the event.
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "建築物のエネルギー消費性能項目_クリック"
    ''' <summary>
    ''' Choosing a non-residential standard changes no data here. It only re-runs InitControlEnabled
    ''' with the radio that raised the event.
    ''' </summary>
    Private Sub RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_CheckedChanged(sender As Object, e As EventArgs) Handles _
        RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.CheckedChanged
        Try
            ' チェックボックス制御
            InitControlEnabled(DirectCast(sender, RadioButton))
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_CheckedChanged(sender As Object, e As EventArgs) Handles _
        RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.CheckedChanged
        Try
            ' Option 7 of the envelope standard and option 5 of the primary energy standard are
            ' kept in step. Each handler copies its Checked state to the other. The back-and-forth
            ' stops because a RadioButton raises CheckedChanged only when the value actually
            ' changes.
            If sender Is RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7 Then
                ' Only option 7 drives the mirroring. If 7 loses its check because another
                ' envelope option is picked, primary option 5 is unchecked too, which can leave
                ' that group with no selection. Save then stores an empty 適用した基準 for it.
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Checked = RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Checked
            End If
            ' チェックボックス制御
            InitControlEnabled(DirectCast(sender, RadioButton))
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_CheckedChanged(sender As Object, e As EventArgs) Handles _
        RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.CheckedChanged,
        RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.CheckedChanged
        Try
            ' This mirrors the envelope handler so the pair stays in step whichever side is
            ' clicked.
            If sender Is RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5 Then
                ' In the same way, unchecking option 5 unchecks envelope option 7, which can leave
                ' the envelope group with nothing selected.
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Checked = RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Checked
            End If
            ' チェックボックス制御
            InitControlEnabled(DirectCast(sender, RadioButton))
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Changing the combo only re-runs the enabled-state logic. Its value is read later by
    ''' Save_建築物に関する事項.
    ''' </summary>
    Private Sub ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.SelectedIndexChanged
        ' Nothing is passed because no radio button started this change.
        Try
            ' チェックボックス制御
            InitControlEnabled(Nothing)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

#End Region


End Class
