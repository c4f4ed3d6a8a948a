''' <summary>
''' A user control that edits the 委任状 of the 申請書 entity it is given, across two tabs: the main form
''' and the その他の委任者 list. The constructor loads both forms from the entity and connects the main
''' form's callbacks. Each tab writes its values back to the entity when it is left. A button
''' refills the list from builders supplied by the host, and preview hands the host a report
''' builder.
''' </summary>
Public Class 申請書作成画面_委任状
    Inherits MasterUserControl

    ''' <summary>申請書</summary>
    Public Property 申請書() As Entity.申請書

    Public Sub New(ByVal entity As Entity.申請書)
        InitializeComponent()

        Me.申請書 = entity

        ' The child form calls these delegate fields for its clear and "その他の委任者を入力" actions, so
        ' they are assigned before either form is populated.
        Me.入力フォーム_委任状.Event_クリア = AddressOf Event_クリア
        Me.入力フォーム_委任状.Event_その他の委任者を入力 = AddressOf Event_その他の委任者を入力
        Me.入力フォーム_委任状.SetValues(Me.申請書.委任状)
        Me.入力フォーム_その他の委任者.SetValues(Me.申請書.委任状.その他の委任者)
    End Sub

    Private Sub 申請書作成画面_委任状_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '最初の入力項目にフォーカス
            Me.ActiveControl = Me.入力フォーム_委任状.CheckBox_委任する業務_計画書に関する手続きその他業務すべて
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    Private Sub Event_クリア()
        ' A fresh Entity.委任状 replaces the old object, so other code still holding the old instance
        ' keeps the old values; both forms are then reloaded from the new one.
        Me.申請書.委任状 = New Entity.委任状
        Me.入力フォーム_委任状.SetValues(Me.申請書.委任状)
        Me.入力フォーム_その他の委任者.SetValues(Me.申請書.委任状.その他の委任者)
        Me.入力フォーム_その他の委任者.ResetControls()
        MessageBox.Show("データをクリアしました。", "委任状", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Me.入力フォーム_委任状.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.Focus()
    End Sub

    Private Sub Event_その他の委任者を入力()
        ' The tab is selected by its Name string, so renaming the tab page must keep this key in
        ' step.
        Me.TabControl.SelectTab("TabPage_その他の委任者")
    End Sub

    Private Sub TabPage_委任状_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_委任状.Leave
        Try
            ' Values reach the entity only on Leave, so any path that reads the entity first must
            ' call GetValues itself, as preview does.
            Me.申請書.委任状 = Me.入力フォーム_委任状.GetValues()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の委任者_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_その他の委任者.Leave
        Try
            Me.申請書.委任状.その他の委任者 = Me.入力フォーム_その他の委任者.GetValues()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Public Event_申請書の建築主の内容を一括反映 As Func(Of List(Of Entity.建築主))
    Private Sub Button_申請書の建築主の内容を一括反映_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_申請書の他の建築主等の内容を一括反映.Click
        Try
            ' If the host never set the delegate, the button does nothing.
            If Me.Event_申請書の建築主の内容を一括反映 Is Nothing = False Then
                Dim list As List(Of Entity.建築主) = Me.Event_申請書の建築主の内容を一括反映.Invoke

                Dim result As New List(Of Entity.委任状_委任者)

                ' Numbering starts at 2 and advances only for kept rows; for three builders where
                ' the second yields an empty row, the numbers are 2 and 3.
                Dim index As Integer = 2
                For Each kensetsuNushi As Entity.建築主 In list
                    Dim inin1 = New Entity.委任状_委任者 With {
                        .番号 = index,
                        .氏名 = kensetsuNushi.会社名
                    }

                    ' The space is added only when both parts exist: 会社名 "A社" and 氏名 "山田" give "A社
                    ' 山田", while either alone gives no space.
                    inin1.氏名 &= If(String.IsNullOrEmpty(kensetsuNushi.氏名) = False AndAlso String.IsNullOrEmpty(kensetsuNushi.会社名) = False, " ", String.Empty)
                    inin1.氏名 &= kensetsuNushi.氏名
                    inin1.住所 = kensetsuNushi.住所_都道府県 & kensetsuNushi.住所_市区郡 & kensetsuNushi.住所_区町村 & kensetsuNushi.住所_番地
                    If inin1.IsEmpty = False Then
                        result.Add(inin1)
                        index += 1
                    End If
                Next

                ' Rows already in the form keep their entered 日付 when their 番号 matches a new row;
                ' the filter guarantees FirstOrDefault finds that row.
                Dim tmpList As IEnumerable(Of Entity.委任状_委任者) = Me.入力フォーム_その他の委任者.GetValues.Where(Function(x) result.Select(Function(p) p.番号).Contains(x.番号))
                For Each t In tmpList
                    Dim inin = t
                    result.FirstOrDefault(Function(x) x.番号.Value = inin.番号.Value).日付 = inin.日付
                Next
                ' Only the form is replaced here; the entity list changes when the tab is left.
                Me.入力フォーム_その他の委任者.SetValues(result)
                Me.入力フォーム_その他の委任者.ResetControls()
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument))
    Private Sub Button_プレビュー_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            Me.申請書.委任状 = Me.入力フォーム_委任状.GetValues()

            If Me.Event_Preview Is Nothing = False Then
                ' The host receives GetReport as a callback and supplies the XML file path it
                ' reads.
                Me.Event_Preview.Invoke(AddressOf GetReport)
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Function GetReport(ByVal filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        Dim reportDocument As GrapeCity.ActiveReports.Document.SectionDocument = New GrapeCity.ActiveReports.Document.SectionDocument
        reportDocument.Name = "委任状"

        Dim report1 As New Reports.委任状
        report1.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//委任状")
        report1.Run()
        reportDocument.Pages.AddRange(report1.Document.Pages)


        ' The attachment pages are added only for more than two other delegators, and that count
        ' comes from the entity rather than the XML file.
        If Me.申請書.委任状.その他の委任者.Count > 2 Then
            Dim report2 As New Reports.委任状_別紙_委任者
            report2.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//委任状/その他の委任者/委任者")
            report2.Run()
            reportDocument.Pages.AddRange(report2.Document.Pages)
        End If

        Return reportDocument
    End Function
End Class
