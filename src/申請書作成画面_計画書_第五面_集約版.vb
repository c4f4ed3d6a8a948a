' Lets the user list, renumber, copy, delete and preview the per-dwelling-unit entries of a plan
' (第五面), then recomputes the building-wide energy totals on 第四面 from those entries. The selection
' tab's grid and the detail input form both read the 第五面 list held in 申請書_計画書, and each tab's
' Leave handler writes its edits back before the other view is refreshed. Entries are matched and
' ordered by their nullable 番号, which grid rows carry in a hidden key column. Every change to the
' list's contents is followed by Calc_エネルギー消費性能 and a grid rebuild. Preview hands GetReport to the
' host through Event_Preview, and the host supplies the data file path.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Public Class 申請書作成画面_計画書_第五面_集約版

#Region "プロパティ"
    Public Property 申請書_計画書 As Entity.申請書_計画書
    ''' <summary>
    ''' Grid row index picked by clicking the 概要 column; it is set before the tab switch and cleared
    ''' once SelectedIndexChanged has used it.
    ''' </summary>
    Dim _currentIndex As Integer?
    ''' <summary>
    ''' Set by the host; when it is Nothing, the preview button only saves grid edits. The host
    ''' calls the passed function with an XML file path to get the built report.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, SectionDocument))

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal entity As Entity.申請書_計画書)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._申請書_計画書 = entity
        ' The grid is filled before the input form is set up, and the form gets the same list
        ' together with its count as both IndexCount and EndNumber.
        EntityToDataGridView()
        Me.入力フォーム_他の住戸に関する事項.IndexCount = Me._申請書_計画書.計画書.第五面.Count
        Me.入力フォーム_他の住戸に関する事項.EndNumber = Me._申請書_計画書.計画書.第五面.Count
        Me.入力フォーム_他の住戸に関する事項.SetValues(Me._申請書_計画書.計画書.第五面)
        Me.入力フォーム_他の住戸に関する事項.申請書_計画書 = Me._申請書_計画書
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub 申請書作成画面_計画書_第五面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' With no units, the grid and every list-editing button are hidden, and
            ' TabControl_Selecting also blocks the input tab.
            If Me._申請書_計画書.計画書.第五面.Count = 0 Then
                SetControlVisible(False)
            Else
                SetControlVisible(True)
            End If
            Me.ActiveControl = DataGridView_住戸選択
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 棟入力項目表示切替
    ''' </summary>
    ''' <param name="visible">棟を入力するか否か</param>
    ''' <remarks></remarks>
    Private Sub SetControlVisible(ByVal visible As Boolean)
        Me.Button_プレビュー.Visible = visible
        Me.Button_コピー.Visible = visible
        Me.Button_削除.Visible = visible
        Me.Button_上移動.Visible = visible
        Me.Button_下移動.Visible = visible
        Me.DataGridView_住戸選択.Visible = visible
    End Sub

    ''' <summary>
    ''' エンティティからデータグリッドへ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EntityToDataGridView()
        Me.DataGridView_住戸選択.Rows.Clear()
        ' Units with no 番号 are left out of the grid, so they cannot be selected, copied, moved or
        ' deleted from here. The rest are shown in ascending 番号 order, whatever their order in the
        ' list.
        For Each Entity As Entity.計画書_住戸に関する事項 In Me._申請書_計画書.計画書.第五面.Where(Function(p) p.番号.HasValue).OrderBy(Function(p) p.番号.Value)
            Dim index As Integer = Me.DataGridView_住戸選択.Rows.Add
            With Me.DataGridView_住戸選択.Rows(index)
                .Cells(Me.Column_住戸選択_番号.Name).Value = Entity.番号.Value
                .Cells(Me.Column_住戸選択_住戸の番号.Name).Value = Entity.住戸の番号
                ' A null deletion flag counts as not deleted; the "1"/"0" text is what
                ' CellFormatting checks to paint the row.
                .Cells(Me.Column_住戸選択_状態.Name).Value = If((If(Entity.削除フラグ, False)), "1", "0")
            End With
        Next
    End Sub

    ''' <summary>
    ''' データグリッドからエンティティへ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataGridViewToEntity()
        For Each rw As DataGridViewRow In Me.DataGridView_住戸選択.Rows
            Dim 対象番号 As Integer = CommonTools.ValInt(rw.Cells(Me.Column_住戸選択_番号.Name).Value)
            ' Rows are matched to units by 番号, not by position. A row whose number matches no unit
            ' is skipped silently.
            Dim Entity As Entity.計画書_住戸に関する事項 = Me._申請書_計画書.計画書.第五面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 対象番号)
            If Entity IsNot Nothing Then
                ' Only 住戸の番号 is written back, and an empty cell becomes an empty string rather
                ' than Nothing.
                Entity.住戸の番号 = If(rw.Cells(Me.Column_住戸選択_住戸の番号.Name).Value?.ToString, String.Empty)
            End If
        Next
    End Sub

    ''' <summary>
    ''' タブ選択項目 離脱
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub TabPage_住戸選択_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_住戸選択.Leave
        Try
            ' Commits a cell still in edit mode, so the value being typed reaches the cell before
            ' it is copied to the entity.
            Me.DataGridView_住戸選択.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Me.DataGridViewToEntity()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' タブ住戸入力 離脱
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub TabPage_住戸入力_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_住戸入力.Leave
        Try
            ' Replaces the list with the form's values, then recomputes the totals and rebuilds
            ' the grid from the new list.
            Me._申請書_計画書.計画書.第五面 = Me.入力フォーム_他の住戸に関する事項.GetValues()
            Calc_エネルギー消費性能(Me._申請書_計画書.計画書)
            Me.EntityToDataGridView()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' データが１件以上ないとタブ住戸入力へは遷移できない
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub TabControl_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl.Selecting
        If e.TabPage Is TabPage_住戸入力 Then
            ' Cancelling here stops the input tab from opening on an empty list;
            ' SelectedIndexChanged then never fires.
            If Me._申請書_計画書.計画書.第五面.Count = 0 Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' タブがSelectされたとき
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        Try
            If Me.TabControl.SelectedTab.Name = Me.TabPage_住戸入力.Name Then
                ' Opening from a 概要 click shows that row's unit; any other switch calls
                ' ResetControls with no index.
                If _currentIndex IsNot Nothing Then
                    Me.入力フォーム_他の住戸に関する事項.ResetControls(_currentIndex.Value)
                    _currentIndex = Nothing
                Else
                    Me.入力フォーム_他の住戸に関する事項.ResetControls()
                End If
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 一覧の背景色設定
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub DataGridView_住戸選択_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_住戸選択.CellFormatting
        Try
            ' Header cells have index -1, so they are skipped, as are button columns and read-only
            ' cells.
            If Not (e.RowIndex >= 0 AndAlso 0 <= e.ColumnIndex) Then Exit Sub
            Dim C = Me.DataGridView_住戸選択(e.ColumnIndex, e.RowIndex)
            If C.OwningColumn.CellType Is GetType(DataGridViewButtonCell) OrElse C.ReadOnly Then Exit Sub

            e.CellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor

            ' A row whose state cell holds "1" gets the delete colour; any other value, or none,
            ' gets the default colour.
            If Me.DataGridView_住戸選択.Rows(e.RowIndex).Cells(Me.Column_住戸選択_状態.Name).Value IsNot Nothing _
               AndAlso Me.DataGridView_住戸選択.Rows(e.RowIndex).Cells(Me.Column_住戸選択_状態.Name).Value.ToString = "1" Then
                e.CellStyle.BackColor = GlobalConst.DeleteCellBackColor
            Else
                e.CellStyle.BackColor = GlobalConst.DefaultCellBackColor
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 行クリック時（一意たる機能として、概要）
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub DataGridView_住戸選択_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_住戸選択.CellClick
        Try
            If e.RowIndex < 0 Then Exit Sub
            If e.ColumnIndex = Me.DataGridView_住戸選択.Columns(Me.Column_住戸選択_概要.Name).Index Then
                ' The index is stored before SelectTab because selecting the tab fires
                ' SelectedIndexChanged, which reads it.
                _currentIndex = e.RowIndex
                Me.TabControl.SelectTab(Me.TabPage_住戸入力.Name)
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' コピーボタン
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub Button_コピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_コピー.Click
        Try
            ' Grid edits are saved first so the dialog works on current unit numbers.
            DataGridViewToEntity()

            Dim dialog As New コピーダイアログ(Of Entity.計画書_住戸に関する事項)(Me._申請書_計画書.計画書.第五面, "住戸に関する事項", True)
            Dim result = dialog.ShowDialog()
            ' The totals and grid are refreshed only on OK, and the first row is then selected.
            ' The dialog is disposed on both paths.
            If result = Windows.Forms.DialogResult.OK Then
                Calc_エネルギー消費性能(Me._申請書_計画書.計画書)
                Me.EntityToDataGridView()
                Me.DataGridView_住戸選択.Focus()
                Me.DataGridView_住戸選択.CurrentCell = Me.DataGridView_住戸選択.Rows(0).Cells(Me.Column_住戸選択_番号.Name)
            End If
            dialog.Dispose()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 削除ボタン
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub Button_削除_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_削除.Click
        Try
            Dim row As DataGridViewRow = Me.DataGridView_住戸選択.CurrentRow
            If row Is Nothing Then Exit Sub
            Me.DataGridView_住戸選択.CurrentCell = row.Cells(Me.Column_住戸選択_住戸の番号.Name)
            Dim rowindex As Integer = row.Index

            If MessageBox.Show(String.Format("{0} のデータを削除します。よろしいですか？", "選択した住戸"), "住戸の削除", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) _
               <> Windows.Forms.DialogResult.Yes Then Exit Sub
            ' Saving grid edits happens only after the user confirms; on No the method exits
            ' before any write.
            Me.DataGridViewToEntity()

            Dim 対象番号 As Integer = CommonTools.ValInt(row.Cells(Me.Column_住戸選択_番号.Name).Value)
            ' Every unit with the chosen 番号 is removed, and each higher number then moves down by
            ' one to close the gap. Example: numbers 1,2,3,4 with 2 deleted become 1,2,3.
            Me._申請書_計画書.計画書.第五面.RemoveAll(Function(p) p.番号.HasValue AndAlso p.番号.Value = 対象番号)

            For Each Entity As Entity.計画書_住戸に関する事項 In Me._申請書_計画書.計画書.第五面.Where(Function(p) p.番号.HasValue AndAlso p.番号.Value > 対象番号)
                Entity.番号 = Entity.番号.Value - 1
            Next

            Calc_エネルギー消費性能(Me._申請書_計画書.計画書)
            Me.EntityToDataGridView()

            ' The same row position is reselected, or the row above it when the last row was
            ' deleted. Example: with 3 rows, deleting row index 2 leaves 2 rows, so index 1 is
            ' selected.
            If Me._申請書_計画書.計画書.第五面.Count = 0 Then
                SetControlVisible(False)
            Else
                If Me.DataGridView_住戸選択.Rows.Count > rowindex Then
                    Me.DataGridView_住戸選択.CurrentCell = Me.DataGridView_住戸選択.Rows(rowindex).Cells(Me.Column_住戸選択_住戸の番号.Name)
                Else
                    Me.DataGridView_住戸選択.CurrentCell = Me.DataGridView_住戸選択.Rows(rowindex - 1).Cells(Me.Column_住戸選択_住戸の番号.Name)
                End If
            End If

            ' The input form's counts are set from the smaller list before Initialize runs.
            Me.入力フォーム_他の住戸に関する事項.IndexCount = Me._申請書_計画書.計画書.第五面.Count
            Me.入力フォーム_他の住戸に関する事項.EndNumber = Me._申請書_計画書.計画書.第五面.Count
            Me.入力フォーム_他の住戸に関する事項.Initialize()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 上移動ボタン
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub Button_上移動_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_上移動.Click
        Try
            移動(-1)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 下移動ボタン
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub Button_下移動_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_下移動.Click
        Try
            移動(1)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 移動処理
    ''' </summary>
    ''' <param name="移動数"></param>
    ''' <remarks></remarks>
    Private Sub 移動(ByVal 移動数 As Integer)
        Dim 移動元番号 As Integer

        Dim row = Me.DataGridView_住戸選択.CurrentRow
        ' The current row is read before DataGridViewToEntity because the move is keyed on that
        ' row's 番号.
        If row Is Nothing Then Exit Sub
        Me.DataGridView_住戸選択.CurrentCell = row.Cells(Me.Column_住戸選択_住戸の番号.Name)
        Dim rowindex = row.Index

        Me.DataGridViewToEntity()

        '入れ替え用番号振り
        移動元番号 = CommonTools.ValInt(row.Cells(Me.Column_住戸選択_番号.Name).Value)
        Dim 移動元entity = Me._申請書_計画書.計画書.第五面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 移動元番号)
        ' The neighbour is the unit whose number is one above or below. Example: moving 番号 3 up
        ' (移動数 -1) looks for 番号 2; afterwards the two units hold 2 and 3 swapped.
        Dim 移動先entity = Me._申請書_計画書.計画書.第五面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 移動元番号 + 移動数)

        ' At the top or bottom of the list there is no neighbour, so nothing changes and the
        ' selection stays put.
        If 移動元entity Is Nothing OrElse 移動先entity Is Nothing Then Exit Sub

        移動元entity.番号 = 移動元番号 + 移動数
        移動先entity.番号 = 移動元番号

        ' Units with no number come first. The list is sorted in place, because the input form holds
        ' the same list.
        Me._申請書_計画書.計画書.第五面.Sort(Function(a, b) Nullable.Compare(a.番号, b.番号))

        Me.EntityToDataGridView()

        ' After the rebuild the moved unit sits one row up or down, so the selection follows it
        ' there.
        Me.DataGridView_住戸選択.CurrentCell = Me.DataGridView_住戸選択.Rows(rowindex + 移動数).Cells(Me.Column_住戸選択_住戸の番号.Name)
    End Sub

    ''' <summary>
    ''' プレビューボタン押下時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの発生時のオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub Button_プレビュー_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            ' Grid edits are saved before the host builds the data file the report reads.
            Me.DataGridViewToEntity()
            If Event_Preview IsNot Nothing Then
                Event_Preview.Invoke(AddressOf GetReport)
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' プレビュー呼出し用のレポートオブジェクトを返す
    ''' </summary>
    ''' <param name="filePath">引数で渡されたファイルパス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetReport(ByVal filePath As String) As SectionDocument
        Dim sectionDocuments As New GrapeCity.ActiveReports.Document.SectionDocument With {.Name = Me._申請書_計画書.申請書種別名}
        Dim r = New Reports.計画書_第5面_集約版
        ' The report's records are the 住戸に関する事項 nodes under 計画書/第五面 in the file the host passes.
        Dim xmlDataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第五面/住戸に関する事項")
        r.DataSource = xmlDataSource
        r.Run()
        ' The report's pages are copied into a new document named after the application type, and
        ' that document is returned.
        sectionDocuments.Pages.AddRange(r.Document.Pages)
        Return sectionDocuments
    End Function

#End Region

#Region "公開メソッド"
    Public Shared Sub Calc_エネルギー消費性能(計画書 As Entity.計画書)
        ' Unit totals are kept only when some unit has a design or standard value and the two
        ' 適用した基準 codes are not among the listed ones. Otherwise all three unit totals are cleared.
        If 計画書.第五面.Any(Function(x) x.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量.HasValue _
                             OrElse x.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量.HasValue) AndAlso
           計画書.第四面.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 <> "6" AndAlso
           計画書.第四面.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.適用した基準 <> "2" AndAlso
           計画書.第四面.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.適用した基準 <> "3" Then

            計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_設計一次エネルギー消費量 = 計画書.第五面.Sum(Function(x) x.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量)
            計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_基準一次エネルギー消費量 = 計画書.第五面.Sum(Function(x) x.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量)

            ' Sum over nullable values skips nulls and gives zero when all are null, so a zero
            ' total is stored as Nothing.
            If 計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_設計一次エネルギー消費量 = Decimal.Zero Then
                計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_設計一次エネルギー消費量 = Nothing
            End If
            If 計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_基準一次エネルギー消費量 = Decimal.Zero Then
                計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_基準一次エネルギー消費量 = Nothing
            End If

            ' Each unit's その他 value is divided by 1000 and taken from its design value (a) or
            ' standard value (b), with nulls read as zero. Example: design 50 and その他 3000 add 47
            ' to a.
            Dim a As Decimal = 計画書.第五面.Sum(Function(x) x.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量.GetValueOrDefault - x.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.その他一次エネルギー消費量.GetValueOrDefault / 1000)
            Dim b As Decimal = 計画書.第五面.Sum(Function(x) x.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量.GetValueOrDefault - x.住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.その他一次エネルギー消費量.GetValueOrDefault / 1000)

            ' BEI is a/b rounded up to two places. Example: a=80.5, b=100.3 gives 0.8026, which
            ' becomes 0.81. Unless both a and b are positive, BEI is cleared.
            If a > Decimal.Zero AndAlso b > Decimal.Zero Then
                計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_BEI = Convert.ToDecimal(RoundUp(CType(a / b, Decimal), 2).ToString("0.00"))
            Else
                計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_BEI = Nothing
            End If
        Else
            計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_設計一次エネルギー消費量 = Nothing
            計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_基準一次エネルギー消費量 = Nothing
            計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_BEI = Nothing
        End If

        Dim d As Decimal
        Dim e As Decimal
        ' The overall design total adds the unit part, the unit-sum total, the shared residential
        ' part and the non-residential part, each null read as zero. Example: 100 + null + 20 +
        ' null = 120. A total of zero or less is stored as Nothing.
        Dim 共同_設計_住 = If(計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分_設計一次エネルギー消費量, Decimal.Zero) + If(計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_設計一次エネルギー消費量, Decimal.Zero)
        Dim 共同_設計_計 = 共同_設計_住 + If(計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住宅共用部_設計一次エネルギー消費量, Decimal.Zero)
        d = 共同_設計_計 + If(計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_設計一次エネルギー消費量, Decimal.Zero)
        If d > Decimal.Zero Then
            計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.合計_設計一次エネルギー消費量 = d
        Else
            計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.合計_設計一次エネルギー消費量 = Nothing
        End If

        Dim 共同_基準_住 = If(計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分_基準一次エネルギー消費量, Decimal.Zero) + If(計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_基準一次エネルギー消費量, Decimal.Zero)
        Dim 共同_基準_計 = 共同_基準_住 + If(計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住宅共用部_基準一次エネルギー消費量, Decimal.Zero)
        e = 共同_基準_計 + If(計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_基準一次エネルギー消費量, Decimal.Zero)
        If e > Decimal.Zero Then
            計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.合計_基準一次エネルギー消費量 = e
        Else
            計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.合計_基準一次エネルギー消費量 = Nothing
        End If

        ' When there are units and the envelope 適用した基準 is not one of the listed codes, _1 gets the
        ' lowest unit UA and HAC and _2 the highest. Otherwise all four are cleared.
        If 計画書.第五面.Any AndAlso
           計画書.第四面.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 <> "2" AndAlso
           計画書.第四面.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 <> "3" AndAlso
           計画書.第四面.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準 <> "6" Then

            計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_1 = 計画書.第五面.Min(Function(x) x.住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_UA)
            計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_2 = 計画書.第五面.Max(Function(x) x.住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_UA)
            計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_1 = 計画書.第五面.Min(Function(x) x.住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_HAC)
            計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_2 = 計画書.第五面.Max(Function(x) x.住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_HAC)
        Else
            計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_1 = Nothing
            計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_2 = Nothing
            計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_1 = Nothing
            計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_2 = Nothing
        End If
    End Sub

#End Region

#Region "プライベート共有メソッド"
    ''' <summary>
    ''' 10^decimals is a Double and is converted to Decimal before scaling.
    ''' </summary>
    Private Shared Function RoundUp(value As Decimal, decimals As Integer) As Decimal
        Dim c = CType(10 ^ decimals, Decimal)
        ' Math.Ceiling rounds toward positive infinity, so positive values always round up and
        ' negative values move toward zero. Example: 0.801 with 2 places becomes 80.1, then 81,
        ' then 0.81.
        Return Math.Ceiling(value * c) / c
    End Function
#End Region

End Class
