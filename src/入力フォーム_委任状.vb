''' <summary>
''' 委任状の入力フォームの定義です。
''' </summary>
Partial Public Class 入力フォーム_委任状
  Inherits MasterUserControl

#Region "公開プロパティ"
  ''' <summary>
  ''' 内部データです。
  ''' </summary>
  Public Property 委任状() As Entity.委任状
#End Region

#Region "公開メソッド"
  ''' <summary>
  ''' Writes the current control values back into the same entity object that SetValues stored and
  ''' returns that object, so SetValues must run first; otherwise 委任状 is Nothing and the With block
  ''' throws.
  ''' </summary>
  Public Function GetValues() As Entity.委任状
    With Me.委任状
      .委任する業務.計画書に関する手続きその他業務全て = Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.Checked
      .委任する業務.軽微変更該当証明申請業務 = CheckBox_委任する業務_軽微変更該当証明申請業務.Checked
      .委任する業務.その他 = Me.CheckBox_委任する業務_その他.Checked
      .委任する業務.その他_業務内容 = Me.TextBox_委任する業務_その他.Text
      .建築物の名称 = Me.TextBox_建築物の名称.Text
      .敷地の地名地番 = Me.TextBox_敷地の地名地番.Text
      .委任先.氏名 = Me.TextBox_委任先_氏名.Text
      .委任先.会社名 = Me.TextBox_委任先_会社名.Text
      .委任先.住所 = Me.TextBox_委任先_住所.Text
      .委任者.日付 = Me.JapaneseCalendarControl_委任者_日付.GetValue
      .委任者.住所 = Me.TextBox_委任者_住所.Text
      .委任者.氏名 = Me.TextBox_委任者_氏名.Text
    End With
    Return Me.委任状
  End Function

  ''' <summary>
  ''' Keeps a reference to the caller's entity rather than a new object, so a later GetValues
  ''' overwrites that same instance.
  ''' </summary>
  Public Sub SetValues(ByVal entity As Entity.委任状)
    Me.委任状 = entity
    With entity
      ' A flag that is Nothing gives False from GetValueOrDefault, so the box is checked only when
      ' the stored value is True.
      Me.CheckBox_委任する業務_計画書に関する手続きその他業務すべて.Checked = If(.委任する業務.計画書に関する手続きその他業務全て.GetValueOrDefault, .委任する業務.計画書に関する手続きその他業務全て.Value, False)
      Me.CheckBox_委任する業務_軽微変更該当証明申請業務.Checked = If(.委任する業務.軽微変更該当証明申請業務.GetValueOrDefault, .委任する業務.軽微変更該当証明申請業務.Value, False)
      ' Unchecking this box fires the CheckedChanged handler, which disables and empties the その他
      ' text box.
      Me.CheckBox_委任する業務_その他.Checked = If(.委任する業務.その他.GetValueOrDefault, .委任する業務.その他.Value, False)
      ' The text is assigned after the checkbox so the handler's clearing has already run and
      ' cannot wipe the loaded text. If the checked state did not change, the handler does not
      ' fire and the box keeps its earlier Enabled state.
      Me.TextBox_委任する業務_その他.Text = .委任する業務.その他_業務内容
      Me.TextBox_建築物の名称.Text = .建築物の名称
      Me.TextBox_敷地の地名地番.Text = .敷地の地名地番
      Me.TextBox_委任先_氏名.Text = .委任先.氏名
      Me.TextBox_委任先_会社名.Text = .委任先.会社名
      Me.TextBox_委任先_住所.Text = .委任先.住所
      Me.JapaneseCalendarControl_委任者_日付.SetValue(.委任者.日付)
      Me.TextBox_委任者_住所.Text = .委任者.住所
      Me.TextBox_委任者_氏名.Text = .委任者.氏名
    End With
  End Sub
#End Region

#Region "公開イベント"
  ''' <summary>
  ''' 申請書の建築物の名称を流し込むためのイベントです。
  ''' </summary>
  Public Event_申請書の建築物の名称をコピー As Func(Of String)
  ''' <summary>
  ''' 申請書の地名地番を流し込むためのイベントです。
  ''' </summary>
  Public Event_申請書の地名地番の内容をコピー As Func(Of String)
  ''' <summary>
  ''' 申請書の代理者の内容をコピーするイベントです。
  ''' </summary>
  Public Event_申請書の代理者の内容をコピー As Func(Of Entity.代理者_設計者)
  ''' <summary>
  ''' 申請書の建築主の内容をコピーするイベントです。
  ''' </summary>
  Public Event_申請書の建築主の内容をコピー As Func(Of Entity.建築主)
  ''' <summary>
  ''' その他の委任者を入力するイベントです。
  ''' </summary>
  Public Event_その他の委任者を入力 As Action
  ''' <summary>
  ''' 画面入力内容をクリアするイベントです
  ''' </summary>
  Public Event_クリア As Action

#End Region

#Region "コントロールイベント"
  ''' <summary>
  ''' The detail text is editable only while その他 is checked. Unchecking discards the text, so
  ''' GetValues then stores an empty string in その他_業務内容.
  ''' </summary>
  Private Sub CheckBox_委任する業務_その他_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_委任する業務_その他.CheckedChanged
    Try
      If Me.CheckBox_委任する業務_その他.Checked Then
        Me.TextBox_委任する業務_その他.Enabled = True
      Else
        Me.TextBox_委任する業務_その他.Enabled = False
        Me.TextBox_委任する業務_その他.Text = String.Empty
      End If
    Catch ex As Exception
      ErrorCatch.OnError(ex, True)
    End Try
  End Sub

  Private Sub Button_申請書の建築物の名称をコピー_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_申請書の建築物の名称をコピー.Click
    Try
      ' Each copy button reads data through a public delegate that the hosting form sets. If no
      ' delegate is set, the click does nothing.
      If Me.Event_申請書の建築物の名称をコピー IsNot Nothing Then
        Me.TextBox_建築物の名称.Text = Me.Event_申請書の建築物の名称をコピー.Invoke()
      End If
    Catch ex As Exception
      ErrorCatch.OnError(ex, True)
    End Try
  End Sub

  Private Sub Button_申請書の地名地番の内容をコピー_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_申請書の地名地番の内容をコピー.Click
    Try
      If Me.Event_申請書の地名地番の内容をコピー IsNot Nothing Then
        Me.TextBox_敷地の地名地番.Text = Me.Event_申請書の地名地番の内容をコピー.Invoke()
      End If
    Catch ex As Exception
      ErrorCatch.OnError(ex, True)
    End Try
  End Sub

  Private Sub Button_申請書の代理者の内容をコピー_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_申請書の代理者の内容をコピー.Click
    Try
      If Me.Event_申請書の代理者の内容をコピー IsNot Nothing Then
        ' If the delegate returns Nothing, reading its members throws, and the Catch below handles
        ' the exception.
        With Me.Event_申請書の代理者の内容をコピー.Invoke()
          Me.TextBox_委任先_会社名.Text = .建築士事務所名_事務所名
          Me.TextBox_委任先_氏名.Text = .氏名
          ' The four address parts are joined without separators. In VB a Nothing string counts as
          ' empty here, so a missing part is simply skipped.
          Me.TextBox_委任先_住所.Text = .所在地_都道府県 + .所在地_市区郡 + .所在地_区町村 + .所在地_番地
        End With
      End If
    Catch ex As Exception
      ErrorCatch.OnError(ex, True)
    End Try
  End Sub

  Private Sub Button_申請書の建築主の内容をコピー_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_申請書の建築主の内容をコピー.Click
    Try
      If Me.Event_申請書の建築主の内容をコピー IsNot Nothing Then
        With Me.Event_申請書の建築主の内容をコピー.Invoke()
          Me.TextBox_委任者_氏名.Text = .会社名
          ' A space is inserted only when both names are present. For example, 会社名 "A社" and 氏名 "B"
          ' give "A社 B", while a lone name gets no space.
          Me.TextBox_委任者_氏名.Text += If(Not String.IsNullOrEmpty(.氏名) AndAlso Not String.IsNullOrEmpty(.会社名), " ", String.Empty)
          Me.TextBox_委任者_氏名.Text += .氏名
          Me.TextBox_委任者_住所.Text = .住所_都道府県 + .住所_市区郡 + .住所_区町村 + .住所_番地
        End With
      End If
    Catch ex As Exception
      ErrorCatch.OnError(ex, True)
    End Try
  End Sub

  ''' <summary>
  ''' The control collects no input itself; the host's delegate decides what happens.
  ''' </summary>
  Private Sub Button_その他の委任者を入力_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_その他の委任者を入力.Click
    Try
      If Me.Event_その他の委任者を入力 IsNot Nothing Then
        Me.Event_その他の委任者を入力.Invoke()
      End If
    Catch ex As Exception
      ErrorCatch.OnError(ex, True)
    End Try
  End Sub

  Private Sub ClearButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click
    Try
      If Me.Event_クリア IsNot Nothing Then
        ' Button2 makes No the default answer. The control resets nothing on its own; clearing
        ' happens only through the host's delegate after the user answers Yes.
        If MessageBox.Show("データをクリアします。よろしいですか？", "委任状", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
          Me.Event_クリア.Invoke()
        End If
      End If
    Catch ex As Exception
      ErrorCatch.OnError(ex, True)
    End Try
  End Sub
#End Region

End Class
