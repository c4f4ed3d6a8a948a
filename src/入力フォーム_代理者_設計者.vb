''' <summary>
''' Edits one agent or designer record, copying control text into and out of an Entity.代理者_設計者
''' through GetValues and SetValues. The 種別 property picks the mode and reshapes the layout; in 代理者
''' mode both transfer methods skip the qualification, office registration and design document
''' fields. The buttons open master lookup and registration dialogs, or call delegates the host
''' assigns to copy data from elsewhere. When the focus leaves the form, and before registration,
''' ResetTextControl clears every listed field if all visible fields are empty.
''' </summary>
Public Class 入力フォーム_代理者_設計者
    Inherits 入力フォーム_代理者_設計者_Base

    ''' <summary>
    ''' No control shows this number; GetValues carries it into the entity, and the copy handlers
    ''' stamp it onto copied entities.
    ''' </summary>
    Public Property 番号 As Integer?

    Public Overrides Function GetValues() As Entity.代理者_設計者
        Dim ReturnEntity = New Entity.代理者_設計者
        With ReturnEntity
            .番号 = Me.番号
            .氏名 = TextBox_氏名.Text
            .建築士事務所名_事務所名 = TextBox_建築士事務所名_事務所名.Text
            .郵便番号 = TextBox_郵便番号.Text
            .所在地_都道府県 = ComboBox_所在地_都道府県.Text
            .所在地_市区郡 = TextBox_所在地_市区郡.Text
            .所在地_区町村 = TextBox_所在地_区町村.Text
            .所在地_番地 = TextBox_所在地_番地.Text
            .電話番号 = TextBox_電話番号.Text
            ' True for both 設計者 and マスタ_代理者_設計者, so only 代理者 mode leaves these seven entity
            ' properties unassigned.
            If Me.種別 <> Enum_種別.代理者 Then
                .資格_種別 = ComboBox_資格_種別.Text
                .資格_登録先 = ComboBox_資格_登録先.Text
                .資格_登録番号 = TextBox_資格_登録番号.Text
                .建築士事務所名_種別 = ComboBox_建築士事務所名_種別.Text
                .建築士事務所名_登録先 = ComboBox_建築士事務所名_登録先.Text
                .建築士事務所名_登録番号 = TextBox_建築士事務所名_登録番号.Text
                .作成した設計図書 = TextBox_作成した設計図書.Text
            End If
        End With

        Return ReturnEntity
    End Function

    ''' <summary>
    ''' Does not read 番号. In 代理者 mode the hidden controls keep whatever text they already had.
    ''' </summary>
    Public Overrides Sub SetValues(ByVal 代理者_設計者 As Entity.代理者_設計者)
        TextBox_氏名.Text = 代理者_設計者.氏名
        TextBox_建築士事務所名_事務所名.Text = 代理者_設計者.建築士事務所名_事務所名
        TextBox_郵便番号.Text = 代理者_設計者.郵便番号
        ComboBox_所在地_都道府県.Text = 代理者_設計者.所在地_都道府県
        TextBox_所在地_市区郡.Text = 代理者_設計者.所在地_市区郡
        TextBox_所在地_区町村.Text = 代理者_設計者.所在地_区町村
        TextBox_所在地_番地.Text = 代理者_設計者.所在地_番地
        TextBox_電話番号.Text = 代理者_設計者.電話番号
        If Me.種別 <> Enum_種別.代理者 Then
            ComboBox_資格_種別.Text = 代理者_設計者.資格_種別
            ComboBox_資格_登録先.Text = 代理者_設計者.資格_登録先
            TextBox_資格_登録番号.Text = 代理者_設計者.資格_登録番号
            ComboBox_建築士事務所名_種別.Text = 代理者_設計者.建築士事務所名_種別
            ComboBox_建築士事務所名_登録先.Text = 代理者_設計者.建築士事務所名_登録先
            TextBox_建築士事務所名_登録番号.Text = 代理者_設計者.建築士事務所名_登録番号
            TextBox_作成した設計図書.Text = 代理者_設計者.作成した設計図書
        End If
    End Sub

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        ComboBox_資格_種別.SetListItems("資格_種別")
        ' Each combo box loads its list by a string key, so these keys must match the names
        ' SetListItems expects.
        ComboBox_資格_登録先.SetListItems("資格_登録先")
        ComboBox_建築士事務所名_種別.SetListItems("建築士事務所名_種別")
        ComboBox_建築士事務所名_登録先.SetListItems("建築士事務所名_登録先")
        ComboBox_所在地_都道府県.SetListItems("都道府県")
        ' Both search buttons are linked to the same postal code, prefecture, city and ward
        ' controls; 番地 and 電話番号 are never filled by a search.
        Button_住所検索.LinkPostTextBox = TextBox_郵便番号
        Button_住所検索.LinkComboBox = ComboBox_所在地_都道府県
        Button_住所検索.LinkTextBox2 = TextBox_所在地_市区郡
        Button_住所検索.LinkTextBox3 = TextBox_所在地_区町村

        Button_郵便番号検索.LinkPostTextBox = TextBox_郵便番号
        Button_郵便番号検索.LinkComboBox = ComboBox_所在地_都道府県
        Button_郵便番号検索.LinkTextBox2 = TextBox_所在地_市区郡
        Button_郵便番号検索.LinkTextBox3 = TextBox_所在地_区町村


    End Sub

    Private Sub Button_参照_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_参照.Click
        Try
            Using ダイアログ = New JALMETRO.マスタ参照ダイアログ(1)
                ' Only an OK result copies the chosen record into the controls; cancelling leaves
                ' the form as it was.
                If ダイアログ.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Me.SetValues(ダイアログ.代理者_設計者)
                End If
            End Using
        Catch ex As Exception
            '例外処理
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_登録.Click
        Try
            ' Runs first so that a form whose visible fields are all empty sends empty strings for
            ' hidden fields too, instead of stale hidden text. The dialog's result is ignored.
            ResetTextControl()
            Using ダイアログ = New JALMETRO.マスタ登録ダイアログ_代理者_設計者(Me.GetValues(), 1)
                ダイアログ.ShowDialog()
            End Using
        Catch ex As Exception
            '例外処理
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub
    Enum Enum_種別
        代理者 = 0
        設計者 = 1
        マスタ_代理者_設計者 = 2
    End Enum

    Private _種別 As Enum_種別
    ''' <summary>
    ''' The setter only hides or relabels controls and never restores them, and the 代理者 branch
    ''' removes rows each time it runs, so the mode should be assigned once, before the form is
    ''' used.
    ''' </summary>
    Public Property 種別 As Enum_種別
        Get
            Return _種別
        End Get
        Set(value As Enum_種別)
            _種別 = value

            Select Case _種別
                Case Enum_種別.代理者

                    Label_代理者_設計者.Text = "　2．代理者"
                    Label_氏名.Text = "ｲ．氏名"
                    Label_建築士事務所名.Text = "ﾛ．勤務先"
                    Label_郵便番号.Text = "ﾊ．郵便番号"
                    Label_所在地.Text = "ﾆ．住所"
                    Label_電話番号.Text = "ﾎ．電話番号"
                    Me.Button_代理者の内容を設計者にコピー.Visible = False
                    Me.Button_代表となる設計者の内容をコピー.Visible = False
                    Me.OtherInputFlowLayoutPanel.Visible = False
                    Panel_資格.Visible = False
                    Panel_作成した設計図書.Visible = False



                    ' Shifts the column 0 control of each row up by one. For example, with
                    ' RowCount 8 the control in row 1 moves to row 0 and the one in row 7 moves to
                    ' row 6.
                    For i As Integer = 1 To Me.TableLayoutPanel_代理者.RowCount - 1
                        Dim targetControl = Me.TableLayoutPanel_代理者.GetControlFromPosition(0, i)
                        If targetControl IsNot Nothing Then
                            Me.TableLayoutPanel_代理者.SetRow(targetControl, i - 1)
                        End If
                    Next


                    Me.ComboBox_建築士事務所名_種別.Visible = False
                    Me.Label_建築士事務所名_種別.Visible = False
                    Me.ComboBox_建築士事務所名_登録先.Visible = False
                    Me.Label_建築士事務所名_登録番号1.Visible = False
                    Me.TextBox_建築士事務所名_登録番号.Visible = False
                    Me.Label_建築士事務所名_登録番号2.Visible = False

                    ' Puts the office name box at the same Location as the name box.
                    Me.TextBox_建築士事務所名_事務所名.Location = Me.TextBox_氏名.Location
                    ' Row 2 gets the same height as row 1.
                    Me.TableLayoutPanel_代理者.RowStyles.Item(2).Height = Me.TableLayoutPanel_代理者.RowStyles.Item(1).Height



                    ' Index 6 is removed before index 0 so that it still names the original
                    ' seventh style; removing 0 first would shift it and drop the eighth style
                    ' instead. RowCount then drops by 2 to match the two removed styles.
                    Me.TableLayoutPanel_代理者.RowStyles.RemoveAt(6)
                    Me.TableLayoutPanel_代理者.RowStyles.RemoveAt(0)
                    Me.TableLayoutPanel_代理者.RowCount -= 2


                ' Designer mode keeps every field and hides only the representative copy button.
                Case Enum_種別.設計者
                    Label_代理者_設計者.Text = "　3．設計者"
                    Me.Button_代表となる設計者の内容をコピー.Visible = False
                ' Master mode hides the heading and the copy and extra input panels but keeps
                ' every field.
                Case Enum_種別.マスタ_代理者_設計者
                    Me.Label_代理者_設計者.Visible = False
                    Me.CopyAndNoExactTableLayoutPanel.Visible = False
                    Me.OtherInputFlowLayoutPanel.Visible = False
            End Select
        End Set
    End Property

    ''' <summary>
    ''' The host assigns this delegate; while it is Nothing the button does nothing.
    ''' </summary>
    Public Event_その他の設計者を入力 As Action
    Private Sub Button_その他の設計者を入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_その他の設計者を入力.Click
        Try
            If Event_その他の設計者を入力 IsNot Nothing Then
                Event_その他の設計者を入力.Invoke()
            End If
        Catch ex As Exception
            '例外処理
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Public Event_代理者の内容を設計者にコピー As Func(Of Entity.代理者_設計者)
    Private Sub Button_代理者の内容を設計者にコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_代理者の内容を設計者にコピー.Click
        Try

            If Event_代理者の内容を設計者にコピー IsNot Nothing Then
                ' The design document text is saved before the copy and written back into the
                ' copied entity, so the copy does not change it. If the delegate returns Nothing,
                ' the next assignment throws and ErrorCatch reports it.
                Dim 作成した設計図書 = Me.TextBox_作成した設計図書.Text
                Dim 代理者Entity = Event_代理者の内容を設計者にコピー.Invoke()
                代理者Entity.番号 = Me.番号
                代理者Entity.作成した設計図書 = 作成した設計図書
                Me.SetValues(代理者Entity)
            End If
        Catch ex As Exception
            '例外処理
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the agent copy, this copy overwrites 作成した設計図書 too, when that field is in use.
    ''' </summary>
    Public Event_代表となる設計者の内容をコピー As Func(Of Entity.代理者_設計者)
    Private Sub Button_代表となる設計者の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_代表となる設計者の内容をコピー.Click
        Try
            If Event_代表となる設計者の内容をコピー IsNot Nothing Then
                Dim 代理者Entity = Event_代表となる設計者の内容をコピー.Invoke()
                代理者Entity.番号 = Me.番号
                Me.SetValues(代理者Entity)
            End If
        Catch ex As Exception
            '例外処理
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    '入力補助欄の処理
    Private Sub 入力フォーム_代理者_設計者_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        ' Clears leftover hidden values whenever the focus leaves a form whose visible fields are
        ' all empty.
        Try
            ResetTextControl()
        Catch ex As Exception
            '例外処理
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' AndAlso stops at the first visible control that has text, and then nothing is cleared.
    ''' Hidden controls count as empty, so in 代理者 mode the qualification fields are ignored by the
    ''' check but still cleared.
    ''' </summary>
    Private Sub ResetTextControl()
        '全てのTextBoxが空のとき
        If Not InputCheckAgent(TextBox_氏名) AndAlso
            Not InputCheckAgent(ComboBox_資格_種別) AndAlso
            Not InputCheckAgent(ComboBox_資格_登録先) AndAlso
            Not InputCheckAgent(TextBox_資格_登録番号) AndAlso
            Not InputCheckAgent(ComboBox_建築士事務所名_種別) AndAlso
            Not InputCheckAgent(ComboBox_建築士事務所名_登録先) AndAlso
            Not InputCheckAgent(TextBox_建築士事務所名_登録番号) AndAlso
            Not InputCheckAgent(TextBox_建築士事務所名_事務所名) AndAlso
            Not InputCheckAgent(TextBox_郵便番号) AndAlso
            Not InputCheckAgent(ComboBox_所在地_都道府県) AndAlso
            Not InputCheckAgent(TextBox_所在地_市区郡) AndAlso
            Not InputCheckAgent(TextBox_所在地_区町村) AndAlso
            Not InputCheckAgent(TextBox_所在地_番地) AndAlso
            Not InputCheckAgent(TextBox_電話番号) AndAlso
            Not InputCheckAgent(TextBox_作成した設計図書) Then
            Me.TextBox_氏名.Text = String.Empty
            Me.ComboBox_資格_種別.Text = String.Empty
            Me.ComboBox_資格_登録先.Text = String.Empty
            Me.TextBox_資格_登録番号.Text = String.Empty
            Me.ComboBox_建築士事務所名_種別.Text = String.Empty
            Me.ComboBox_建築士事務所名_登録先.Text = String.Empty
            Me.TextBox_建築士事務所名_登録番号.Text = String.Empty
            Me.TextBox_建築士事務所名_事務所名.Text = String.Empty
            Me.TextBox_郵便番号.Text = String.Empty
            Me.ComboBox_所在地_都道府県.Text = String.Empty
            Me.TextBox_所在地_市区郡.Text = String.Empty
            Me.TextBox_所在地_区町村.Text = String.Empty
            Me.TextBox_所在地_番地.Text = String.Empty
            Me.TextBox_電話番号.Text = String.Empty
            Me.TextBox_作成した設計図書.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' A control counts as filled only if it is visible and is one of the three handled control
    ''' types with non-empty Text. In WinForms, Visible reads False when a parent container is
    ''' hidden, so fields inside hidden panels count as empty.
    ''' </summary>
    Private Function InputCheckAgent(targetControl As Control) As Boolean
        Dim returnInfo As Boolean = False
        If targetControl.Visible Then
            ' Select Case True runs the first branch whose TypeOf test matches. Any other control
            ' type leaves returnInfo False.
            Select Case True
                Case TypeOf (targetControl) Is NormalTextBox
                    Dim inputControl = DirectCast(targetControl, NormalTextBox)
                    If inputControl.Text <> String.Empty Then
                        returnInfo = True
                    End If
                Case TypeOf (targetControl) Is NormalComboBox
                    Dim inputControl = DirectCast(targetControl, NormalComboBox)
                    If inputControl.Text <> String.Empty Then
                        returnInfo = True
                    End If
                Case TypeOf (targetControl) Is NormalMaskedTextBox
                    Dim inputControl = DirectCast(targetControl, NormalMaskedTextBox)
                    If inputControl.Text <> String.Empty Then
                        returnInfo = True
                    End If
            End Select
        End If
        Return returnInfo
    End Function

End Class
