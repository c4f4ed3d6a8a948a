' Binds the third sheet of a plan application (site address, building use, type of work,
' structure, energy region, areas, floor counts, scheduled dates, remarks) to the shared
' application entity and renders it as a report. The constructor fills the combo lists and loads
' the entity into the controls through SetValues. Save_建築物に関する事項 copies the controls back when the
' tab is left or a preview is requested. The building-use radio handler keeps the entity and the
' fourth sheet's copy of the use code in step, and may empty the fifth sheet after confirmation.
' The region combo handler refreshes the fourth sheet's envelope reference values from the
' selection-list XML.
Imports System.Xml.XPath

Public Class 申請書作成画面_計画書_第三面

    ' ============================================================================ '
    '   定義
    ' ============================================================================ '
#Region "定義"

    ''' <summary> 申請書エンティティ </summary>
    Private _申請書_計画書 As Entity.申請書_計画書
    ''' <summary>
    ''' The entity is shared by reference, so every save writes straight into the object the caller
    ''' passed in.
    ''' </summary>
    Public Property 申請書_計画書() As Entity.申請書_計画書
        Get
            Return _申請書_計画書
        End Get
        Set(ByVal value As Entity.申請書_計画書)
            _申請書_計画書 = value
        End Set
    End Property

    ''' <summary> プレビュー処理を実行するデリゲート </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument))

#End Region

    ' ============================================================================ '
    '   構築・破棄
    ' ============================================================================ '
#Region "コンストラクタ"

    Public Sub New()
        ' With no argument the form works on a fresh, empty plan entity.
        Me.New(New Entity.申請書_計画書)
    End Sub
    Public Sub New(ByVal entity As Entity.申請書_計画書)

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.申請書_計画書 = entity

        ' 郵便番号から住所を検索するボタンの設定
        ComboBox_地名地番_都道府県.SetListItems("都道府県")
        ' Tells the address-search button which postal-code box it reads and which prefecture and
        ' address fields it works with.
        Me.Button_地名地番_住所検索.LinkPostTextBox = Me.TextBox_地名地番_郵便番号
        Me.Button_地名地番_住所検索.LinkComboBox = Me.ComboBox_地名地番_都道府県
        Me.Button_地名地番_住所検索.LinkTextBox2 = Me.TextBox_地名地番_市区郡
        Me.Button_地名地番_住所検索.LinkTextBox3 = Me.TextBox_地名地番_区町村

        ' コンボボックスの設定
        ComboBox_構造_主要.SetListItems("建築物_構造")
        ' The combo lists are filled before SetValues, so the loaded text can match an existing
        ' list item.
        ComboBox_構造_一部.SetListItems("建築物_構造")
        ComboBox_該当する地域の区分.SetListItems("省エネ地域区分")

        ' 値設定
        SetValues(Me.申請書_計画書.計画書)
    End Sub

#End Region

    ' ============================================================================ '
    '   画面イベント
    ' ============================================================================ '
#Region "画面イベント"

    ''' <summary>
    ''' Load時処理
    ''' </summary>
    Private Sub 申請書作成画面_計画書_第三面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' フォーカス設定
            Me.ActiveControl = Me.TextBox_地名地番_郵便番号

        Catch ex As Exception
            ' Any exception in the handlers is routed to ErrorCatch.OnError instead of escaping
            ' the event.
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' エンティティの値を画面に設定する
    ''' </summary>
    ''' <param name="entity"></param>
    ''' <remarks></remarks>
    Private Sub SetValues(ByVal entity As Entity.計画書)
        ' 第三面
        Me.TextBox_地名地番_郵便番号.Text = entity.第三面.地名地番.郵便番号
        Me.ComboBox_地名地番_都道府県.Text = entity.第三面.地名地番.都道府県
        Me.TextBox_地名地番_市区郡.Text = entity.第三面.地名地番.市区郡
        Me.TextBox_地名地番_区町村.Text = entity.第三面.地名地番.区町村
        Me.TextBox_地名地番_番地.Text = entity.第三面.地名地番.番地

        ' All four buttons are cleared first, so a stored code outside 1–4, or an empty one,
        ' leaves no use selected. Setting Checked raises the CheckedChanged handler below, which
        ' writes the same code back into the entity.
        Me.RadioButton_建築物の用途_非住宅建築物.Checked = False
        Me.RadioButton_建築物の用途_複合建築物.Checked = False
        Me.RadioButton_建築物の用途_一戸建ての住宅.Checked = False
        Me.RadioButton_建築物の用途_共同住宅等.Checked = False
        Select Case entity.第三面.建築物の用途
            Case "1" : Me.RadioButton_建築物の用途_非住宅建築物.Checked = True
            Case "2" : Me.RadioButton_建築物の用途_複合建築物.Checked = True
            Case "3" : Me.RadioButton_建築物の用途_一戸建ての住宅.Checked = True
            Case "4" : Me.RadioButton_建築物の用途_共同住宅等.Checked = True
        End Select

        ' Same pattern as the use buttons: codes 1, 2 and 3 map to new construction, extension and
        ' rebuilding, and any other value leaves all three unchecked.
        Me.RadioButton_工事種別_新築.Checked = False
        Me.RadioButton_工事種別_増築.Checked = False
        Me.RadioButton_工事種別_改築.Checked = False
        Select Case entity.第三面.工事種別
            Case "1" : Me.RadioButton_工事種別_新築.Checked = True
            Case "2" : Me.RadioButton_工事種別_増築.Checked = True
            Case "3" : Me.RadioButton_工事種別_改築.Checked = True
        End Select

        Me.ComboBox_構造_主要.Text = entity.第三面.構造.主要
        Me.ComboBox_構造_一部.Text = entity.第三面.構造.一部

        Me.ComboBox_該当する地域の区分.Text = entity.第三面.該当する地域の区分
        Me.TextBox_建築面積.DecimalValue = entity.第三面.建築面積
        Me.TextBox_延べ面積.DecimalValue = entity.第三面.延べ面積

        Me.TextBox_敷地面積.DecimalValue = entity.第三面.敷地面積
        Me.TextBox_建築物の階数_地上.IntegerValue = entity.第三面.建築物の階数.地上
        Me.TextBox_建築物の階数_地下.IntegerValue = entity.第三面.建築物の階数.地下

        Me.JapaneseCalendarControl_工事着手予定年月日.SetValue(entity.第三面.工事着手予定年月日)
        Me.JapaneseCalendarControl_工事完了予定年月日.SetValue(entity.第三面.工事完了予定年月日)
        Me.TextBox_備考.Text = entity.第三面.備考
    End Sub

    ''' <summary>
    ''' タブを離れる時処理
    ''' </summary>
    Private Sub TabPage_建築物に関する事項_Leave(sender As Object, e As EventArgs) Handles TabPage_建築物に関する事項.Leave
        ' Leaving the tab commits the on-screen values, so other tabs and sheets see the current
        ' third-sheet data.
        Try
            ' 第三面に入力された値でエンティティを更新
            Save_建築物に関する事項()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 建築物に関する事項の値をEntityにセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Save_建築物に関する事項()
        ' 数が多いので、ショートカット用に一時変数を使用する
        Dim p3 As Entity.計画書_第三面 = Me.申請書_計画書.計画書.第三面

        ' 建築物に関する事項_第3面
        p3.地名地番.郵便番号 = Me.TextBox_地名地番_郵便番号.Text
        p3.地名地番.都道府県 = Me.ComboBox_地名地番_都道府県.Text
        p3.地名地番.市区郡 = Me.TextBox_地名地番_市区郡.Text
        p3.地名地番.区町村 = Me.TextBox_地名地番_区町村.Text
        p3.地名地番.番地 = Me.TextBox_地名地番_番地.Text

        ' 建築物の用途
        If Me.RadioButton_建築物の用途_非住宅建築物.Checked Then
            p3.建築物の用途 = "1"
        ElseIf Me.RadioButton_建築物の用途_複合建築物.Checked Then
            p3.建築物の用途 = "2"
        ElseIf Me.RadioButton_建築物の用途_一戸建ての住宅.Checked Then
            p3.建築物の用途 = "3"
        ElseIf Me.RadioButton_建築物の用途_共同住宅等.Checked Then
            p3.建築物の用途 = "4"
        Else
            ' No use selected stores an empty code, and the same code is then mirrored into the
            ' fourth sheet's energy-performance section.
            p3.建築物の用途 = String.Empty
        End If

        ' 第四面にも建築物の用途に同じ値をセット
        申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.建築物の用途 = p3.建築物の用途

        ' 工事種別
        If Me.RadioButton_工事種別_新築.Checked Then
            p3.工事種別 = "1"
        ElseIf Me.RadioButton_工事種別_増築.Checked Then
            p3.工事種別 = "2"
        ElseIf Me.RadioButton_工事種別_改築.Checked Then
            p3.工事種別 = "3"
        Else
            ' An empty code means no type of work was chosen, matching how SetValues shows an
            ' unknown code.
            p3.工事種別 = String.Empty
        End If

        ' 構造
        p3.構造.主要 = Me.ComboBox_構造_主要.Text
        p3.構造.一部 = Me.ComboBox_構造_一部.Text

        ' 該当する地域の区分
        p3.該当する地域の区分 = Me.ComboBox_該当する地域の区分.Text

        ' 建築物の階数
        p3.建築物の階数.地上 = Me.TextBox_建築物の階数_地上.IntegerValue
        p3.建築物の階数.地下 = Me.TextBox_建築物の階数_地下.IntegerValue

        ' 延べ面積
        p3.延べ面積 = Me.TextBox_延べ面積.DecimalValue
        ' 建築面積
        p3.建築面積 = Me.TextBox_建築面積.DecimalValue
        ' 敷地面積
        p3.敷地面積 = Me.TextBox_敷地面積.DecimalValue
        '工事着手完了予定年月日
        p3.工事着手予定年月日 = Me.JapaneseCalendarControl_工事着手予定年月日.GetValue()
        p3.工事完了予定年月日 = Me.JapaneseCalendarControl_工事完了予定年月日.GetValue()
        ' 備考
        p3.備考 = Me.TextBox_備考.Text
    End Sub

    ''' <summary>
    ''' プレビュー処理
    ''' </summary>
    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            ' Saving first makes the entity hold the current screen values before the preview
            ' handler is handed GetReport.
            Save_建築物に関する事項()

            ' プレビュー処理を実行するデリゲートにレポート作成処理を渡す
            If Not Me.Event_Preview Is Nothing Then
                ' The form does not build the preview itself; it passes GetReport to whoever set
                ' Event_Preview, and that code supplies the file path.
                Me.Event_Preview(AddressOf GetReport)
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' レポート作成
    ''' </summary>
    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        ' The returned document is named after the entity's application type name, and pages from
        ' the report run are copied into it.
        Dim document = New GrapeCity.ActiveReports.Document.SectionDocument With {.Name = _申請書_計画書.申請書種別名}

        Dim report = New Reports.計画書_第3面
        ' The report reads only the 第三面 element under 計画書 from the XML file at filePath.
        report.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第三面")
        report.Run()
        document.Pages.AddRange(report.Document.Pages)

        Return document
    End Function

    ''' <summary>
    ''' 換地の場合ラベル押下時の動作
    ''' </summary>
    Private Sub LinkLabel_換地の場合_Click(sender As Object, e As EventArgs) Handles LinkLabel_換地の場合.Click
        ' Shows fixed guidance on how to enter temporary land-readjustment lot numbers, with the
        ' dialog owned by this form.
        Try
            メッセージポップアップダイアログ.GetInstance().ShowMessage(
                "仮換地の場合（土地区画整理事業地内等）は、底地番（建築場所の地名地番）、仮換地、従前地番の順に入力してください。（仮換地以降は番地欄に入力してください。）" & vbCrLf &
                "※従前地番については分かる範囲で結構ですが、特定行政庁により記載を求める場合があります。" & vbCrLf &
                "※特定行政庁により記載内容に指示等がある場合はその内容としてください。" & vbCrLf &
                vbCrLf &
                "例：東京都港区赤坂1丁目の一部（仮換地：赤坂北土地区画整備事業1街区1番地、従前地番：東京都港区赤坂2丁目1番）",
                Me
            )

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 建築物の用途 選択時処理
    ''' </summary>
    Private Sub RadioButton_建築物の用途_CheckedChanged(sender As Object, e As EventArgs) _
        Handles RadioButton_建築物の用途_非住宅建築物.CheckedChanged _
                , RadioButton_建築物の用途_複合建築物.CheckedChanged _
                , RadioButton_建築物の用途_一戸建ての住宅.CheckedChanged _
                , RadioButton_建築物の用途_共同住宅等.CheckedChanged
        ' The entity still holds the previously selected code here, because it is only updated
        ' further down. The dialog can therefore appear only when the fifth sheet has rows and the
        ' old use was 2 or 4 (or empty), and the new selection is 1 or 3.
        Try
            '第五面に入力された値がある場合、パネル切り替えによっては第五面の内容をクリア
            If Me._申請書_計画書.計画書.第五面.Count > 0 AndAlso
                    Me._申請書_計画書.計画書.第三面.建築物の用途 <> "1" AndAlso _
                    Me._申請書_計画書.計画書.第三面.建築物の用途 <> "3" Then
                If RadioButton_建築物の用途_非住宅建築物.Checked OrElse
                    RadioButton_建築物の用途_一戸建ての住宅.Checked Then

                    ' 第五面をクリアすることの確認
                    Dim ret As DialogResult =
                            MessageBox.Show("「非住宅建築物」または「一戸建ての住宅」を選択した場合、第五面に入力した内容はクリアされます。よろしいですか？",
                                            Me._申請書_計画書.基本情報.申請書種別名,
                                            MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    ' はいを選択した場合は第五面をクリアする
                    If ret = Windows.Forms.DialogResult.Yes Then
                        ' Replaces the fifth sheet with a new empty list rather than clearing the
                        ' existing one.
                        Me._申請書_計画書.計画書.第五面 = New List(Of Entity.計画書_住戸に関する事項)

                    Else
                        ' いいえを選択した場合は前回の選択に戻す（イベントが発生するため、2回目の通過時は番号が同じため値は変わらない）
                        Select Case Me._申請書_計画書.計画書.第三面.建築物の用途
                            ' Restoring the old button raises this handler again. By then the
                            ' stored code is unchanged and neither use 1 nor use 3 is checked, so
                            ' the dialog does not reopen and the same code is rewritten.
                            Case "2" : Me.RadioButton_建築物の用途_複合建築物.Checked = True
                            Case "4" : Me.RadioButton_建築物の用途_共同住宅等.Checked = True
                            ' With no earlier use recorded, there is nothing to return to, so all
                            ' four buttons are cleared.
                            Case Else
                                Me.RadioButton_建築物の用途_非住宅建築物.Checked = False
                                Me.RadioButton_建築物の用途_一戸建ての住宅.Checked = False
                                Me.RadioButton_建築物の用途_共同住宅等.Checked = False
                                Me.RadioButton_建築物の用途_複合建築物.Checked = False
                        End Select
                        ' Returning skips the update below, so a declined change leaves the entity
                        ' and the fourth sheet's copy untouched.
                        Return
                    End If
                End If
            End If

            ' 建築物の用途
            If Me.RadioButton_建築物の用途_非住宅建築物.Checked Then
                ' Same 1–4 coding as Save_建築物に関する事項, so an immediate save and a later save agree.
                Me._申請書_計画書.計画書.第三面.建築物の用途 = "1"
            ElseIf Me.RadioButton_建築物の用途_複合建築物.Checked Then
                Me._申請書_計画書.計画書.第三面.建築物の用途 = "2"
            ElseIf Me.RadioButton_建築物の用途_一戸建ての住宅.Checked Then
                Me._申請書_計画書.計画書.第三面.建築物の用途 = "3"
            ElseIf Me.RadioButton_建築物の用途_共同住宅等.Checked Then
                Me._申請書_計画書.計画書.第三面.建築物の用途 = "4"
            Else
                Me._申請書_計画書.計画書.第三面.建築物の用途 = String.Empty
            End If
            ' 第四面にも建築物の用途に同じ値をセット
            Me.申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.建築物の用途 = Me._申請書_計画書.計画書.第三面.建築物の用途

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 該当する地域の区分 選択時処理
    ''' </summary>
    Private Sub ComboBox_該当する地域の区分_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_該当する地域の区分.SelectedIndexChanged
        ' Reference values are refreshed only when at least one is already present on the fourth
        ' sheet. A sheet that never had them stays empty.
        Try
            '第四面の外皮基準値が入力されている場合、選択された地域区分に対応するマスタデータから自動入力
            If Me._申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_UA IsNot Nothing OrElse
                    Me._申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_HAC IsNot Nothing Then
                ' The entity properties are passed ByRef, and VB copies the results back into them
                ' after the call. An empty or unknown region therefore sets both values to
                ' Nothing.
                Get_エネルギー消費性能基準値(
                        Me.ComboBox_該当する地域の区分.Text,
                        Me._申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_UA,
                        Me._申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_HAC)
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' エネルギー消費性能基準値のマスタ値取得
    ''' </summary>
    ''' <param name="地域区分"></param>
    ''' <param name="外皮基準値_UA"></param>
    ''' <param name="外皮基準値_HAC"></param>
    ''' <remarks></remarks>
    Public Shared Sub Get_エネルギー消費性能基準値(地域区分 As String,
                                           ByRef 外皮基準値_UA As [Decimal]?, ByRef 外皮基準値_HAC As [Decimal]?)

        ' 初期化
        外皮基準値_UA = Nothing
        外皮基準値_HAC = Nothing

        ' 地域区分から取得する値なので、地域区分がない時は処理を行わない
        If String.IsNullOrEmpty(地域区分) Then Return

        ' Reads the selection-list XML and looks up the region item by its ID attribute. For
        ' example, region text 6 gives the path ./省エネ地域区分/Item[@ID=6].
        Dim element As XElement = XElement.Load(AppSettings.GetFilePath_選択リスト()).XPathSelectElement(
                String.Format("./省エネ地域区分/Item[@ID={0}]", 地域区分))
        ' 地域区分のマスタデータが取得できない時は処理を行わない
        If element Is Nothing Then Return

        ' Both attributes are read from the matched item. An empty attribute leaves its output as
        ' Nothing from the reset above.
        Dim str_外皮基準値_UA As String = element.Attribute("外皮基準値_UA").Value
        Dim str_外皮基準値_HAC As String = element.Attribute("外皮基準値_HAC").Value
        If Not String.IsNullOrEmpty(str_外皮基準値_UA) Then
            外皮基準値_UA = Convert.ToDecimal(str_外皮基準値_UA)
        End If
        ' Each value is converted on its own, so an item may supply one reference value without
        ' the other.
        If Not String.IsNullOrEmpty(str_外皮基準値_HAC) Then
            外皮基準値_HAC = Convert.ToDecimal(str_外皮基準値_HAC)
        End If
    End Sub

#End Region

End Class
