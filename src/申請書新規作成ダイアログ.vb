''' <summary>
''' Collects a property name, a judgment category and an application type, checks them, and stores
''' the result in 物件申請書作成 when the dialog closes. With no ID or an empty ID, the dialog treats the
''' property as new and the name can be edited. With an ID, the name is loaded from the index file
''' and locked. Choosing a category reloads the type list, and the create button checks the input,
''' checks for duplicates through IndexFileController, then builds the result. Closing any other way
''' leaves the result as Nothing.
''' </summary>
Public Class 申請書新規作成ダイアログ
    Private _物件ID As String
    Private _新規物件フラグ As Boolean
    Private _物件申請書作成 As Entity.物件申請書作成

#Region " プロパティ "
    Public ReadOnly Property 物件申請書作成() As Entity.物件申請書作成
        Get
            Return Me._物件申請書作成
        End Get
    End Property
#End Region

#Region " コンストラクタ "
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._物件ID = String.Empty
        ' The empty ID and the flag together mark a new property. Load then keeps the name
        ' editable, and the create click checks for duplicate names instead of duplicate
        ' applications.
        Me._新規物件フラグ = True
    End Sub
    Public Sub New(ByVal 物件ID As String)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        If (String.IsNullOrEmpty(物件ID)) Then
            Me._物件ID = String.Empty
            Me._新規物件フラグ = True
        Else
            Me._物件ID = 物件ID
            Me._新規物件フラグ = False
        End If
    End Sub
#End Region

#Region " フォームイベント処理 "
    ''' <summary> ロード </summary>
    Private Sub NewRequestDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If Me._新規物件フラグ = True Then
                Me.TextBox_物件名.ReadOnly = False
                Me.ActiveControl = Me.TextBox_物件名
            Else
                Me.TextBox_物件名.ReadOnly = True

                Dim indexFileController As New IndexFileController()
                ' Fills the locked name box from the <物件名> element of the stored property record.
                Me.TextBox_物件名.Text = indexFileController.Get物件(Me._物件ID).<物件名>.Value

                Me.ActiveControl = Me.ComboBox_判定区分
            End If

            Me.ComboBox_判定区分.SetListDataSource("判定区分", False)
            ' Clears the selection after binding so the user must choose a category; while nothing
            ' is selected, the type list stays empty.
            Me.ComboBox_判定区分.SelectedIndex = -1
        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary> 判定区分選択変更 </summary>
    Private Sub ComboBox_判定区分_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_判定区分.SelectedIndexChanged
        Try
            If Me.ComboBox_判定区分.SelectedValue Is Nothing Then
                Me.ComboBox_申請書種別.DataSource = Nothing
                Return
            End If

            ' Category 1 loads the 申請書種別 list, category 2 loads the 計画通知 list, and any other value
            ' clears the list. Each reload resets SelectedIndex to -1, so a type chosen under the
            ' previous category never carries over.
            Select Case Convert.ToInt32(Me.ComboBox_判定区分.SelectedValue.ToString())
                Case 1
                    Me.ComboBox_申請書種別.SetListDataSource("申請書種別", False)
                    Me.ComboBox_申請書種別.SelectedIndex = -1
                Case 2
                    Me.ComboBox_申請書種別.SetListDataSource("申請書種別_計画通知", False)
                    Me.ComboBox_申請書種別.SelectedIndex = -1
                Case Else
                    Me.ComboBox_申請書種別.DataSource = Nothing
            End Select
        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub NewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton.Click
        Try
            Dim 判定区分 As Integer
            Dim 申請書種別 As Integer

            ' The name is trimmed before the checks, so a name made only of spaces counts as
            ' missing.
            Dim 物件名 As String = Me.TextBox_物件名.Text.Trim()
            If 物件名 = String.Empty Then
                MessageBox.Show(String.Format("{0}が入力されていません。", Me.Label_物件名.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.TextBox_物件名.Focus()
                Return
            End If
            ' Uses MaxLength as a limit on CommonTools.ByteCount. For example, with MaxLength 50,
            ' a name that counts 52 is rejected.
            If CommonTools.ByteCount(物件名) > Me.TextBox_物件名.MaxLength Then
                MessageBox.Show(String.Format("{0}が{1}バイトを超えています。", Me.Label_物件名.Text, Me.TextBox_物件名.MaxLength), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.TextBox_物件名.Focus()
                Return
            End If

            If Me.ComboBox_判定区分.SelectedValue Is Nothing Then
                MessageBox.Show(String.Format("{0}が入力されていません。", Me.Label_判定区分.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_判定区分.Focus()
                Return
            End If
            If Me.ComboBox_申請書種別.SelectedValue Is Nothing Then
                MessageBox.Show(String.Format("{0}が入力されていません。", Me.Label_申請書種別.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_申請書種別.Focus()
                Return
            End If
            判定区分 = Convert.ToInt32(Me.ComboBox_判定区分.SelectedValue.ToString())
            申請書種別 = Convert.ToInt32(Me.ComboBox_申請書種別.SelectedValue.ToString())

            Dim indexFileController As New IndexFileController()
            If Me._新規物件フラグ = True Then
                ' 新規物件の場合、物件名の重複を確認する
                If indexFileController.Check物件名(物件名, "") = True Then
                    ' A duplicate name is kept only if the user answers Yes; any other answer
                    ' returns without building a result.
                    If MessageBox.Show("既に同一の物件名が登録されています。よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                End If
            Else
                ' Only the 計画書 type is limited to one per category for a property; other types can
                ' be created again.
                If 申請書種別 = GlobalConst.申請書種別.計画書 Then
                    ' 同じ物件に同じ申請書を複数作成しない
                    If indexFileController.Get物件(Me._物件ID).Elements("申請書").Any(Function(p) GlobalConst.Get判定区分(p.<判定区分>.Value) = 判定区分 AndAlso CommonTools.ValInt(p.<申請書種別>.Value) = 申請書種別) = True Then
                        MessageBox.Show(String.Format("{0}の複数作成は出来ません。", Me.ComboBox_申請書種別.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Return
                    End If
                End If
            End If

            ' Built only after every check passes, and exposed through the read-only 物件申請書作成
            ' property.
            Me._物件申請書作成 = New Entity.物件申請書作成
            With Me._物件申請書作成
                .新規フラグ = Me._新規物件フラグ
                .物件ID = Me._物件ID
                .物件名 = 物件名
                .判定区分 = 判定区分
                .申請書種別 = 申請書種別
            End With

            Me.Close()
        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub
#End Region
End Class
