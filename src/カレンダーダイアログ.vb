''' <summary>
''' Modal date picker: the constructor stores a starting date and a window title, Load shows that
''' date in CalendarControl, and picking a day stores it and closes the form. Only DateSelected
''' overwrites _calendarDate, so after Escape CalendarDate still returns the constructor's date. No
''' DialogResult is set, so CalendarDate is the only result callers get.
''' </summary>
Public Class カレンダーダイアログ
    Inherits MasterDialog

#Region "定数"
    ''' <summary>デフォルトタイトル</summary>
    Private Const DefaultTitle As String = "カレンダー"
#End Region

#Region "変数"
    ''' <summary>
    ''' This is not clamped, so a date below MinDate stays here unchanged even while the control
    ''' shows today.
    ''' </summary>
    Private _calendarDate As DateTime
#End Region

#Region "プロパティ"
    ''' <summary>カレンダーから指定された日付</summary>
    ReadOnly Property CalendarDate() As DateTime
        Get
            Return _calendarDate
        End Get
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>コンストラクタ</summary>
    ''' <param name="defaultDate">デフォルトで表示する日付</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal defaultDate As Date, Optional ByVal titleName As String = カレンダーダイアログ.DefaultTitle)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _calendarDate = defaultDate
        Me.Text = titleName
    End Sub
#End Region

#Region "イベント処理"
    ''' <summary>ロード時</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub CalendarDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'ロード時にコントロールに指定された日付を割り当てます
            If _calendarDate < CalendarControl.MinDate Then
                CalendarControl.SetDate(DateTime.Now)
            Else
                CalendarControl.SetDate(_calendarDate)
            End If

            'キー入力を取得
            Me.KeyPreview = True

        Catch ex As Exception
            'エラー発生時にエラーログを書き込む
            ErrorCatch.OnError(ex, True)

        End Try
    End Sub

    ''' <summary>日付が選択された時</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub CalendarControl_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles CalendarControl.DateSelected
        ' SelectionRange.Start is the earliest day, so a dragged multi-day range yields only its
        ' first date.
        Try
            '選択された日付を格納する
            _calendarDate = CalendarControl.SelectionRange.Start()

            'フォームを閉じる
            Me.Close()

        Catch ex As Exception
            'エラー発生時にエラーログを書き込む
            ErrorCatch.OnError(ex, True)

        End Try
    End Sub

#Region "キーイベント"
    ''' <summary>キーダウン</summary>
    ''' <param name="sender">イベント実行オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub カレンダーダイアログ_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview, set at Load, lets the form see Escape while the calendar has focus;
        ' comparing KeyData means Shift+Escape does not match.
        If e.KeyData = Keys.Escape Then
            Me.Close()
        End If
    End Sub
#End Region

#End Region

End Class
