Imports GrapeCity.ActiveReports

''' <summary>
''' Edits the first page of a plan application through one shared entity. The constructor fills a
''' cover-page form and an other-applicants form from it, and form values are copied back whenever
''' either tab is left or a preview is requested. The cover form's applicant subform raises two
''' events: one fills the applicant fields from the second page's owner data, the other switches to
''' the other-applicants tab. For a preview, the host is given GetReport, which picks a first-page
''' report by category and application type and fills it from an XML file.
''' </summary>
Public Class 申請書作成画面_計画書_第一面

    '計画書のEntity
    Private _申請書_計画書 As Entity.申請書_計画書
    ''' <summary>
    ''' All handlers read and write through this property, while GetReport reads the backing field,
    ''' so both always see the same entity object.
    ''' </summary>
    Public Property 申請書_計画書 As Entity.申請書_計画書
        Get
            Return _申請書_計画書
        End Get
        Set(value As Entity.申請書_計画書)
            _申請書_計画書 = value
        End Set
    End Property

    ''' <summary>
    ''' The host sets this handler and receives a function that builds the first-page preview from
    ''' an XML file path.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, Document.SectionDocument))

    Public Sub New()
        MyClass.New(New Entity.申請書_計画書)
    End Sub


    ''' <summary>
    ''' Handlers are attached before the forms are filled, and the other-applicants form receives
    ''' the whole entity before its list is set.
    ''' </summary>
    Public Sub New(ByVal entity As Entity.申請書_計画書)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        申請書_計画書 = entity


        'イベントのハンドリング
        AddHandler Me.入力フォーム_表紙.入力フォーム_申請者.Event_建築主の内容を一括反映, AddressOf Event_建築主の内容を一括反映
        AddHandler Me.入力フォーム_表紙.入力フォーム_申請者.Event_その他の申請者を入力, AddressOf Event_その他の申請者を入力
        '入力フォームの初期値設定
        Me.入力フォーム_表紙.SetValues(申請書_計画書, 申請書_計画書.計画書.第一面)
        Me.入力フォーム_その他の申請者.申請書 = 申請書_計画書
        Me.入力フォーム_その他の申請者.SetValues(申請書_計画書.計画書.第一面.その他の申請者)


        '申請書の種別が、通知書系ならラベル変更
        If 申請書_計画書.判定区分 = JALMETRO.Entity.申請書_計画書.判定区分_通知書 AndAlso 申請書_計画書.申請書種別 <> JALMETRO.Entity.申請書_計画書.申請書種別_軽微変更該当証明申請書 Then
            ' Reached only for the notification category when the type is not the minor-change
            ' certificate; such a certificate, and every plan-category application, gets the
            ' submitter-or-applicant label instead.
            TabPage_その他の申請者.Text = "その他の通知者官職"
            入力フォーム_その他の申請者.FormName = "その他の通知者官職"
        Else
            TabPage_その他の申請者.Text = "その他の提出者又は申請者"
            入力フォーム_その他の申請者.FormName = "その他の提出者又は申請者"
        End If

    End Sub

    Private Sub 申請書作成画面_計画書_第一面_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Focus starts on the application date.
            Me.ActiveControl = 入力フォーム_表紙.JapaneseCalendarControl_申請日.CalendarJpTextBox

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Event_建築主の内容を一括反映()

        ' The current applicant is replaced by a new object built from the second-page owner,
        ' discarding what was typed, and it is then pushed into the form so screen and entity
        ' match.
        Dim tmpEntity As New Entity.申請者
        ' The address parts are joined with no separator.
        tmpEntity.住所 = 申請書_計画書.計画書.第二面.建築主.住所_都道府県 & _
                        申請書_計画書.計画書.第二面.建築主.住所_市区郡 & _
                        申請書_計画書.計画書.第二面.建築主.住所_区町村 & _
                        申請書_計画書.計画書.第二面.建築主.住所_番地
        tmpEntity.会社名 = 申請書_計画書.計画書.第二面.建築主.会社名
        tmpEntity.氏名 = 申請書_計画書.計画書.第二面.建築主.氏名
        申請書_計画書.計画書.第一面.申請者 = tmpEntity
        Me.入力フォーム_表紙.入力フォーム_申請者.SetValues(tmpEntity)

        Dim その他の申請者List As New List(Of Entity.申請者)
        Dim count As Integer = 1
        ' Only other owners numbered 2 to 6 are copied, renumbered from 1, so at most five
        ' applicants fill slots 1 to 5. Owners without a number or outside that range are dropped.
        ' Example: owners numbered 2, 3 and 7 become applicants 1 and 2.
        For Each 建築主 As Entity.建築主 In 申請書_計画書.計画書.第二面.その他の建築主.Where(Function(p) p.番号.HasValue AndAlso p.番号.Value >= 2 AndAlso p.番号.Value <= 6)
            Dim その他の申請者 As New Entity.申請者
            その他の申請者.番号 = count
            その他の申請者.住所 = 建築主.住所_都道府県 & _
                            建築主.住所_市区郡 & _
                            建築主.住所_区町村 & _
                            建築主.住所_番地
            その他の申請者.会社名 = 建築主.会社名
            その他の申請者.氏名 = 建築主.氏名
            その他の申請者List.Add(その他の申請者)

            ' The counter advances only for owners that passed the filter, so the new numbers have
            ' no gaps.
            count += 1
        Next
        申請書_計画書.計画書.第一面.その他の申請者 = その他の申請者List
        入力フォーム_その他の申請者.SetValues(その他の申請者List)

        'フォームリセット
        Me.入力フォーム_その他の申請者.ResetControls()
    End Sub

    Private Sub Event_その他の申請者を入力()
        ' SelectTab with a string looks the page up by its control name, so renaming the tab page
        ' breaks this jump.
        TabControl.SelectTab("TabPage_その他の申請者")
    End Sub

    Private Sub TabPage_表紙_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_表紙.Leave
        ' The cover form's GetValues replaces the whole first-page object, so the applicant list
        ' must be assigned after it or it would not be kept on the new object.
        Try
            申請書_計画書.計画書.第一面 = Me.入力フォーム_表紙.GetValues
            申請書_計画書.計画書.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の申請者_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_その他の申請者.Leave
        ' Only the list is saved here; cover values are saved when the cover tab itself is left.
        Try
            申請書_計画書.計画書.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_プレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            申請書_計画書.計画書.第一面 = Me.入力フォーム_表紙.GetValues
            申請書_計画書.計画書.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues
            ' Both forms are copied into the entity first, so the preview handler sees the current
            ' input.
            If Event_Preview IsNot Nothing Then
                Event_Preview.Invoke(AddressOf GetReport)
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    'プレビュー用のReport作成
    Private Function GetReport(ByVal filePath As String) As Document.SectionDocument
        ' The report's pages are copied into a new document named after the application type name,
        ' and that document is what the host receives.
        Dim reportDocueemnt As New GrapeCity.ActiveReports.Document.SectionDocument
        Dim report As SectionReport = Nothing
        reportDocueemnt.Name = _申請書_計画書.申請書種別名

        'Reportの選択
        If _申請書_計画書.判定区分 = Entity.申請書_計画書.判定区分_計画書 Then
            If _申請書_計画書.申請書種別 = Entity.申請書_計画書.申請書種別_計画書 Then
                report = New Reports.計画書_第1面  '計画書第一面
            ElseIf _申請書_計画書.申請書種別 = Entity.申請書_計画書.申請書種別_変更計画書 Then
                report = New Reports.変更計画書_第1面 '変更計画書第一面
            ElseIf _申請書_計画書.申請書種別 = Entity.申請書_計画書.申請書種別_軽微変更該当証明申請書 Then
                ' The minor-change certificate uses the same report in both categories.
                report = New Reports.軽微変更該当証明申請書_第1面 '軽微変更該当証明申請書第一面
            End If
        ElseIf _申請書_計画書.判定区分 = Entity.申請書_計画書.判定区分_通知書 Then
            If _申請書_計画書.申請書種別 = Entity.申請書_計画書.申請書種別_計画書 Then
                report = New Reports.計画通知書_第1面 '計画通知書第一面
            ElseIf _申請書_計画書.申請書種別 = Entity.申請書_計画書.申請書種別_変更計画書 Then
                report = New Reports.計画変更通知書_第1面 '計画変更通知書第一面
            ElseIf _申請書_計画書.申請書種別 = Entity.申請書_計画書.申請書種別_軽微変更該当証明申請書 Then
                report = New Reports.軽微変更該当証明申請書_第1面 '軽微変更該当証明申請書第一面
            End If
        End If

        'データソースの設定
        report.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第一面")
        'レポートの実行
        report.Run()

        'レポートのページを追加
        reportDocueemnt.Pages.AddRange(report.Document.Pages)

        ' The XML source selects the //計画書/第一面 node, so the file must contain that path, and the
        ' document holds only the pages of this one report.
        Return reportDocueemnt
    End Function


    Private Sub Button_クリア_Click(sender As Object, e As EventArgs) Handles Button_クリア.Click
        Try
            ' Only the other-applicants form is cleared; the entity keeps its list until a tab
            ' leave or a preview copies the cleared values back.
            Me.入力フォーム_その他の申請者.Clear()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

End Class
