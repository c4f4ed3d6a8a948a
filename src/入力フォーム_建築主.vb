' Edits one 建築主 record on a form: SetValues copies an entity's fields into the text boxes and
' prefecture combo box, and GetValues builds a new entity from those controls plus the 番号 held in
' _番号, which no control shows. The constructor fills the prefecture list and links both search
' buttons to the same postal code and address controls. Setting 種別 hides or relabels buttons. The
' reference and copy handlers load an entity after giving it this form's 番号, and the other two
' buttons hand control to a dialog or to a delegate the owner assigns.
Option Strict On

Imports JALMETRO.Utility
Imports JALMETRO.Common
Imports JALMETRO.DB
Imports JALMETRO.Entity

''' <summary>
''' 建築主入力フォーム
''' </summary>
''' <remarks></remarks>
Public Class 入力フォーム_建築主
    Inherits JALMETRO.入力フォーム_建築主_Base

    ''' <summary>
    ''' オブジェクトではなくコントロール間の関連性がある
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call ComboBox_住所_都道府県.SetListItems("都道府県")
        ' Both search buttons get the same four controls, so either one works against the same
        ' postal code, prefecture and address fields; relinking one without the other would make
        ' them disagree.
        Button_住所検索.LinkPostTextBox = TextBox_郵便番号
        Button_住所検索.LinkComboBox = ComboBox_住所_都道府県
        Button_住所検索.LinkTextBox2 = TextBox_住所_市区郡
        Button_住所検索.LinkTextBox3 = TextBox_住所_区町村

        Button_郵便番号検索.LinkPostTextBox = TextBox_郵便番号
        Button_郵便番号検索.LinkComboBox = ComboBox_住所_都道府県
        Button_郵便番号検索.LinkTextBox2 = TextBox_住所_市区郡
        Button_郵便番号検索.LinkTextBox3 = TextBox_住所_区町村

    End Sub

    ''' <summary>
    ''' The record number lives only here, apart from the controls; it is set from outside and
    ''' passed unchanged into each GetValues result, Nothing included.
    ''' </summary>
    Private _番号 As System.Nullable(Of Integer)
    ''' <summary>
    ''' 建築主番号
    ''' </summary>
    Public Property 番号() As System.Nullable(Of Integer)
        Set(ByVal value As System.Nullable(Of Integer))
            _番号 = value
        End Set
        Get
            Return _番号
        End Get
    End Property

    ''' <summary>
    ''' フォームに入力された値を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function GetValues() As 建築主
        ' A new entity is built on each call, so a returned value is a snapshot and later edits in
        ' the controls do not change it.
        Dim value As New 建築主
        With value
            .番号 = _番号

            .会社名のフリガナ = TextBox_会社名フリガナ.Text
            .会社名 = TextBox_会社名.Text
            .氏名のフリガナ = TextBox_氏名フリガナ.Text
            .氏名 = TextBox_氏名.Text
            .郵便番号 = TextBox_郵便番号.Text
            .住所_都道府県 = ComboBox_住所_都道府県.Text
            .住所_市区郡 = TextBox_住所_市区郡.Text
            .住所_区町村 = TextBox_住所_区町村.Text
            .住所_番地 = TextBox_住所_番地.Text
            .電話番号 = TextBox_電話番号.Text


        End With

        Return value

    End Function

    ''' <summary>
    ''' 建築主値をフォームに設定
    ''' </summary>
    ''' <param name="entity">主業者</param>
    ''' <remarks></remarks>
    Public Overrides Sub SetValues(ByVal entity As 建築主)

        'VIEW値を設定する
        TextBox_会社名フリガナ.Text = entity.会社名のフリガナ
        ' SetValues never reads entity.番号 or touches _番号, so loading a record leaves the number
        ' GetValues reports unchanged.
        TextBox_会社名.Text = entity.会社名
        TextBox_氏名フリガナ.Text = entity.氏名のフリガナ
        TextBox_氏名.Text = entity.氏名
        TextBox_郵便番号.Text = entity.郵便番号
        ComboBox_住所_都道府県.Text = entity.住所_都道府県
        TextBox_住所_市区郡.Text = entity.住所_市区郡
        TextBox_住所_区町村.Text = entity.住所_区町村
        TextBox_住所_番地.Text = entity.住所_番地
        TextBox_電話番号.Text = entity.電話番号

    End Sub

    ''' <summary>
    ''' 画面種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum Enum_種別
        建築主
        マスタ_建築主
    End Enum

    Private _種別 As Enum_種別
    ''' <summary>
    ''' 画面種別を設定・取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property 種別() As Enum_種別
        Set(ByVal value As Enum_種別)
            _種別 = value

            ' マスタ_建築主 hides the label and four buttons, while 建築主 only sets captions and hides the
            ' copy button, so switching back from マスタ_建築主 does not show the hidden controls again.
            Select Case _種別
                Case Enum_種別.マスタ_建築主
                    Label_建築主.Visible = False
                    Button_代表となる建築主の内容をコピー.Visible = False
                    Button_他の建築主を入力.Visible = False
                    Button_参照.Visible = False
                    Button_登録.Visible = False
                Case Enum_種別.建築主
                    Label_建築主.Text = "　1．建築主"
                    Button_代表となる建築主の内容をコピー.Text = "「代表となる建築主」の内容をコピー"
                    Button_代表となる建築主の内容をコピー.Visible = False
                    Button_他の建築主を入力.Text = "「他の建築主」を入力"
            End Select

        End Set
        Get
            Return _種別
        End Get
    End Property

    ''' <summary>
    ''' 参照ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_参照_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_参照.Click
        Try
            'マスタ参照ダイアログ呼び出し
            Dim frm_ref As New JALMETRO.マスタ参照ダイアログ(Enum_伏図編集表示モード.帳票入力)
            ' Only an OK result loads the chosen record; any other result leaves the form as it
            ' was.
            If (frm_ref.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                Dim entity As JALMETRO.Entity.建築主 = frm_ref.建築主
                ' The chosen record takes this form's 番号, matching what GetValues will report for
                ' it.
                entity.番号 = Me.番号
                SetValues(entity)

            End If

        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 登録ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_登録.Click
        Try
            '「登録」ダイアログ表示
            'ユーザコントロールしているのでフォームにたいしてグローバル化していない
            Dim dlg As New JALMETRO.マスタ登録ダイアログ_建築主(GetValues(), JALMETRO.Enum_伏図編集表示モード.登録)
            ' The dialog gets a fresh snapshot, _番号 included, in 登録 mode; its result is not read,
            ' so this form is not updated afterwards.
            dlg.ShowDialog()
        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 建築主ボタンをおしたばあい
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_他の建築主を入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_他の建築主を入力.Click
        Try
            ' Nothing happens when the owner has not assigned the delegate; exceptions thrown
            ' inside the owner's code are reported through ErrorCatch like the form's own.
            If Event_他の建築主を入力 IsNot Nothing Then
                Event_他の建築主を入力.Invoke()
            End If

        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 代表となる建築主の内容をコピー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_代表となる建築主の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_代表となる建築主の内容をコピー.Click
        Try
            If Event_代表となる建築主の内容をコピー IsNot Nothing Then

                ' If the owner's function returns Nothing, the next line throws and the error goes
                ' to ErrorCatch, leaving the controls unchanged.
                Dim 主業者 As JALMETRO.Entity.建築主 = Event_代表となる建築主の内容をコピー.Invoke()
                主業者.番号 = Me.番号

                SetValues(主業者)
            End If
        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' These are public delegate fields rather than VB events: the owner assigns them directly,
    ''' each holds at most one target, and the handlers check for Nothing before calling.
    ''' </summary>
    Public Event_他の建築主を入力 As Action
    Public Event_代表となる建築主の内容をコピー As Func(Of JALMETRO.Entity.建築主)

End Class
