' Edits the 第二面 of a 申請書_計画書 entity on a tabbed form. The constructor copies entity values into
' sub-forms and controls. Tab Leave handlers and the preview button write the control values back
' into objects reached from the same entity. Sub-forms receive delegates that let them switch tabs
' or pull values from sibling sub-forms. Preview saves first, then hands GetReport to the
' Event_Preview subscriber, which calls it with an XML file path to build the combined report.
Imports System.Xml.XPath

Public Class 申請書作成画面_計画書_第二面
 
    ''' <summary>
    ''' Shared by the constructor, every save handler and GetReport. Saves write into objects
    ''' reached from here.
    ''' </summary>
    Private _申請書_計画書 As Entity.申請書_計画書
    Public Property 申請書_計画書() As Entity.申請書_計画書
        Get
            Return _申請書_計画書
        End Get
        Set(ByVal Value As Entity.申請書_計画書)
            _申請書_計画書 = Value
        End Set
    End Property

    '編集されたエンティティをイベントとして返す
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument))

    Public Sub New()
        ' Starts from a new, empty entity so the form can open without existing data.
        Call Me.New(New Entity.申請書_計画書)
    End Sub

    Public Sub New(ByVal entity As Entity.申請書_計画書)

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        '転記元のデータをコピー
        Me.申請書_計画書 = entity
        ' Sub-forms hold these delegates and call them to switch tabs here or to read another
        ' sub-form's current values.
        Me.入力フォーム_建築主.Event_他の建築主を入力 = AddressOf Me.Event_他の建築主を入力
        Me.入力フォーム_建築主.SetValues(申請書_計画書.計画書.第二面.建築主)
        Me.入力フォーム_代理者.SetValues(申請書_計画書.計画書.第二面.代理者)
        Me.入力フォーム_設計者.Event_代理者の内容を設計者にコピー = AddressOf Me.Event_代理者の内容を設計者にコピー
        Me.入力フォーム_設計者.Event_その他の設計者を入力 = AddressOf Me.Event_その他の設計者を入力
        Me.入力フォーム_設計者.SetValues(申請書_計画書.計画書.第二面.設計者)
        ' Loads the same 判定機関_支店 list that Get判定機関 later queries by item name.
        Me.ComboBox_選択機関.SetListItems("判定機関_支店")
        ' "1" checks 申請済 and "2" checks 未申請. Any other value, including empty, leaves both
        ' unchecked, which matches what Save_建築主等の概要 writes back.
        If (申請書_計画書.計画書.第二面.確認の申請.確認の申請 = "1") Then
            Me.RadioButton_確認の申請_申請済.Checked = True
            Me.RadioButton_確認の申請_未申請.Checked = False
        ElseIf (申請書_計画書.計画書.第二面.確認の申請.確認の申請 = "2") Then
            Me.RadioButton_確認の申請_申請済.Checked = False
            Me.RadioButton_確認の申請_未申請.Checked = True
        Else
            Me.RadioButton_確認の申請_申請済.Checked = False
            Me.RadioButton_確認の申請_未申請.Checked = False
        End If
        If (申請書_計画書.計画書.第二面.確認の申請.当機関に申請 = True) Then
            '判定機関が「自機関」の場合 まず"当機関に申請"にチェック
            Me.CheckBox_当機関に申請.Checked = True
            Me.ComboBox_選択機関.Visible = True
            ' Setting Text may raise SelectedIndexChanged, which overwrites Textbox_判定機関. That
            ' textbox is assigned afterwards.
            Me.ComboBox_選択機関.Text = 申請書_計画書.計画書.第二面.確認の申請.選択機関
        Else
            '"当機関に申請"にチェックがない場合 直接記入
            Me.CheckBox_当機関に申請.Checked = False
            Me.ComboBox_選択機関.Visible = False
            Me.ComboBox_選択機関.Text = String.Empty
        End If
        ' Assigned after the radio buttons, checkbox and combo box because their change handlers
        ' clear or overwrite this textbox. Moving this line earlier would lose the stored value.
        Me.Textbox_判定機関.Text = 申請書_計画書.計画書.第二面.確認の申請.判定機関
        Me.TextBox_備考_建築物の名称.Text = 申請書_計画書.計画書.第二面.備考.建築物の名称
        Me.TextBox_備考_備考.Text = 申請書_計画書.計画書.第二面.備考.備考
        Me.入力フォーム_他の建築主.Event_代表となる建築主の内容をコピー = AddressOf Me.Event_代表となる建築主の内容をコピー
        Me.入力フォーム_他の建築主.SetValues(申請書_計画書.計画書.第二面.その他の建築主)
        Me.入力フォーム_その他の設計者.Event_代表となる設計者の内容をコピー = AddressOf Me.Event_代表となる設計者の内容をコピー
        Me.入力フォーム_その他の設計者.SetValues(申請書_計画書.計画書.第二面.その他の設計者)
    End Sub

    Private Sub 申請書作成画面_計画書_第二面_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            '最初のフォーカスを会社名フリガナにセット
            Me.ActiveControl = 入力フォーム_建築主.TextBox_会社名フリガナ
        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Event_他の建築主を入力()
        '他の建築主タブに移動
        TabControl.SelectTab("TabPage_他の建築主")
    End Sub

    Private Sub Event_その他の設計者を入力()
        'その他の設計者タブに移動
        TabControl.SelectTab("TabPage_その他の設計者")
    End Sub

    ''' <summary>
    ''' Lets the designer sub-form copy the agent's entered values without holding a reference to
    ''' the agent sub-form.
    ''' </summary>
    Private Function Event_代理者の内容を設計者にコピー() As Entity.代理者_設計者

        '代理者の値を返す
        Return 入力フォーム_代理者.GetValues

    End Function

    Private Function Event_代表となる建築主の内容をコピー() As Entity.建築主

        Return 入力フォーム_建築主.GetValues

    End Function

    Private Function Event_代表となる設計者の内容をコピー() As Entity.代理者_設計者

        '設計者の値を返す
        Return 入力フォーム_設計者.GetValues

    End Function

    ''' <summary>
    ''' Leaving the tab is the save point. Values typed here reach the entity only through this
    ''' handler or through preview.
    ''' </summary>
    Private Sub TabPage_建築主等の概要_Leave(sender As Object, e As System.EventArgs) Handles TabPage_建築主等の概要.Leave

        Try

            Call Save_建築主等の概要()

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Reads each control back into the entity and keeps 第一面's designer in step. Before-values are
    ''' taken before the sub-form values replace the designer object. A field is copied to 第一面 only
    ''' when it differs. For example, if 氏名 changes from A to B, 第一面.設計者.氏名 becomes B. If 氏名 stays
    ''' A, any separate 第一面 value is kept.
    ''' </summary>
    Private Sub Save_建築主等の概要()

        Dim entity_計画書 = 申請書_計画書.計画書
        Dim before_第二面設計者_氏名 = entity_計画書.第二面.設計者.氏名
        Dim before_第二面設計者_建築士事務所名_事務所名 = entity_計画書.第二面.設計者.建築士事務所名_事務所名

        '表示されている内容を取り込む
        entity_計画書.第二面.建築主 = Me.入力フォーム_建築主.GetValues
        entity_計画書.第二面.代理者 = Me.入力フォーム_代理者.GetValues
        entity_計画書.第二面.設計者 = Me.入力フォーム_設計者.GetValues

        '"確認の申請"を保存
        If (Me.RadioButton_確認の申請_申請済.Checked = True) Then
            entity_計画書.第二面.確認の申請.確認の申請 = "1"
        ElseIf (Me.RadioButton_確認の申請_未申請.Checked = True) Then
            entity_計画書.第二面.確認の申請.確認の申請 = "2"
        Else
            entity_計画書.第二面.確認の申請.確認の申請 = String.Empty
        End If

        '"選択機関"を保存
        If (Me.CheckBox_当機関に申請.Enabled = True) Then
            If (Me.CheckBox_当機関に申請.Checked = True) Then
                '"当機関に申請"にチェックされている場合のみ"選択機関"を保存する
                entity_計画書.第二面.確認の申請.当機関に申請 = True
                entity_計画書.第二面.確認の申請.選択機関 = Me.ComboBox_選択機関.Text
            Else
                entity_計画書.第二面.確認の申請.当機関に申請 = False
                entity_計画書.第二面.確認の申請.選択機関 = String.Empty
            End If
        Else
            entity_計画書.第二面.確認の申請.当機関に申請 = Nothing
            entity_計画書.第二面.確認の申請.選択機関 = String.Empty
        End If

        '".判定機関"を保存
        entity_計画書.第二面.確認の申請.判定機関 = Me.Textbox_判定機関.Text

        '"備考"を保存
        entity_計画書.第二面.備考.建築物の名称 = Me.TextBox_備考_建築物の名称.Text
        entity_計画書.第二面.備考.備考 = Me.TextBox_備考_備考.Text

        '第二面.設計者が変更されている場合は第一面を設定しなおす
        If (entity_計画書.第二面.設計者.建築士事務所名_事務所名 <> before_第二面設計者_建築士事務所名_事務所名) Then
            '取得した値を、再度第一面にも設定する
            entity_計画書.第一面.設計者.建築士事務所名_事務所名 = entity_計画書.第二面.設計者.建築士事務所名_事務所名
        End If

        If (entity_計画書.第二面.設計者.氏名 <> before_第二面設計者_氏名) Then
            '取得した値を、再度第一面にも設定する
            entity_計画書.第一面.設計者.氏名 = entity_計画書.第二面.設計者.氏名
        End If

        ' Clears only the local variable. The entity keeps the assigned values.
        entity_計画書 = Nothing

    End Sub

    ''' <summary>
    ''' Other builders are saved only here or when preview is pressed. The overview tab's save does
    ''' not touch them.
    ''' </summary>
    Private Sub TabPage_他の建築主_Leave(sender As Object, e As System.EventArgs) Handles TabPage_他の建築主.Leave
        Try

            '他の建築主の値を保存
            申請書_計画書.計画書.第二面.その他の建築主 = Me.入力フォーム_他の建築主.GetValues

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    Private Sub TabPage_その他の設計者_Leave(sender As Object, e As System.EventArgs) Handles TabPage_その他の設計者.Leave
        Try

            'その他の設計者の値を保存
            申請書_計画書.計画書.第二面.その他の設計者 = Me.入力フォーム_その他の設計者.GetValues

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the overview tab first so the entity is current before the subscriber calls GetReport.
    ''' </summary>
    Private Sub Button_プレビュー_Click(sender As System.Object, e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            'プレビュー
            Call Save_建築主等の概要()
            If Event_Preview IsNot Nothing Then
                Event_Preview.Invoke(AddressOf GetReport)
            End If

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one document by running the 第2面 report against the XML at filePath and appending
    ''' annex pages. Whether an annex is added depends on counts in the in-memory entity, not on the
    ''' file's contents.
    ''' </summary>
    Private Function GetReport(ByVal filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument

        Dim report As New GrapeCity.ActiveReports.Document.SectionDocument

        report.Name = _申請書_計画書.申請書種別名

        Dim r_1 As Reports.計画書_第2面
        r_1 = New Reports.計画書_第2面
        r_1.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第二面")
        r_1.Run()


        report.Pages.AddRange(r_1.Document.Pages)

        'その他の建築主に記載が存在する場合 別紙を追加
        If ((申請書_計画書.計画書.第二面.その他の建築主.Count > 0)) Then

            ' Added when at least one other builder is entered. Its rows come from the file's 建築主
            ' nodes.
            Dim r_その他の建築主 As Reports.計画書_別紙_他の建築主
            r_その他の建築主 = New Reports.計画書_別紙_他の建築主
            r_その他の建築主.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第二面/その他の建築主/建築主")
            r_その他の建築主.Run()

            report.Pages.AddRange(r_その他の建築主.Document.Pages)

        End If

        'その他の設計者に記載が存在する場合 別紙を追加
        If ((申請書_計画書.計画書.第二面.その他の設計者.Count > 3)) Then

            ' Added only for more than three other designers. With 3 there is no annex, and with 4
            ' there is one.
            Dim r_その他の設計者 As Reports.計画書_別紙_その他の設計者
            r_その他の設計者 = New Reports.計画書_別紙_その他の設計者
            r_その他の設計者.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第二面/その他の設計者/設計者")
            r_その他の設計者.Run()

            report.Pages.AddRange(r_その他の設計者.Document.Pages)

        End If

        Return report

    End Function


    ''' <summary>
    ''' Shares its logic with the 未申請 handler. Unchecking both disables 判定機関 entry and clears its
    ''' text.
    ''' </summary>
    Private Sub RadioButton_確認の申請_申請済_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_確認の申請_申請済.CheckedChanged
        Try

            '確認の申請がない場合は判定機関へ入力は不可
            If RadioButton_確認の申請_申請済.Checked OrElse RadioButton_確認の申請_未申請.Checked Then
                Me.CheckBox_当機関に申請.Enabled = True
                Me.Textbox_判定機関.Enabled = True
            Else
                Me.CheckBox_当機関に申請.Enabled = False
                Me.Textbox_判定機関.Enabled = False
                Me.Textbox_判定機関.Text = String.Empty
            End If

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub RadioButton_確認の申請_未申請_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_確認の申請_未申請.CheckedChanged
        Try

            '確認の申請がない場合は判定機関へ入力は不可
            If RadioButton_確認の申請_申請済.Checked OrElse RadioButton_確認の申請_未申請.Checked Then
                Me.CheckBox_当機関に申請.Enabled = True
                Me.Textbox_判定機関.Enabled = True
            Else
                Me.CheckBox_当機関に申請.Enabled = False
                Me.Textbox_判定機関.Enabled = False
                Me.Textbox_判定機関.Text = String.Empty
            End If

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Either toggle clears both the combo box and 判定機関. Whatever was typed is discarded, and the
    ''' combo box is shown only while checked.
    ''' </summary>
    Private Sub CheckBox_当機関に申請_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_当機関に申請.CheckedChanged
        Try

            'チェックを付けた場合は対象機関を選択 記入初期化
            'チェックを消した場合は対象機関は記入しない
            If (Me.CheckBox_当機関に申請.Checked = True) Then
                Me.ComboBox_選択機関.Visible = True
                Me.ComboBox_選択機関.Text = String.Empty
                Me.Textbox_判定機関.Text = String.Empty
            Else
                Me.ComboBox_選択機関.Visible = False
                Me.ComboBox_選択機関.Text = String.Empty
                Me.Textbox_判定機関.Text = String.Empty
            End If

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces 判定機関 with the text built from the chosen item. An empty selection yields an empty
    ''' string.
    ''' </summary>
    Private Sub ComboBox_選択機関_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_選択機関.SelectedIndexChanged
        Try

            '機関名が選択された場合は住所およびその機関の機関名を取得
            Me.Textbox_判定機関.Text = Me.Get判定機関()

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the Item whose Name attribute equals the combo text under 判定機関_支店 in the list file and
    ''' reads its Address attribute. Returns empty when the selection or the address is empty.
    ''' </summary>
    Private Function Get判定機関() As String
        Dim selectText As String = ComboBox_選択機関.Text
        If (String.IsNullOrEmpty(selectText)) Then
            Return String.Empty
        End If

        '住所を取得
        Dim val_住所 As String = System.Xml.Linq.XElement.Load(AppSettings.GetFilePath_選択リスト()).XPathSelectElement(String.Format("./判定機関_支店/Item[@Name='{0}']", selectText)).Attribute("Address").Value
        If (String.IsNullOrEmpty(val_住所)) Then
            Return String.Empty
        End If

        ' The agency name comes from a 検査機関 built only from its own file path. Only the address
        ' part varies with the selection.
        Dim o検査機関 As New Entity.検査機関(AppSettings.GetFilePath_検査機関)
        ' Joins the name and the address with a full-width space.
        Return String.Format("{0}　{1}", o検査機関.機関名, val_住所)

    End Function

End Class
