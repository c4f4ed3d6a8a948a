''' <summary>
''' A paged input control for a generic entity list. The number range StartNumber to EndNumber is
''' cut into pages of IndexSize numbers, each shown as a button row in IndexDataGridView, and the
''' chosen page fills InputFlowLayoutPanel with one GetFormControl control per number. All entries
''' live in _entityList, and SaveCurrentFormValues writes the panel back into it before each page
''' switch and before GetValues. SetButtonStyle bolds pages that hold data, and MenuActiveControl
''' colours the active page. The properties and SetValues must be set before Load, because
''' Initialize builds the pages from them and from CurrentIndex.
''' </summary>
Public Class RequestInputIndexControl(Of T As {New, JALMETRO.Entity.IIndexable})
    Inherits JALMETRO.MasterUserControl

    ''' <summary>インデックス数</summary>
    Protected _indexCount As Integer
    ''' <summary>インデックス範囲</summary>
    Protected _indexSize As Integer
    ''' <summary>開始番号</summary>
    Protected _startNumber As Integer
    ''' <summary>終了番号</summary>
    Protected _endNumber As Integer
    ''' <summary>現在番号</summary>
    Protected _currentIndex As Integer
    ''' <summary>クリアボタン使用有無</summary>
    Protected _clearVisible As Boolean
    ''' <summary>画面名（間違った削除を行わないために複数の画面で使用）</summary>
    Protected _formName As String

    ''' <summary>インデックス数</summary>
    Public Property IndexCount() As Integer
        Get
            Return _indexCount
        End Get
        Set(ByVal Value As Integer)
            _indexCount = Value
        End Set
    End Property
    ''' <summary>インデックス範囲</summary>
    Public Property IndexSize() As Integer
        Get
            Return _indexSize
        End Get
        Set(ByVal Value As Integer)
            _indexSize = Value
        End Set
    End Property
    ''' <summary>開始番号</summary>
    Public Property StartNumber() As Integer
        Get
            Return _startNumber
        End Get
        Set(ByVal Value As Integer)
            _startNumber = Value
        End Set
    End Property
    ''' <summary>終了番号</summary>
    Public Property EndNumber() As Integer
        Get
            Return _endNumber
        End Get
        Set(ByVal Value As Integer)
            _endNumber = Value
        End Set
    End Property
    ''' <summary>現在番号</summary>
    Public Property CurrentIndex() As Integer
        Get
            Return _currentIndex
        End Get
        Set(ByVal Value As Integer)
            _currentIndex = Value
        End Set
    End Property
    ''' <summary>クリアボタン使用有無</summary>
    Public Property ClearVisible() As Boolean
        Get
            Return _clearVisible
        End Get
        Set(ByVal Value As Boolean)
            _clearVisible = Value
        End Set
    End Property
    ''' <summary>画面名（間違った削除を行わないために複数の画面で使用）</summary>
    Public Property FormName() As String
        Get
            Return _formName
        End Get
        Set(ByVal Value As String)
            _formName = Value
        End Set
    End Property

    ''' <summary>全てのEntity</summary>
    Protected _entityList As New List(Of T)
    ''' <summary>
    ''' Returns a new list sorted by 番号, which also replaces _entityList. Saved entries are appended
    ''' at the end, so without the sort a page saved after a later page would come out of order.
    ''' </summary>
    Public Overridable Function GetValues() As List(Of T)
        'インデックス遷移時に保存されていない内容の保存
        SaveCurrentFormValues()

        'ループ処理で行うと、インデックスを戻した時に先頭に追加されてしまうので対策
        _entityList = (From m As T In _entityList Order By m.番号 Select m).ToList

        Return _entityList
    End Function
    ''' <summary>
    ''' The caller's list object itself becomes the store, so later saves and clears change that
    ''' same list.
    ''' </summary>
    Public Overridable Sub SetValues(ByVal entityList As List(Of T))
        _entityList = entityList
    End Sub

    ''' <summary>初期処理</summary>
    Protected Overridable Sub RequestInputIndexControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Initialize()
        Catch ex As Exception
            'エラーログを出力し、かつ、再スロー
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>初期処理</summary>
    Public Overridable Sub Initialize()
        ' Reuses whatever CurrentIndex was set before Load, falling back to page 0 below if that
        ' page does not exist.
        Initialize(_currentIndex)
    End Sub
    Public Overridable Sub Initialize(ByVal index As Integer)
        InputFlowLayoutPanel.Visible = False

        _currentIndex = index

        'インデックスの生成
        If IndexCount > 0 Then
            IndexDataGridView.Rows.Clear()
            For i As Integer = 0 To IndexCount - 1
                ' Page i covers i*IndexSize+1 to (i+1)*IndexSize, clamped to StartNumber and
                ' EndNumber; e.g. size 10, range 5–25, three pages give "5 ～ 10", "11 ～ 20", "21 ～
                ' 25".
                Dim start_number As Integer = i * IndexSize + 1
                If start_number < StartNumber Then
                    start_number = StartNumber
                End If
                Dim end_number As Integer = (i + 1) * IndexSize
                If end_number > EndNumber Then
                    end_number = EndNumber
                End If

                Dim button_name As String = String.Empty
                ' A page that clamps down to a single number shows just that number instead of a
                ' range.
                If start_number = end_number Then
                    button_name = start_number.ToString
                Else
                    button_name = String.Format("{0} ～ {1}", start_number, end_number)
                End If

                IndexDataGridView.Rows.Add()
                IndexDataGridView.Rows(i).Cells("IndexButtonColumn").Value = button_name
            Next
        Else
            ' With no pages the grid is only hidden, not cleared, so the row-count check below
            ' works on whatever rows it already holds.
            IndexPanel.Visible = False
        End If

        'インデックスの中で存在しない物を指定された場合は先頭に切替
        If IndexDataGridView.Rows.Count - 1 < _currentIndex Then _currentIndex = 0

        'コントロールの初期値を設定
        SetControls(_currentIndex)
        ' Must follow SetControls and precede nothing else that changes _entityList, since it
        ' reads the list to bold pages and to select the current row.
        SetButtonStyle()
        MenuActiveControl(_currentIndex)

        '－－－－－－－－－－－－－－－－－－－－－－－－
        '一括削除ボタン
        If _clearVisible Then
            Button_クリア.Visible = True
            Button_クリア.Text = String.Format("「{0}」の一括消去", _formName)
        Else
            ClearPanel.Visible = False
            ' Without the clear panel the input panel takes over its space.
            InputFlowLayoutPanel.Dock = DockStyle.Fill
        End If

        InputFlowLayoutPanel.Visible = True
    End Sub

    ''' <summary>選択インデックスボタンクリックイベント</summary>
    Protected Overridable Sub IndexDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles IndexDataGridView.CellContentClick
        Try
            ' Only clicks on the button column switch pages; other cells are ignored.
            If IndexDataGridView.Columns(e.ColumnIndex).Name = IndexButtonColumn.Name Then
                ' Saving first keeps the edits of the page being left, because ResetControls
                ' rebuilds the panel and discards its controls.
                SaveCurrentFormValues()
                ResetControls(e.RowIndex)
            End If
        Catch ex As Exception
            'エラーログを出力し、かつ、再スロー
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    '－－－－－－－－－－－－－－－－－－－－－－－－
    '入力フォームの生成処理
    Protected Overridable Sub SetControls(ByVal index As Integer)
        ' The controls are copied to a list first because Controls.Clear removes them without
        ' disposing, and they cannot be disposed while the collection is being changed.
        Dim oldControls = InputFlowLayoutPanel.Controls.Cast(Of Control)().ToList()
        InputFlowLayoutPanel.Controls.Clear()
        For Each oldControl In oldControls
            oldControl.Dispose()
        Next

        For i As Integer = 1 To IndexSize
            ' Page 2 with size 10 yields numbers 21–30; the range check drops those past
            ' EndNumber, so with EndNumber 25 only 21–25 get controls.
            Dim indexNumber = index * IndexSize + i
            If indexNumber >= StartNumber AndAlso indexNumber <= EndNumber Then
                Dim elm = GetFormControl(indexNumber)
                InputFlowLayoutPanel.Controls.Add(elm)

                ' Numbers without a stored entity keep the control's own initial state.
                Dim ent = _entityList.Find(Function(p) p.番号 = indexNumber)
                If ent IsNot Nothing Then
                    elm.SetValues(ent)
                End If
            End If
        Next
    End Sub

    ''' <summary>現在のインデックス番号でのコントロールの再生成</summary>
    Public Overridable Sub ResetControls()
        ResetControls(CurrentIndex)
    End Sub
    ''' <summary>指定されたインデックス番号でのコントロールの再生成</summary>
    Public Overridable Sub ResetControls(ByVal index As Integer)
        InputFlowLayoutPanel.Visible = False

        CurrentIndex = index
        SetControls(index)
        SetButtonStyle()
        MenuActiveControl(index)

        InputFlowLayoutPanel.Visible = True
    End Sub

    ''' <summary>インデックス変更時の現在フォーム内容の保存</summary>
    Protected Overridable Sub SaveCurrentFormValues()
        ' Every control in the panel is treated as EntityMasterControl(Of T), so only controls
        ' from GetFormControl may be placed there.
        For Each elm As EntityMasterControl(Of T) In InputFlowLayoutPanel.Controls
            Dim entry As T = elm.GetValues

            ' An entry replaces any stored one with the same 番号, so each number is held at most
            ' once.
            Dim removeElm = _entityList.Find(Function(p) p.番号 = entry.番号)
            If removeElm IsNot Nothing Then _entityList.Remove(removeElm)

            ' An entry that became empty is only removed, which is how clearing a form deletes its
            ' stored data.
            If Not entry.IsEmpty Then
                _entityList.Add(entry)
            End If
        Next

        '－－－－－－－－－－－－－－－－－－－－－－
        'ボタンの生成
        SetButtonStyle()
    End Sub

    ''' <summary>ボタンのスタイルの設定</summary>
    Protected Overridable Sub SetButtonStyle()
        For Each row As DataGridViewRow In IndexDataGridView.Rows
            Dim cell = row.Cells("IndexButtonColumn")

            '－－－－－－－－－－－－－－－－－－－－－－
            '範囲指定
            Dim start_number As Integer = Math.Max(row.Index * _indexSize + 1, _startNumber)
            Dim end_number As Integer = row.Index * _indexSize + 1 + _indexSize - 1

            Dim oldFont = cell.Style.Font
            If _entityList.Where(Function(p) If(p.番号 >= start_number AndAlso p.番号 <= end_number, Not p.IsEmpty, False)).Count > 0 Then
                cell.Style.Font = New Font(IndexDataGridView.Font, FontStyle.Bold)
            Else
                cell.Style.Font = New Font(IndexDataGridView.Font, FontStyle.Regular)
            End If
            ' The replaced font is disposed only after the new one is assigned, so the cell never
            ' holds a disposed font.
            If oldFont IsNot Nothing Then oldFont.Dispose()

            ' Selecting the current page's cell keeps the grid highlight on the page being shown.
            If row.Index = CurrentIndex Then cell.Selected = True
        Next
    End Sub

    ''' <summary>
    ''' The base version returns no control; SetControls adds and fills whatever this returns for
    ''' each number.
    ''' </summary>
    Protected Overridable Function GetFormControl(ByVal indexNumber As Integer) As EntityMasterControl(Of T)
        Return Nothing
    End Function

    Public Sub MenuActiveControl(ByVal SelectionCellIndex As Integer)
        For i As Integer = 0 To IndexDataGridView.Rows.Count - 1
            ' Only cells still in one of the two menu colours or without a colour are recoloured,
            ' so a cell given any other colour keeps it.
            If IndexDataGridView.Rows(i).Cells(0).Style.BackColor = GlobalConst.MenuActiveBackColor OrElse _
               IndexDataGridView.Rows(i).Cells(0).Style.BackColor = GlobalConst.MenuUnActiveBackColor OrElse _
               IndexDataGridView.Rows(i).Cells(0).Style.BackColor = Color.Empty Then

                If SelectionCellIndex = i Then
                    IndexDataGridView.Rows(i).Cells(0).Style.BackColor = GlobalConst.MenuActiveBackColor
                    IndexDataGridView.Rows(i).Cells(0).Style.SelectionBackColor = GlobalConst.MenuActiveBackColor
                Else
                    IndexDataGridView.Rows(i).Cells(0).Style.BackColor = GlobalConst.MenuUnActiveBackColor
                    IndexDataGridView.Rows(i).Cells(0).Style.SelectionBackColor = GlobalConst.MenuUnActiveBackColor
                End If
            End If
        Next
    End Sub

    ''' <summary>一括クリアボタンクリックイベント</summary>
    Private Sub Button_クリア_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_クリア.Click
        Try
            Clear()
        Catch ex As Exception
            'エラーログを出力し、かつ、再スロー
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>全データクリア処理</summary>
    Public Sub Clear()
        ' The default button is No, so pressing Enter on the dialog leaves the data untouched.
        If MessageBox.Show( _
                           String.Format("「{0}」の全てのデータをクリアします。よろしいですか？", _formName), _
                           _formName, _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            _entityList.Clear()
            ' Returns to page 0 and rebuilds the panel, so no control still shows a cleared value
            ' and all page buttons turn regular.
            ResetControls(0)
            MessageBox.Show("データをクリアしました。", _formName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
End Class
