' Lists the addresses given to the constructor in a grid and lets the user pick one with a row's
' 選択 button, or leave with Esc. Each row keeps its 住所 entity in Tag, so the click handler reads
' the choice back from Tag. The caller reads SelectedAddress after the dialog closes; it stays
' Nothing if the dialog was dismissed without a pick. Exceptions in loading and clicking go to
' JALMETRO.ErrorCatch.OnError.
Option Explicit On
Option Strict On

Imports JALMETRO.Entity

Public Class 住所一覧ダイアログ

    '宣言セクション
    '一覧に表示されている住所エンティティ列
    Private _addressList As IEnumerable(Of 住所)

    ''' <summary>
    ''' 一覧より選択された住所
    ''' </summary>
    Private _selectedAddress As 住所
    Public ReadOnly Property SelectedAddress As 住所
        Get
            ' Set only by a click on a 選択 cell; Nothing after Esc or any other close.
            Return _selectedAddress
        End Get
    End Property

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Sub New(addressList As IEnumerable(Of 住所))
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で、初期化を追加します。
        _addressList = addressList
    End Sub

    ''' <summary>
    ''' PostDialog取得ロード
    ''' </summary>
    Private Sub PostDialog_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            'PostDataGridViewクリア.
            With PostDataGridView
                .Rows.Clear()
                ' The sequence is enumerated here at load time, and any exception it raises goes
                ' to the handler below.
                For Each data As 住所 In _addressList
                    Dim index As Integer = .Rows.Add()
                    With .Rows(index)
                        .Cells(Column_郵便番号.Name).Value = data.郵便番号
                        .Cells(Column_都道府県.Name).Value = data.都道府県
                        .Cells(Column_市区郡.Name).Value = data.市区郡
                        .Cells(Column_区町村.Name).Value = data.区町村
                        .Cells(Column_選択.Name).Value = "選択"
                        ' Storing the entity lets a selection return the original object.
                        .Tag = data
                    End With
                Next
                .Refresh()
            End With
            ' With KeyPreview on, the form gets KeyDown before the focused grid, so Esc works
            ' while the grid has focus.
            KeyPreview = True
        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' PostDataGridView選択クリック
    ''' </summary>
    Private Sub PostDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles PostDataGridView.CellContentClick
        Try
            '選択列チェッククリック.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
                ' Header clicks report index -1 and have no row to read.
                Return
            End If
            ' Only the 選択 column selects; clicks on other cells are ignored.
            If PostDataGridView.Columns(Column_選択.Name).Index = e.ColumnIndex Then
                _selectedAddress = CType(PostDataGridView.Rows(e.RowIndex).Tag, 住所)
                Me.Close()
            End If
        Catch ex As Exception
            JALMETRO.ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 住所一覧ダイアログキーダウン
    ''' </summary>
    Private Sub 住所一覧ダイアログ_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'ESCキー押下でクローズ.
        If e.KeyData = Keys.Escape Then
            ' Closes without setting the selection, which the caller sees as a cancel.
            Me.Close()
        End If
    End Sub


End Class
