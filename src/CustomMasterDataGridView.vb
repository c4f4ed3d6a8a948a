' Editable grid over one table of an XML file. DataRead loads the file named by XmlFilePath, drops
' rows with missing key data and binds the table named XmlTableName; DataWrite writes the edited
' table back to the same file. Each row carries a mode value in the column given to ModeColumn: 0
' unchanged, 1 edited (set by OnCellEndEdit), and 10 or more marked for deletion (toggled through
' the button column given to DeleteColumn), and OnCellValueChanged colours the row to match.
' IndispensableCheck and InputCheck report empty keys and pending changes. Several overrides take
' a different path on Unix, where Mono's grid behaves differently.
Imports System.IO
Imports System.Xml

Public Class CustomMasterDataGridView
    Inherits NormalDataGridView

    Private _XmlFilePath As String   'xmlファイルのパス＆ファイル名
    Private _XmlTableName As String  'xmlのテーブル名
    ''' <summary>
    ''' Names given here are matched against table column names in keyCheck and against
    ''' DataPropertyName in IndispensableCheck.
    ''' </summary>
    Private _PrimaryKey As New List(Of String) 'キー項目
    Private _SelectionColumn As DataGridViewColumn 'チェックボックスカラムの型
    Private _DeleteColumn As DataGridViewColumn '削除カラムの型
    ''' <summary>
    ''' Holds the per-row mode: 0 unchanged, 1 edited, and 10 or more marked for deletion.
    ''' </summary>
    Private _ModeColumn As DataGridViewColumn '処理モードカラムの型
    ''' <summary>
    ''' Snapshot taken in OnCellBeginEdit and compared in OnCellEndEdit to tell whether an edit
    ''' changed the cell.
    ''' </summary>
    Private _CellValue As String = String.Empty 'フォーカス当った時のセル項目内容

#Region "プロパティ"
    ''' <summary>
    ''' DataRead and DataWrite do nothing when no file exists at this path.
    ''' </summary>
    Public WriteOnly Property XmlFilePath As String
        Set(ByVal Value As String)
            _XmlFilePath = Value
        End Set
    End Property

    ''' <summary>
    ''' Names both the DataSet table that is bound and edited and the element name the rows are
    ''' written under.
    ''' </summary>
    Public WriteOnly Property XmlTableName As String
        Set(ByVal Value As String)
            _XmlTableName = Value
        End Set
    End Property

#End Region

#Region "オーバーライド"

    '***************************************************************
    ' 機能：クリック処理
    '
    ' 引数：なし
    '
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Protected Overrides Sub OnCellClick(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            MyBase.OnCellClick(e)
            ' Mono's grid takes no focus from a click once focus has left it, so typing would go
            ' elsewhere.
            If Not Me.ContainsFocus Then Me.Focus()
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
            If _ModeColumn IsNot Nothing AndAlso _DeleteColumn IsNot Nothing Then
                ' Only clicks on the delete button column count, and the grid's last row is
                ' skipped.
                If (_DeleteColumn.Index = e.ColumnIndex) AndAlso (Me.Rows.Count - 1) > e.RowIndex Then
                    ' The click toggles the deletion mark by adding or removing 10, which keeps
                    ' the earlier mode: for example, mode 1 becomes 11 and the button reads 解除,
                    ' and a second click gives 1 again with 削除.
                    Dim iProc As Integer = CommonTools.ValInt(Me.Item(_ModeColumn.Index, e.RowIndex).Value)
                    Dim btnProc As String
                    If iProc < 10 Then
                        iProc = iProc + 10
                        btnProc = "解除"
                    Else
                        iProc = iProc - 10
                        btnProc = "削除"
                    End If
                    Dim btnCell As DataGridViewButtonCell = CType(Me.Item(_DeleteColumn.Index, e.RowIndex), DataGridViewButtonCell)
                    ' Turning this off makes the button show the cell's own Value rather than the
                    ' column's shared text.
                    btnCell.UseColumnTextForButtonValue = False
                    ' The mode is written before the button text because the value change runs
                    ' OnCellValueChanged, which sets the button to 削除; writing btnProc afterwards
                    ' makes it final.
                    Me.Item(_ModeColumn.Index, e.RowIndex).Value = iProc
                    btnCell.Value = btnProc
                End If
            End If
        Catch ex As Exception
            ' ErrorCatch.OnError logs the error and shows it, and since appExit is left at its
            ' default of True, it also exits the application.
            ErrorCatch.OnError(ex)
        End Try
    End Sub

    '***************************************************************
    ' 機能：新規行への移動処理
    '
    ' 備考：Mono adds a record through the binding whenever the current cell enters the new row,
    '       and cancels or adds it again as the current cell moves, so under Mono the record is
    '       added only when typing starts (OnCellBeginEdit).
    '***************************************************************
    Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
        If Environment.OSVersion.Platform <> PlatformID.Unix Then MyBase.OnUserAddedRow(e)
    End Sub

    '***************************************************************
    ' 機能：セルの編集開始処理
    '
    ' 引数：なし
    '
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Protected Overrides Sub OnCellBeginEdit(ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)

        Try
            MyBase.OnCellBeginEdit(e)

            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
            ' Under Mono the new row is left unbound (see OnUserAddedRow): typing there adds a
            ' record, shown above the new row, and the edit moves to it.
            If Environment.OSVersion.Platform = PlatformID.Unix AndAlso e.RowIndex = Me.NewRowIndex AndAlso Me.DataSource IsNot Nothing Then
                e.Cancel = True
                CType(Me.DataSource, DataSet).Tables(_XmlTableName).Rows.Add()
                ' The same row index now points at the record just added, so the edit resumes in
                ' the clicked column.
                Me.CurrentCell = Me.Item(e.ColumnIndex, e.RowIndex)
                Me.BeginEdit(True)
                Exit Sub
            End If

            ' A null cell is stored as an empty string.
            If Not Me.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                _CellValue = Me.Item(e.ColumnIndex, e.RowIndex).Value.ToString
            Else
                _CellValue = String.Empty
            End If


        Catch ex As Exception
            ErrorCatch.OnError(ex)
        End Try
    End Sub

    '***************************************************************
    ' 機能：セルの編集終了
    '
    ' 引数：なし
    '
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Protected Overrides Sub OnCellEndEdit(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            MyBase.OnCellEndEdit(e)
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub

            ' A change is detected by comparing text forms, so an edit that leaves the text as it
            ' was keeps the mode. Any change sets the mode to 1, which also replaces a deletion
            ' mark of 10 or more.
            If Not Me._ModeColumn Is Nothing Then
                If Not Me.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                    If _CellValue <> Me.Item(e.ColumnIndex, e.RowIndex).Value.ToString Then
                        Me.Item(_ModeColumn.Index, Me.CurrentRow.Index).Value = 1
                    End If
                End If
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex)
        End Try

    End Sub

    '***************************************************************
    ' 機能：値の変更後処理
    '
    ' 引数：なし
    '
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Protected Overrides Sub OnCellValueChanged(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            MyBase.OnCellValueChanged(e)
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
            ' The grid's last row is never restyled.
            If Me.Rows.Count - 1 = e.RowIndex Then Exit Sub

            If Not _ModeColumn Is Nothing AndAlso _ModeColumn.Index = e.ColumnIndex Then
                ' The colour follows the current row's mode through CellStyleInfo.
                Dim dcstyle As DataGridViewCellStyle = Me.CellStyleInfo(CommonTools.ValInt(Me.Item(_ModeColumn.Index, Me.CurrentRow.Index).Value))
                '列色変更
                For i As Integer = 0 To Me.Columns.Count - 1
                    ' Button cells are left unstyled so the buttons keep their own look.
                    If Me.Item(i, Me.CurrentRow.Index).OwningColumn.CellType IsNot GetType(DataGridViewButtonCell) Then
                        Me.Item(i, Me.CurrentRow.Index).Style = dcstyle
                    End If
                Next i
                ' This resets the delete button to 削除 after the mode changes, for example after an
                ' edit sets mode 1; OnCellClick then overwrites it with its own text.
                If Me.Item(Me._DeleteColumn.Index, e.RowIndex).Value IsNot "削除" Then
                    Dim btnCell As DataGridViewButtonCell = CType(Me.Item(_DeleteColumn.Index, e.RowIndex), DataGridViewButtonCell)
                    btnCell.UseColumnTextForButtonValue = False
                    btnCell.Value = "削除"
                End If
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex)
        End Try
    End Sub

    '***************************************************************
    ' 機能：行追加後処理
    '
    ' 引数：なし
    '
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Protected Overrides Sub OnRowsAdded(ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)
        Try
            MyBase.OnRowsAdded(e)
        Catch ex As Exception
            ErrorCatch.OnError(ex)
        End Try
    End Sub

#End Region

#Region "プライベート"

    '***************************************************************
    ' 機能：処理内容による行色設定
    '
    ' 引数：なし
    '
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Private Function CellStyleInfo(ModeFlg As Integer) As DataGridViewCellStyle
        Dim dcColor As New DataGridViewCellStyle
        ' Only 0, 1 and values of 10 or more set a colour; any other mode, such as 5, returns a
        ' style with no BackColor, so the cell keeps its inherited colour.
        Select Case ModeFlg
            Case 0 '標準色
                dcColor.BackColor = GlobalConst.DefaultCellBackColor
            Case 1 '更新色
                dcColor.BackColor = GlobalConst.UpdateCellBackColor
            Case Is >= 10 '削除色
                dcColor.BackColor = GlobalConst.DeleteCellBackColor
        End Select
        Return dcColor
    End Function

#End Region

#Region "パブリック"

    '***************************************************************
    ' 機能：必須チェック
    '
    ' 引数：なし
    '
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Public Function IndispensableCheck(ByRef rtnMessage As String) As Boolean
        ' Returns True at the first non-new row with an empty primary-key cell. In that case
        ' rtnMessage receives the header text of that column, and the cell is selected and
        ' scrolled into view.
        Dim checkColumn As String = String.Empty
        Dim errFlg As Boolean = False  '終了判断フラグ
        For Each rc As DataGridViewRow In Me.Rows
            If Not rc.IsNewRow Then
                ' Only rows whose cell at column index 1 holds 削除 are checked, which is the button
                ' text on rows not marked for deletion.
                If rc.Cells(1).Value.ToString() = "削除" Then
                    For Each lpPK As String In _PrimaryKey
                        checkColumn = String.Empty
                        For Each ColumnInfo As DataGridViewColumn In Me.Columns
                            ' Each key name is mapped to the grid column whose DataPropertyName
                            ' matches it.
                            If ColumnInfo.DataPropertyName = lpPK Then
                                checkColumn = ColumnInfo.Name
                                Exit For
                            End If
                        Next
                        If rc.Cells(checkColumn).Value Is Nothing OrElse rc.Cells(checkColumn).Value.ToString = String.Empty Then
                            errFlg = True
                            rtnMessage = Me.Columns(checkColumn).HeaderText
                            Me(rc.Cells(checkColumn).ColumnIndex, rc.Cells(checkColumn).RowIndex).Selected = True
                            Me.FirstDisplayedScrollingRowIndex = rc.Cells(checkColumn).RowIndex
                            Me.FirstDisplayedScrollingColumnIndex = rc.Cells(checkColumn).ColumnIndex
                            Exit For
                        End If
                    Next
                    If errFlg = True Then
                        Exit For
                    End If
                End If
            End If
        Next
        Return errFlg
    End Function

    '***************************************************************
    ' 機能：更新項目の存在チェック
    '
    ' 引数：なし
    '
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Public Function InputCheck() As Boolean
        ' Returns True when any row has a nonzero mode, that is, when something has been edited or
        ' marked for deletion; it returns False when no mode column is set.
        Dim errMsg As String = String.Empty
        Dim chk As Boolean = False
        For Each rc As DataGridViewRow In Me.Rows
            If Not _ModeColumn Is Nothing Then
                If Not Me.Item(_ModeColumn.Index, rc.Index).Value Is Nothing Then
                    If CommonTools.ValInt(Me.Item(_ModeColumn.Index, rc.Index).Value) <> 0 Then
                        chk = True
                    End If
                End If
            End If
            If chk = True Then
                Exit For
            End If
        Next
        Return chk
    End Function

    '***************************************************************
    ' 機能：データリード処理
    '
    ' 引数：なし
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Public Sub DataRead()
        Dim getXmlds As New System.Data.DataSet
        Dim getXmlTbl As DataTable
        Dim errLineNo As Integer = 0

        Dim xml As String = _XmlFilePath
        If System.IO.File.Exists(xml) Then
            getXmlds.ReadXml(xml)
            ' The named table is taken from the DataSet that ReadXml fills.
            getXmlTbl = getXmlds.Tables(_XmlTableName)
            'キーの存在しない行をカット
            For lpCount As Integer = 0 To getXmlTbl.Rows.Count - 1
                ' The loop runs once per original row, and errLineNo moves forward only past kept
                ' rows; rows that keyCheck flags (empty keys, or entirely empty when there are no
                ' keys) are deleted.
                If getXmlTbl.Rows.Count >= errLineNo AndAlso keyCheck(getXmlTbl.Rows(errLineNo)) = True Then
                    getXmlTbl.Rows(errLineNo).Delete()
                Else
                    errLineNo = errLineNo + 1
                End If
            Next
            ' The whole DataSet is bound, with DataMember choosing the table, so DataWrite can
            ' later read the table back from DataSource.
            Me.DataSource = getXmlTbl.DataSet
            Me.DataMember = _XmlTableName
            ' Mono keeps a row of the DataSet-only binding above beside the table's rows; binding
            ' afresh leaves only the table's rows and the new row.
            Me.BindingContext = New BindingContext()
        End If
        getXmlds = Nothing
    End Sub

    '***************************************************************
    ' 機能：データライト処理
    '
    ' 引数：なし
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Public Sub DataWrite()
        Dim SetXmltbl As DataTable
        Dim errLineNo As Integer = 0

        Dim xml As String = _XmlFilePath
        If System.IO.File.Exists(xml) Then
            ' The table is the one that DataRead bound.
            SetXmltbl = CType(Me.DataSource, DataSet).Tables(_XmlTableName)
            ' The configured name is the element name that the rows are written under.
            SetXmltbl.TableName = _XmlTableName
            Dim rc As DataRowCollection = SetXmltbl.Rows
            '削除した行をカット
            For lpCount As Integer = 0 To SetXmltbl.Rows.Count - 1
                ' Grid rows and table rows are matched by position: a row is deleted when the grid
                ' row at the same index has mode 10 or more.
                If SetXmltbl.Rows.Count >= errLineNo AndAlso CommonTools.ValInt(Me.Item(_ModeColumn.Index, errLineNo).Value) >= 10 Then
                    SetXmltbl.Rows(errLineNo).Delete()
                Else
                    errLineNo = errLineNo + 1
                End If
            Next
            '入力可能行を行から外す（foreachした時に不具合が出る）
            Dim RemoveRowsFlg As Boolean = False
            For Each rw As DataGridViewRow In Rows
                If Not rw.IsNewRow Then
                    'チェックボックス対応
                    For Each ColumnInfo As DataGridViewCheckBoxColumn In Me.Columns.OfType(Of DataGridViewCheckBoxColumn)()
                        Dim cell As DataGridViewCell = CType(rw.Cells(ColumnInfo.Index), DataGridViewCell)
                        ' Checkbox cells are stored as 1 or 0, so "True" or "1" becomes 1 and
                        ' anything else, such as "False", becomes 0.
                        If cell.Value.ToString = "True" OrElse cell.Value.ToString = "1" Then
                            cell.Value = 1
                        Else
                            cell.Value = 0
                        End If
                    Next
                End If
            Next
            If RemoveRowsFlg = True Then
                SetXmltbl.Rows.RemoveAt(SetXmltbl.Rows.Count - 1)
            End If
            ' An emptied table gets one blank row, so the file still holds a row element under the
            ' table name.
            If SetXmltbl.Rows.Count = 0 Then
                Dim dr As DataRow = SetXmltbl.NewRow
                SetXmltbl.Rows.Add(dr)
            End If
            For Each dr As DataRow In SetXmltbl.Rows
                For i As Integer = 0 To SetXmltbl.Columns.Count - 1
                    ' DataTable.WriteXml leaves out DBNull fields, so replacing them with empty
                    ' strings makes every column appear as an element, empty where there is no
                    ' value.
                    If IsDBNull(dr(i)) Then dr(i) = String.Empty
                Next
            Next
            ' The output is indented, with an XML declaration in
            ' GlobalConst.ApplicationDefalutEncoding. The file is opened, and so emptied, only
            ' once the rows are ready, and it is closed even when writing fails.
            Using sw As New XmlTextWriter(xml, GlobalConst.ApplicationDefalutEncoding)
                sw.Formatting = Formatting.Indented
                sw.WriteStartDocument()
                SetXmltbl.WriteXml(sw)
                sw.WriteEndDocument()
            End Using
            ' Clones the table's structure into abc.
            Dim abc As DataTable = SetXmltbl.Clone
        End If
    End Sub

    '***************************************************************
    ' 機能：キー設定
    '
    ' 引数：なし
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Public Sub AddPrimaryKey(AddKeyName As String)
        ' Keys accumulate until DeletePrimaryKey clears them.
        _PrimaryKey.Add(AddKeyName)
    End Sub

    '***************************************************************
    ' 機能：キークリア
    '
    ' 引数：なし
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Public Sub DeletePrimaryKey()
        _PrimaryKey.Clear()
    End Sub

    '***************************************************************
    ' 機能：キー存在処理
    '
    ' 引数：なし
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Private Function keyCheck(row As DataRow) As Boolean
        ' With no keys, returns True only when every field of the row is empty. With keys,
        ' returns True when the row has an empty value in any key.
        Dim keydataCheck As Boolean = False
        Dim errFlg As Boolean = False
        If _PrimaryKey.Count = 0 Then
            For lpCount As Integer = 0 To row.ItemArray.Count - 1
                If Not row(lpCount) Is Nothing AndAlso row(lpCount).ToString <> String.Empty Then
                    keydataCheck = True
                    Exit For
                End If
            Next
            If keydataCheck = False Then
                errFlg = True
            End If
        Else
            For Each lpPK As String In _PrimaryKey
                ' A DBNull key gives an empty string from ToString, so a missing key counts as
                ' empty.
                If row(lpPK).ToString = String.Empty Then
                    errFlg = True
                    Exit For
                End If
            Next
        End If
        Return errFlg
    End Function

    '***************************************************************
    ' 機能：選択カラム設定
    '
    ' 引数：なし
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Public Sub SelectionColumn(ValueColumn As DataGridViewColumn)
        Me._SelectionColumn = ValueColumn
    End Sub

    '***************************************************************
    ' 機能：削除カラム設定
    '
    ' 引数：なし
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Public Sub DeleteColumn(ValueColumn As DataGridViewColumn)
        ' OnCellClick, OnCellValueChanged and IndispensableCheck rely on this column for the
        ' delete button.
        Me._DeleteColumn = ValueColumn
    End Sub

    '***************************************************************
    ' 機能：処理モードカラム設定
    '
    ' 引数：なし
    ' 戻値：なし
    '
    ' 備考：
    '***************************************************************
    Public Sub ModeColumn(ValueColumn As DataGridViewColumn)
        ' The mode column must be set before DataWrite, which reads it for every row, and before
        ' OnCellClick, OnCellEndEdit and OnCellValueChanged will act.
        Me._ModeColumn = ValueColumn
    End Sub

#End Region

End Class
