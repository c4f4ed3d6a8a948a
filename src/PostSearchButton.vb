' Button that searches postal addresses using a linked prefecture combo box and two linked text
' boxes, then writes results back into those controls and a linked postal-code box. All four links
' are set through write-only properties and must be assigned before a click, because OnClick reads
' each one. A click checks that at least one criterion is filled, queries
' PostalDataController.Search住所, and branches on the result count: no match and too many matches
' show messages, a single match fills only the postal code, and other counts open 住所一覧ダイアログ for a
' choice that fills all four controls.
Imports JALMETRO.Entity

''' <summary>郵便番号検索ダイアログボタン</summary>
''' <remarks>通常ButtonControlを郵便番号検索ポップアップ（ORACLE遺産）</remarks>
Public Class PostSearchButton
    Inherits NormalButton

#Region "プロパティ指定"
    ''' <summary>郵便番号リンク先テキストボックス</summary>
    Private _linkPostTextBox As TextBoxBase
    Public WriteOnly Property LinkPostTextBox() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkPostTextBox = value
        End Set
    End Property

    ''' <summary>都道府県リンク先コンボボックス</summary>
    Private _linkComboBox As ComboBox
    Public WriteOnly Property LinkComboBox() As ComboBox
        Set(ByVal value As ComboBox)
            _linkComboBox = value
        End Set
    End Property

    ''' <summary>市区郡リンク先テキストボックス</summary>
    Private _linkTextBox2 As TextBoxBase
    Public WriteOnly Property LinkTextBox2() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox2 = value
        End Set
    End Property

    ''' <summary>区町村リンク先テキストボックス</summary>
    Private _linkTextBox3 As TextBoxBase
    Public WriteOnly Property LinkTextBox3() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox3 = value
        End Set
    End Property
#End Region

    Public Sub New()
        MyBase.New()

    End Sub

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        Try
            ' The base call raises the Click event for other subscribers before the search starts.
            MyBase.OnClick(e)

            '（操作性を良くするため、郵便番号のポップアップは都道府県、市区郡、区町村の検索項目を表示する）
            If Me._linkComboBox.Text.Trim = String.Empty AndAlso _
               Me._linkTextBox2.Text.Trim = String.Empty AndAlso Me._linkTextBox3.Text.Trim = String.Empty Then
                ' The search stops when all three criteria are blank after trimming; the
                ' postal-code box is not a criterion.
                MessageBox.Show(String.Format("{0}が入力されていません。", "検索条件（都道府県/市区郡/区町村）"), _
                              Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub

            End If

            Dim controller As PostalDataController = New PostalDataController
            ' The criteria are passed untrimmed, even though the blank check above trims them.
            Dim addressList As List(Of 住所) = controller.Search住所(Me._linkComboBox.Text, Me._linkTextBox2.Text, Me._linkTextBox3.Text)

            ' Cases are tested in order, so a single match is handled before the size limit. For
            ' example, if PostalSearchMaxSize were 100, counts from 2 to 100 would open the dialog
            ' and 101 would show the message.
            Select Case True
                Case addressList.Count = 0
                    'データなしメッセージ
                    MessageBox.Show("一致するデータが見つかりません。", _
                                    Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Case addressList.Count = 1
                    '１件のみの場合は即座に返す
                    Me._linkPostTextBox.Text = addressList(0).郵便番号

                Case addressList.Count > GlobalConst.PostalSearchMaxSize
                    'MAX件数オーバーメッセージ
                    MessageBox.Show("検索結果が多すぎるため表示できません。条件を再入力してください。", _
                                    Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Case Else
                    '複数件の場合は選択画面を表示
                    Dim result As 住所一覧ダイアログ = New 住所一覧ダイアログ(addressList)
                    result.ShowDialog()

                    ' If the dialog ends with no SelectedAddress, all linked controls are left
                    ' unchanged.
                    If result.SelectedAddress IsNot Nothing Then
                        '選択されたアドレスに置き換え()
                        Me._linkPostTextBox.Text = result.SelectedAddress.郵便番号
                        Me._linkComboBox.Text = result.SelectedAddress.都道府県
                        Me._linkTextBox2.Text = result.SelectedAddress.市区郡
                        Me._linkTextBox3.Text = result.SelectedAddress.区町村

                    End If
                    ' A form shown with ShowDialog is not disposed when it closes, so it is
                    ' disposed here explicitly.
                    result.Dispose()
                    result = Nothing

            End Select


        Catch ex As Exception
            ErrorCatch.OnError(ex, True)

        End Try
    End Sub


End Class
