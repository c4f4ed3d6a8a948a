' Edits the seventh page of a plan document, the list of dwelling-unit entries held in
' 申請書_計画書.計画書.第七面, through two tabs: a selection grid that shows each entry's 番号, unit number and
' deletion state, and an input form that edits the entries in detail. The entity list is the
' shared state. Leaving the grid tab writes grid edits back into it, and leaving the input tab
' replaces it with the form's values and rebuilds the grid. Copy, delete and up/down moves first
' flush the grid to the entity, then change the list, then redraw the grid. Preview hands the host
' a report-building delegate through Event_Preview.
Imports JALMETRO.Entity
Imports JALMETRO.Entity.Helper
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf.Section

Public Class 申請書作成画面_計画書_第七面
    Inherits MasterUserControl

#Region "プロパティ"

    ''' <summary>
    ''' The constructor assigns the entity through the backing field _申請書_計画書, so every handler
    ''' reads and writes this same object.
    ''' </summary>
    Public Property 申請書_計画書 As 申請書_計画書

#End Region

#Region "フィールド"

    ''' <summary>
    ''' 選択された入力対象行
    ''' </summary>
    ''' <remarks></remarks>
    Private _currentIndex As Integer?

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' The grid is filled first. The input form then gets the entry count as both IndexCount and
    ''' EndNumber, plus the list and the whole entity.
    ''' </summary>
    Public Sub New(ByVal entity As 申請書_計画書)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書_計画書 = entity

        EntityToDataGridView()
        '第七面
        入力フォーム_他の住戸に関する事項.IndexCount = _申請書_計画書.計画書.第七面.Count
        入力フォーム_他の住戸に関する事項.EndNumber = _申請書_計画書.計画書.第七面.Count
        入力フォーム_他の住戸に関する事項.SetValues(_申請書_計画書.計画書.第七面)
        入力フォーム_他の住戸に関する事項.申請書_計画書 = _申請書_計画書

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' With an empty list the buttons and grid stay hidden, and TabControl_Selecting also blocks
    ''' the input tab, so neither view can act on absent entries.
    ''' </summary>
    Private Sub 申請書作成画面_計画書_第七面_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            '住戸の数が0の時は以下のコントロールを非表示にする
            If _申請書_計画書.計画書.第七面.Count = 0 Then
                SetControlVisible(False)
            Else
                SetControlVisible(True)
            End If
            ' フォーカス設定
            Me.ActiveControl = Me.DataGridView_住戸選択

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub


    ''' <summary>
    ''' One switch for the five buttons and the grid. It is used at load and again after the last
    ''' entry is deleted.
    ''' </summary>
    Private Sub SetControlVisible(ByVal visible As Boolean)

        Me.Button_プレビュー.Visible = visible
        Me.Button_コピー.Visible = visible
        Me.Button_削除.Visible = visible
        Me.Button_上移動.Visible = visible
        Me.Button_下移動.Visible = visible
        Me.DataGridView_住戸選択.Visible = visible

    End Sub


#Region "画面遷移のイベントを処理するメソッド"

    ''' <summary>
    ''' 住戸入力グリッドを更新する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EntityToDataGridView()

        '準備
        Me.DataGridView_住戸選択.Rows.Clear()

        '住戸入力情報を出力する
        For Each 第七面 In _申請書_計画書.計画書.第七面.Where(Function(p) p.番号.HasValue).OrderBy(Function(p) p.番号.Value)

            ' Only entries with a 番号 are listed, in ascending 番号 order, so a row's position
            ' follows the numbering. Entries without a 番号 stay in the entity but never appear.
            Dim newRowIndex As Integer = Me.DataGridView_住戸選択.Rows.Add
            Dim newRow As DataGridViewRow = Me.DataGridView_住戸選択.Rows(newRowIndex)

            newRow.Cells(Column_住戸選択_番号.Name).Value = 第七面.番号.Value
            newRow.Cells(Column_住戸選択_住戸の番号.Name).Value = 第七面.住戸の番号
            ' 状態 is "1" when 削除フラグ is True and "0" for False or Nothing. CellFormatting reads this
            ' text to colour the row.
            newRow.Cells(Column_住戸選択_状態.Name).Value = If(If(第七面.削除フラグ, False), "1", "0")

        Next


    End Sub

    ''' <summary>
    ''' データグリッドの値をエンティティにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataGridViewToEntity()

        '住戸入力戸情報を取得する共通処理
        For Each row As DataGridViewRow In Me.DataGridView_住戸選択.Rows

            ' Rows are matched to entries by 番号, not by position, and ValInt turns the cell value
            ' into an Integer. Only the unit number is written back; the other columns are not
            ' read.
            Dim 番号 As Integer = CommonTools.ValInt(row.Cells(Column_住戸選択_番号.Name).Value)
            Dim 第七面 As 計画書_住戸に関する事項 = _申請書_計画書.計画書.第七面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 番号)
            ' A row whose 番号 matches no entry is skipped.
            If 第七面 IsNot Nothing Then
                第七面.住戸の番号 = row.Cells(Column_住戸選択_住戸の番号.Name).Value.ToString
            End If

        Next

    End Sub

#End Region


#Region "TabControlのイベント"

    Private Sub TabPage_住戸選択_Leave(sender As Object, e As EventArgs) Handles TabPage_住戸選択.Leave
        Try
            ' CommitEdit pushes a cell still being edited into its value before the rows are read,
            ' otherwise the last edit would not reach the entity.
            Me.DataGridView_住戸選択.CommitEdit(DataGridViewDataErrorContexts.Commit)
            DataGridViewToEntity()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    Private Sub TabPage_住戸入力_Leave(sender As Object, e As EventArgs) Handles TabPage_住戸入力.Leave
        Try
            ' The form's list replaces the entity's list outright, so the grid is rebuilt from it
            ' to show added, removed or renumbered entries.
            _申請書_計画書.計画書.第七面 = Me.入力フォーム_他の住戸に関する事項.GetValues()
            EntityToDataGridView()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Cancelling here leaves the selected tab unchanged, so SelectedIndexChanged does not run.
    ''' </summary>
    Private Sub TabControl_Selecting(sender As Object, e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl.Selecting

        '住戸が一件も登録されていなければ
        If e.TabPage Is Me.TabPage_住戸入力 AndAlso _申請書_計画書.計画書.第七面.Count = 0 Then
            '第七面（住戸に関する事項）ボタンを無効にする
            e.Cancel = True
        End If

    End Sub

    Private Sub TabControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl.SelectedIndexChanged
        Try
            ' 住戸に関する事項タブの場合
            If TabControl.SelectedTab.Name = TabPage_住戸入力.Name Then

                ' 選択された入力対象行がある場合
                If _currentIndex.HasValue = True Then
                    ' _currentIndex is the grid row clicked in CellClick. It is passed once and
                    ' then cleared, so a later tab switch made without a click falls to the
                    ' parameterless reset.
                    Me.入力フォーム_他の住戸に関する事項.ResetControls(_currentIndex.Value)
                    ' 入力対象行クリア
                    _currentIndex = Nothing
                    ' 選択された入力対象行が無い場合
                Else
                    ' 不具合対策
                    Me.入力フォーム_他の住戸に関する事項.ResetControls()
                End If
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

#End Region


#Region "住戸選択グリッドに関するイベント"

    Private Sub DataGridView_住戸選択_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView_住戸選択.CellFormatting
        Try
            'ヘッダ等は処理しない
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            'ボタン及び読取専用セルは処理しない
            Dim cell As DataGridViewCell = Me.DataGridView_住戸選択(e.ColumnIndex, e.RowIndex)
            If cell.OwningColumn.CellType Is GetType(DataGridViewButtonCell) OrElse
                cell.ReadOnly Then Return

            ' Every editable cell gets the shared selection colour. Its back colour follows the
            ' row's 状態 text, so rows from entries with 削除フラグ True show the delete colour.
            e.CellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
            If Me.DataGridView_住戸選択.Rows(e.RowIndex).Cells(Column_住戸選択_状態.Name).Value IsNot Nothing AndAlso
                Me.DataGridView_住戸選択.Rows(e.RowIndex).Cells(Column_住戸選択_状態.Name).Value.ToString = "1" Then
                e.CellStyle.BackColor = GlobalConst.DeleteCellBackColor
            Else
                e.CellStyle.BackColor = GlobalConst.DefaultCellBackColor
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_住戸選択_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_住戸選択.CellClick
        Try
            'ヘッダ等は処理しない
            If e.RowIndex < 0 Then Return

            ' Only a click in the 概要 column opens the input tab. The row index is saved before
            ' SelectTab because the tab change raises SelectedIndexChanged, which consumes it.
            If (e.ColumnIndex = Me.DataGridView_住戸選択.Columns(Me.Column_住戸選択_概要.Name).Index) Then
                _currentIndex = e.RowIndex
                TabControl.SelectTab(Me.TabPage_住戸入力.Name)
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

#End Region

#Region "コピー"

    Private Sub Button_コピー_Click(sender As Object, e As EventArgs) Handles Button_コピー.Click
        Try

            ' コントロールの値をインスタンスに渡す
            DataGridViewToEntity()

            ' 住戸の情報をコピーする
            Dim コピーダイアログ As New コピーダイアログ(Of 計画書_住戸に関する事項)(_申請書_計画書.計画書.第七面, "住戸に関する事項", True)

            ' The dialog works on the entity list itself, so after OK only the grid needs
            ' rebuilding, with focus on the first row. The dialog is disposed whichever button
            ' closed it.
            If コピーダイアログ.ShowDialog() = DialogResult.OK Then
                ' データグリッドビュー更新
                EntityToDataGridView()
                ' フォーカス設定
                DataGridView_住戸選択.Focus()
                DataGridView_住戸選択.CurrentCell = DataGridView_住戸選択.Rows(0).Cells(Column_住戸選択_番号.Name)

            End If

            コピーダイアログ.Dispose()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "削除"

    ''' <summary>
    ''' 住戸を削除するボタンのイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_削除_Click(sender As Object, e As EventArgs) Handles Button_削除.Click

        Try

            ' 削除する行を選択
            Dim getRow As DataGridViewRow = Me.DataGridView_住戸選択.CurrentRow
            If getRow Is Nothing Then Return
            'フォーカス当てとくと再描画がかかっておきてくれなくなるので
            Me.DataGridView_住戸選択.CurrentCell = getRow.Cells(Column_住戸選択_住戸の番号.Name)
            ' The row's position is kept before the grid is rebuilt, so the selection can be
            ' restored near it afterwards.
            Dim getTargetIndex As Integer = getRow.Index
            'ダイアログを表示する
            If MessageBox.Show(String.Format("{0} のデータを削除します。よろしいですか？", "選択した住戸"), "住戸の削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
            ' 入力内容をインスタンスに渡す
            DataGridViewToEntity()
            '消す
            Dim 番号 As Integer = CommonTools.ValInt(getRow.Cells(Column_住戸選択_番号.Name).Value)
            ' Example: with entries numbered 1, 2, 3, 4, deleting 2 removes it and renumbers 3 and
            ' 4 to 2 and 3. This keeps the numbers consecutive, which 移動 relies on when it looks
            ' for 番号 ± 1.
            _申請書_計画書.計画書.第七面.RemoveAll(Function(p) p.番号.HasValue AndAlso p.番号.Value = 番号)
            '繰り上げる
            For Each 第七面 In _申請書_計画書.計画書.第七面.Where(Function(p) p.番号.HasValue AndAlso p.番号.Value > 番号)
                第七面.番号 = 第七面.番号.Value - 1
            Next

            ' データグリッドビュー更新
            EntityToDataGridView()
            '行が一件も無い場合
            If _申請書_計画書.計画書.第七面.Count = 0 Then

                ' Otherwise the selection stays at the same position, or moves to the new last row
                ' when the deleted row was last. For example, deleting the third of three rows
                ' selects index 1. In every case the input form is then reinitialised with the new
                ' count.
                SetControlVisible(False)

            ElseIf DataGridView_住戸選択.Rows.Count > getTargetIndex Then
                'フォーカス当てとくと再描画がかかっておきてくれなくなるので
                DataGridView_住戸選択.CurrentCell = Me.DataGridView_住戸選択.Rows(getTargetIndex).Cells(Column_住戸選択_住戸の番号.Name)
            Else
                'フォーカス当てとくと再描画がかかっておきてくれなくなるので
                DataGridView_住戸選択.CurrentCell = Me.DataGridView_住戸選択.Rows(getTargetIndex - 1).Cells(Column_住戸選択_住戸の番号.Name)
            End If

            '入力フォームの再設定
            入力フォーム_他の住戸に関する事項.IndexCount = _申請書_計画書.計画書.第七面.Count
            入力フォーム_他の住戸に関する事項.EndNumber = _申請書_計画書.計画書.第七面.Count
            入力フォーム_他の住戸に関する事項.Initialize()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

#End Region

#Region "移動"

    ''' <summary>
    ''' Up passes −1 and down passes +1 to 移動.
    ''' </summary>
    Private Sub Button_上移動_Click(sender As Object, e As EventArgs) Handles Button_上移動.Click
        Try
            移動(-1)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    Private Sub Button_下移動_Click(sender As Object, e As EventArgs) Handles Button_下移動.Click
        Try
            移動(1)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Swaps the current row's entry with the one whose 番号 differs by 移動数, then re-sorts and
    ''' redraws. Example: moving 番号 3 up gives it 2 and gives the former 2 the value 3. At the top
    ''' or bottom there is no neighbour, Find returns Nothing and nothing changes.
    ''' </summary>
    Private Sub 移動(ByVal 移動数 As Integer)

        Dim 番号 As Integer
        'フォーカス当てとくと再描画がかかっておきてくれなくなるので
        Dim getRow As DataGridViewRow = Me.DataGridView_住戸選択.CurrentRow
        If getRow Is Nothing Then Return

        Me.DataGridView_住戸選択.CurrentCell = getRow.Cells(Column_住戸選択_住戸の番号.Name)

        Dim getTargetIndex As Integer = getRow.Index
        'データの復元
        DataGridViewToEntity()
        番号 = CommonTools.ValInt(getRow.Cells(Column_住戸選択_番号.Name).Value)
        Dim 第七面A As 計画書_住戸に関する事項 = _申請書_計画書.計画書.第七面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 番号)
        Dim 第七面B As 計画書_住戸に関する事項 = _申請書_計画書.計画書.第七面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 番号 + 移動数)
        ' Because the grid is sorted by 番号, the moved entry lands at the old row index plus 移動数,
        ' which is where focus is set afterwards.
        If 第七面A IsNot Nothing AndAlso 第七面B IsNot Nothing Then
            第七面A.番号 = 番号 + 移動数
            第七面B.番号 = 番号
            ' The list itself is re-sorted by 番号, so its order matches the numbering and not only
            ' the grid's order.
            _申請書_計画書.計画書.第七面 = _申請書_計画書.計画書.第七面.OrderBy(Function(p) p.番号).ToList
            'データの再表示
            EntityToDataGridView()
            'フォーカスを移動先に合わせる
            DataGridView_住戸選択.CurrentCell = Me.DataGridView_住戸選択.Rows(getTargetIndex + 移動数).Cells(Column_住戸選択_住戸の番号.Name)
        End If

    End Sub

#End Region

#Region "プレビュー"

    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            'データの復元
            DataGridViewToEntity()

            ' The host receives GetReport rather than a finished report, and calls it with a file
            ' path. Grid edits are flushed first so the entity is current before the host acts.
            RaiseEvent Event_Preview(AddressOf GetReport)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The delegate takes a file path and returns the built SectionDocument.
    ''' </summary>
    Public Event Event_Preview As Action(Of Func(Of String, SectionDocument))
    ''' <summary>
    ''' 表示用リポートを作成する
    ''' </summary>
    ''' <returns></returns>
    Private Function GetReport(filePath As String) As SectionDocument

        Dim report As New SectionDocument
        ' The document is named after the entity's 申請書種別名.
        report.Name = _申請書_計画書.申請書種別名

        Dim 建築物の用途 As String = _申請書_計画書.計画書.第三面.建築物の用途
        Dim 住宅部分の床面積 As Decimal? = Nothing

        ' A floor area is chosen only when 建築物の用途 is "2". 工事種別 "1", "2" and "3" pick the
        ' new-build, extension-part and rebuilding-part areas that exclude open parts; any other
        ' code leaves it Nothing.
        If 建築物の用途 = "2" Then
            Select Case _申請書_計画書.計画書.第三面.工事種別
                Case "1"
                    住宅部分の床面積 = _申請書_計画書.計画書.第六面.住宅部分の床面積.新築_開放部分を除いた部分の床面積
                Case "2"
                    住宅部分の床面積 = _申請書_計画書.計画書.第六面.住宅部分の床面積.増築_増築部分_開放部分を除いた部分の床面積
                Case "3"
                    住宅部分の床面積 = _申請書_計画書.計画書.第六面.住宅部分の床面積.改築_改築部分_開放部分を除いた部分の床面積
            End Select
        End If

        ' A Nothing area makes the comparison Nothing, which this If treats as False, so the plain
        ' report is used. Example: 用途 "2" with an area of 300 uses the A4 sheet; 299.99 does not.
        If 建築物の用途 = "2" AndAlso 住宅部分の床面積 >= 300 Then

            ' This report reads its rows from the XML file at filePath, one per 住戸に関する事項 node
            ' under /計画書/第七面, so that file must hold the current entries. The building name comes
            ' from 第二面.
            Dim 計画書_第7面に代わる別紙_A4 As New Reports.計画書_第7面に代わる別紙_A4()
            計画書_第7面に代わる別紙_A4.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第七面/住戸に関する事項")
            計画書_第7面に代わる別紙_A4.TextBox_建物名称.Text = _申請書_計画書.計画書.第二面.備考.建築物の名称
            計画書_第7面に代わる別紙_A4.Run()
            ' The pages are copied into report. Its printer paper size always follows the sheet's
            ' page settings, and it is switched to landscape only when the sheet is landscape.
            report.Pages.AddRange(計画書_第7面に代わる別紙_A4.Document.Pages)
            report.Printer.PaperKind = 計画書_第7面に代わる別紙_A4.PageSettings.PaperKind
            If 計画書_第7面に代わる別紙_A4.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape Then
                report.Printer.Landscape = True
            End If

        Else
            ' The plain 計画書_第7面 report is run without a data source or any values from the entity.
            Dim 計画書_第7面 As New Reports.計画書_第7面()
            計画書_第7面.Run()
            report.Pages.AddRange(計画書_第7面.Document.Pages)
        End If
        Return report

    End Function

#End Region

#End Region

End Class
