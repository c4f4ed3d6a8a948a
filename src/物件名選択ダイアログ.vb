''' <summary>
''' 物件名選択ダイアログ
''' </summary>
Public Class 物件名選択ダイアログ

#Region " インスタンス変数 "

    ''' <summary>
    ''' 物件検索
    ''' </summary>
    Private _物件検索画面 As 物件検索画面

#End Region

#Region " プロパティ "
    ''' <summary>選択された物件ID</summary>
    Private _物件ID As String
    ''' <summary>
    ''' Stays Nothing unless a 選択 cell was clicked, so callers should read it only after an OK
    ''' result.
    ''' </summary>
    Public ReadOnly Property 物件ID() As String
        Get
            Return _物件ID
        End Get
    End Property

    ''' <summary>選択された物件名</summary>
    Private _物件名 As String
    Public ReadOnly Property 物件名() As String
        Get
            Return _物件名
        End Get
    End Property
#End Region

#Region " コンストラクタ "

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="物件検索画面">物件検索画面</param>
    Public Sub New(ByVal 物件検索画面 As 物件検索画面)
        InitializeComponent()
        _物件検索画面 = 物件検索画面
    End Sub

#End Region

#Region " Event "

    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub 物件名選択ダイアログ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim cnt As Integer = 0

            ' Adds as many blank rows as the search screen's grid has, then fills them by
            ' position; this needs the constructor that takes 物件検索画面, because with the
            ' parameterless one the field is Nothing and Load fails into ErrorCatch.
            SearchDataGridView.Rows.Add(_物件検索画面.SearchDataGridView.RowCount)

            For Each row As DataGridViewRow In SearchDataGridView.Rows
                ' cnt walks the source grid in step with the rows just added, so row N here
                ' mirrors row N there.
                Dim searchRow As DataGridViewRow = _物件検索画面.SearchDataGridView.Rows(cnt)

                row.Cells("Column_物件名").Value = searchRow.Cells("Column_物件名").Value
                row.Cells("Column_建築主名").Value = searchRow.Cells("Column_建築主名").Value
                row.Cells("Column_地名地番").Value = searchRow.Cells("Column_地名地番").Value
                row.Cells("Column_更新日").Value = searchRow.Cells("Column_更新日").Value
                row.Cells("Column_物件ID").Value = searchRow.Cells("Column_物件ID").Value
                ' Sets the caption shown in the button column that the click handler listens for.
                row.Cells("Column_選択").Value = "選択"
                cnt += 1
            Next

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 検索結果クリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub SearchDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SearchDataGridView.CellContentClick
        Try
            ' Header cells report index -1, so clicks on headers are ignored.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

            ' Only the 選択 column selects; clicks in other cells leave the dialog open.
            If SearchDataGridView.Columns("Column_選択").Index = e.ColumnIndex Then

                Dim row As DataGridViewRow = SearchDataGridView.Rows(e.RowIndex)

                ' ToString on an empty cell value throws, and ErrorCatch handles it before any
                ' result is set.
                _物件ID = row.Cells("Column_物件ID").Value.ToString()
                _物件名 = row.Cells("Column_物件名").Value.ToString()

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

#End Region

End Class
