' A DataGridView subclass that pins every font to the application default at 9 points, makes
' selected cells keep their normal colours, and switches the grid's IME mode to match the column
' of the current cell. Nested column, cell and editing-control types add masked text entry,
' free-text combo boxes, a Japanese-calendar date editor and a dialog column. Each column passes a
' cell template to its base constructor. Each cell names its editing control through EditType, and
' each editing control reports edits back through NotifyCurrentCellDirty so the grid commits them.
' Combo box lists are read from an XML file whose path comes from AppSettings. Exceptions in the
' overrides and handlers go to ErrorCatch.OnError rather than up to the caller.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Linq

''' <summary>
''' DataGridView基底クラス
''' </summary>
Public Class NormalDataGridView
    Inherits DataGridView

    ''' <summary>
    ''' コントロールフォント設定
    ''' </summary>
    Public Overrides Property Font As Font
        Get
            ' The setter below replaces whatever is assigned, so once Font has been set at least
            ' once this returns the application default font at 9 points.
            Return MyBase.Font
        End Get
        Set(value As Font)
            ' The incoming value is discarded. Every assignment builds a new Font from
            ' GlobalConst.ApplicationDefaultFont at 9 points, so no caller can change the face or
            ' size of this grid.
            MyBase.Font = New Font(GlobalConst.ApplicationDefaultFont, 9.0F)
        End Set
    End Property

    ''' <summary>
    ''' NormalDataGridView
    ''' </summary>
    Public Sub New()

        ' The self-assignment is there to run the overridden setter above, so the fixed 9-point
        ' font is in place from construction instead of the inherited font.
        Me.Font = Me.Font
        ' Binding a DataSource will not create columns. Columns must already exist in the designer
        ' or in code, and only those columns are restyled in OnDataSourceChanged and OnRowsAdded.
        Me.AutoGenerateColumns = False
        ' Row height is fixed for users. Columns stay resizable except button columns, which the
        ' overrides below lock.
        Me.AllowUserToResizeRows = False
        ' Users cannot delete rows with the keyboard. Code can still remove rows through the Rows
        ' collection.
        Me.AllowUserToDeleteRows = False
    End Sub

    ''' <summary>
    ''' Runs the base handler first so binding has finished, then restyles every existing column.
    ''' The same loop runs again in OnRowsAdded.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
        Try
            '===============================================共通処理===============================================
            MyBase.OnDataSourceChanged(e)

            '行追加時に選択色を初期化する
            For Each col As DataGridViewColumn In Me.Columns
                ' The selection colours are copied from the normal colours, so a selected cell is
                ' drawn exactly like an unselected one. The assignment happens again on every data
                ' source change and every row add, so later edits to the colours are overwritten.
                col.DefaultCellStyle.SelectionBackColor = col.DefaultCellStyle.BackColor
                col.DefaultCellStyle.SelectionForeColor = col.DefaultCellStyle.ForeColor
                ' A new Font object is created for every column on each call, using the same fixed
                ' face and size as the grid's Font property.
                col.DefaultCellStyle.Font = New Font(GlobalConst.ApplicationDefaultFont, 9.0F)
                'ボタンの場合Resizableプロパティを無効にする
                If col.CellType Is GetType(DataGridViewButtonCell) Then
                    ' The comparison is on the exact cell type, so only columns whose template is
                    ' exactly DataGridViewButtonCell are locked against resizing.
                    col.Resizable = DataGridViewTriState.False
                End If
            Next
            '===============================================共通処理===============================================

        Catch ex As Exception
            ' Any failure in the loop is handed to ErrorCatch.OnError and does not propagate into
            ' the grid's binding code.
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the column restyling each time rows are added, so columns added after the data
    ''' source was bound still get the same look once a row arrives. Standard combo box columns
    ''' additionally get the Popup flat style here.
    ''' </summary>
    Protected Overrides Sub OnRowsAdded(e As DataGridViewRowsAddedEventArgs)
        Try
            '===============================================共通処理===============================================
            MyBase.OnRowsAdded(e)

            '行追加時に選択色を初期化する
            For Each col As DataGridViewColumn In Me.Columns
                ' These are the same selection-colour resets as in OnDataSourceChanged, applied to
                ' all columns on every row-add notification, however many rows were added.
                col.DefaultCellStyle.SelectionBackColor = col.DefaultCellStyle.BackColor
                col.DefaultCellStyle.SelectionForeColor = col.DefaultCellStyle.ForeColor
                col.DefaultCellStyle.Font = New Font(GlobalConst.ApplicationDefaultFont, 9.0F)
                'ボタンの場合Resizableプロパティを無効にする
                If col.CellType Is GetType(DataGridViewButtonCell) Then
                    col.Resizable = DataGridViewTriState.False
                ElseIf col.CellType Is GetType(DataGridViewComboBoxCell) Then
                    ' Matching on the exact type DataGridViewComboBoxCell excludes
                    ' CustumDataGridViewComboBoxCell columns, which set Popup in their own cell
                    ' constructor. The cast assumes such a column is a DataGridViewComboBoxColumn;
                    ' any other column type throws, and the exception is caught below.
                    CType(col, DataGridViewComboBoxColumn).FlatStyle = FlatStyle.Popup
                End If
            Next
            '===============================================共通処理===============================================

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' OnImeModeChanged
    ''' </summary>
    Protected Overrides Sub OnImeModeChanged(e As EventArgs)
        ' Whenever the grid's ImeMode changes, this pushes it back to the mode declared by the
        ' current cell's column. The net effect is that the column's mode wins over outside
        ' changes.
        Try
            ' The base handler runs first, so ImeModeChanged subscribers still see the change
            ' before it may be overridden.
            MyBase.OnImeModeChanged(e)

            ' Nothing is done while there is no current cell or the current cell is a header.
            If CurrentCell Is Nothing OrElse CurrentCell.RowIndex = -1 OrElse CurrentCell.ColumnIndex = -1 Then Return
            ' CellType is the exact template type. The five CustomTextBoxColumn types derive from
            ' DataGridViewTextBoxColumn, so their CellType is DataGridViewTextBoxCell and they are
            ' told apart by the column type below.
            If Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(DataGridViewTextBoxCell) Then
                If TypeOf Me.Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnAlpha Then
                    ' The inequality test matters because assigning ImeMode raises ImeModeChanged
                    ' again and re-enters this method. On the second pass the modes are equal, so
                    ' the recursion stops after one round.
                    If ImeMode <> DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnAlpha).ImeMode Then ImeMode = DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnAlpha).ImeMode
                ElseIf TypeOf Me.Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnHiragana Then
                    If ImeMode <> DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnHiragana).ImeMode Then ImeMode = DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnHiragana).ImeMode
                ElseIf TypeOf Me.Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnKatakana Then
                    If ImeMode <> DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnKatakana).ImeMode Then ImeMode = DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnKatakana).ImeMode
                ElseIf TypeOf Me.Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnKatakanaHalf Then
                    If ImeMode <> DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnKatakanaHalf).ImeMode Then ImeMode = DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnKatakanaHalf).ImeMode
                ElseIf TypeOf Me.Columns(CurrentCell.ColumnIndex) Is CustomTextBoxColumnDisable Then
                    If ImeMode <> DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnDisable).ImeMode Then ImeMode = DirectCast(Me.Columns(CurrentCell.ColumnIndex), CustomTextBoxColumnDisable).ImeMode
                Else
                    ' Plain text box columns leave the grid's IME mode as it is here. OnCellEnter
                    ' instead turns it off when such a cell is entered.
                    Exit Sub
                End If
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(NormalDataGridView.CustumDataGridViewComboBoxCell) Then
                ' Custom combo box columns use their ImeMode property, which defaults to NoControl
                ' unless it has been set.
                If ImeMode <> DirectCast(Me.Columns(CurrentCell.ColumnIndex), NormalDataGridView.CustumDataGridViewComboBoxColumn).ImeMode Then ImeMode = DirectCast(Me.Columns(CurrentCell.ColumnIndex), NormalDataGridView.CustumDataGridViewComboBoxColumn).ImeMode
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(NormalDataGridView.DataGridViewMaskedTextBoxCell) Then
                ' Masked columns default to Alpha. Unlike the text columns, their ImeMode can be
                ' changed.
                If ImeMode <> DirectCast(Me.Columns(CurrentCell.ColumnIndex), NormalDataGridView.CustomMaskedTextBoxColumn).ImeMode Then ImeMode = DirectCast(Me.Columns(CurrentCell.ColumnIndex), NormalDataGridView.CustomMaskedTextBoxColumn).ImeMode
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' OnCellEnter
    ''' </summary>
    Protected Overrides Sub OnCellEnter(e As DataGridViewCellEventArgs)
        ' On entering a cell, the grid's IME mode is set from the column in the same order of type
        ' checks as OnImeModeChanged. Unlike that method, several branches fall back to Off.
        Try
            MyBase.OnCellEnter(e)

            ' Header cells report an index of -1 and are skipped.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Return
            ' The first branch uses the event's indices. The later ElseIf branches read the column
            ' through CurrentCell.
            If Me(e.ColumnIndex, e.RowIndex).OwningColumn.CellType Is GetType(DataGridViewTextBoxCell) Then
                If TypeOf Me.Columns(e.ColumnIndex) Is CustomTextBoxColumnAlpha Then
                    If ImeMode <> DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnAlpha).ImeMode Then ImeMode = DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnAlpha).ImeMode
                ElseIf TypeOf Me.Columns(e.ColumnIndex) Is CustomTextBoxColumnHiragana Then
                    If ImeMode <> DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnHiragana).ImeMode Then ImeMode = DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnHiragana).ImeMode
                ElseIf TypeOf Me.Columns(e.ColumnIndex) Is CustomTextBoxColumnKatakana Then
                    If ImeMode <> DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnKatakana).ImeMode Then ImeMode = DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnKatakana).ImeMode
                ElseIf TypeOf Me.Columns(e.ColumnIndex) Is CustomTextBoxColumnKatakanaHalf Then
                    If ImeMode <> DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnKatakanaHalf).ImeMode Then ImeMode = DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnKatakanaHalf).ImeMode
                ElseIf TypeOf Me.Columns(e.ColumnIndex) Is CustomTextBoxColumnDisable Then
                    If ImeMode <> DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnDisable).ImeMode Then ImeMode = DirectCast(Me.Columns(e.ColumnIndex), CustomTextBoxColumnDisable).ImeMode
                Else
                    ' An ordinary text box column with no custom IME type always gets IME off on
                    ' entry.
                    ImeMode = ImeMode.Off
                    Exit Sub
                End If
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(NormalDataGridView.CustumDataGridViewComboBoxCell) Then
                ' If the grid already has the combo column's mode, the Else sets Off instead. That
                ' Off assignment raises ImeModeChanged, and OnImeModeChanged then reapplies the
                ' mode of whichever column holds the current cell.
                If ImeMode <> DirectCast(Me.Columns(CurrentCell.ColumnIndex), NormalDataGridView.CustumDataGridViewComboBoxColumn).ImeMode Then
                    ImeMode = DirectCast(Me.Columns(CurrentCell.ColumnIndex), NormalDataGridView.CustumDataGridViewComboBoxColumn).ImeMode
                Else
                    ImeMode = ImeMode.Off
                End If
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(NormalDataGridView.CustumDataGridViewDatetimePickerCell) Then
                ' Date columns always disable the IME, with no per-column setting.
                ImeMode = ImeMode.Disable
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(NormalDataGridView.DataGridViewMaskedTextBoxCell) Then
                ' Masked columns follow the same pattern as combo columns: apply the column mode
                ' when it differs, otherwise set Off and let OnImeModeChanged react.
                If ImeMode <> DirectCast(Me.Columns(CurrentCell.ColumnIndex), NormalDataGridView.CustomMaskedTextBoxColumn).ImeMode Then
                    ImeMode = DirectCast(Me.Columns(CurrentCell.ColumnIndex), NormalDataGridView.CustomMaskedTextBoxColumn).ImeMode
                Else
                    ImeMode = ImeMode.Off
                End If
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' OnEditingControlShowing
    ''' </summary>
    Protected Overrides Sub OnEditingControlShowing(e As DataGridViewEditingControlShowingEventArgs)
        ' Runs the base handler first so e.Control is the editing control that is about to be
        ' shown. Then it wires extra behaviour by the column's exact cell type.
        Try
            MyBase.OnEditingControlShowing(e)

            ' Only columns whose cell type is exactly DataGridViewComboBoxCell get the Delete-key
            ' handler. CustumDataGridViewComboBoxCell columns do not match.
            If Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(DataGridViewComboBoxCell) Then
                ' The grid hands its editing control in through e.Control, so this cast depends on
                ' the column being a standard combo box column.
                Dim comboBox As DataGridViewComboBoxEditingControl = CType(e.Control, DataGridViewComboBoxEditingControl)

                ' The grid reuses one editing control across edits. Removing before adding keeps
                ' exactly one handler attached; without it, each new edit would attach another
                ' copy and Delete would run the handler several times.
                RemoveHandler comboBox.KeyDown, AddressOf dataGridViewComboBox_KeyDown
                AddHandler comboBox.KeyDown, AddressOf dataGridViewComboBox_KeyDown
            ElseIf Me(CurrentCell.ColumnIndex, CurrentCell.RowIndex).OwningColumn.CellType Is GetType(CustomDataGridViewEditDialogCell) Then
                ' Dialog cells end the edit as soon as the editor appears, so no in-place typing
                ' happens in them.
                Me.EndEdit()
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' コンボボックスのキー操作
    ''' </summary>
    Private Sub dataGridViewComboBox_KeyDown(sender As Object, e As KeyEventArgs)
        Try
            ' Only the Delete key is handled. All other keys keep the combo box's normal
            ' behaviour.
            If e.KeyCode = Keys.Delete Then '削除キー
                'NULLを代入
                DirectCast(sender, DataGridViewComboBoxEditingControl).SelectedIndex = -1
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' セル編集開始
    ''' </summary>
    Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
        ' This override only calls the base implementation and adds no behaviour.
        MyBase.OnCellBeginEdit(e)
    End Sub

    ''' <summary>
    ''' セル編集完了
    ''' </summary>
    Private Sub NormalDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Me.CellEndEdit
        ' After an edit, a masked cell whose content is only mask characters is reset to an empty
        ' string.
        Try
            ' Both the column and the cell must be the masked types, because the cast on the next
            ' lines reads the cell's CellMask.
            If TypeOf Me.Columns(e.ColumnIndex) Is CustomMaskedTextBoxColumn AndAlso
                       TypeOf Me.Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewMaskedTextBoxCell Then
                Dim mask As String = String.Empty
                ' A per-cell mask takes precedence. The column mask is used only when the cell has
                ' none, which is the same rule used in ReplacedMaskValue and
                ' InitializeEditingControl.
                mask = DirectCast(Me.Rows(e.RowIndex).Cells(e.ColumnIndex), DataGridViewMaskedTextBoxCell).CellMask
                If String.IsNullOrEmpty(mask) Then mask = DirectCast(Me.Columns(e.ColumnIndex), CustomMaskedTextBoxColumn).Mask
                ' A Nothing value is left untouched. A value for which CommonTools.ReplaceMask
                ' returns an empty string is replaced by String.Empty.
                If Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot Nothing AndAlso String.IsNullOrEmpty(CommonTools.ReplaceMask(Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString, mask)) Then
                    Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty 'マスク文字を除いた値が空の場合、値をクリア
                End If
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' ヘッダー文字列変更
    ''' </summary>
    Public Sub HeaderTextChange(No As Integer, Name As String)
        ' No range check is made: No is a zero-based index into Columns, and an index outside the
        ' collection throws ArgumentOutOfRangeException to the caller.
        Columns(No).HeaderText = Name
    End Sub

    ''' <summary>
    ''' 設定タイプ
    ''' </summary>
    Public Enum SpecificType
        確認申請 = 0
        中間検査 = 1
        完了検査 = 2
    End Enum

#Region "文字列変換変更"

    ''' <summary>
    ''' 半角英字変換TextBoxColumn定義
    ''' </summary>
    Public Class CustomTextBoxColumnAlpha
        Inherits DataGridViewTextBoxColumn

        ''' <summary>
        ''' The field is fixed at Alpha by its initializer. Any new instance, including one made by
        ''' the base Clone, reports the same mode without a Clone override.
        ''' </summary>
        Private _ImeMode As ImeMode = ImeMode.Alpha

        ''' <summary>
        ''' This is not an override of any base member. OnCellEnter and OnImeModeChanged reach it
        ''' only after casting the column to this exact type.
        ''' </summary>
        Public ReadOnly Property ImeMode As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property

    End Class

    ''' <summary>
    ''' 全角ひらがな変換TextBoxColumn定義
    ''' </summary>
    Public Class CustomTextBoxColumnHiragana
        Inherits DataGridViewTextBoxColumn

        ''' <summary>
        ''' The mode is fixed at Hiragana. The grid applies it when a cell of this column is
        ''' entered.
        ''' </summary>
        Private _ImeMode As ImeMode = ImeMode.Hiragana

        Public ReadOnly Property ImeMode As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property

    End Class

    ''' <summary>
    ''' 全角カタカナ変換TextBoxColumn定義
    ''' </summary>
    Public Class CustomTextBoxColumnKatakana
        Inherits DataGridViewTextBoxColumn

        ''' <summary>
        ''' The mode is fixed at Katakana. It is read the same way as for the other text column
        ''' types.
        ''' </summary>
        Private _ImeMode As ImeMode = ImeMode.Katakana

        Public ReadOnly Property ImeMode As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property
    End Class

    ''' <summary>
    ''' 半角カタカナ変換TextBoxColumn定義
    ''' </summary>
    Public Class CustomTextBoxColumnKatakanaHalf
        Inherits DataGridViewTextBoxColumn

        ''' <summary>
        ''' The mode is fixed at KatakanaHalf.
        ''' </summary>
        Private _ImeMode As ImeMode = ImeMode.KatakanaHalf

        Public ReadOnly Property ImeMode As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property
    End Class

    ''' <summary>
    ''' 入力不可TextBoxColumn定義
    ''' </summary>
    Public Class CustomTextBoxColumnDisable
        Inherits DataGridViewTextBoxColumn

        ''' <summary>
        ''' The mode is fixed at Disable. Entering such a column turns the IME off completely rather
        ''' than to a specific input mode.
        ''' </summary>
        Private _ImeMode As ImeMode = ImeMode.Disable

        Public ReadOnly Property ImeMode As ImeMode
            Get
                Return _ImeMode
            End Get
        End Property
    End Class

#End Region

#Region "マスク列定義"

    ''' <summary>
    ''' マスク文字列付きColumn定義
    ''' </summary>
    Public Class CustomMaskedTextBoxColumn
        Inherits DataGridViewColumn

        ''' <summary>
        ''' The column-wide mask is Nothing until assigned. A cell's own CellMask, when non-empty,
        ''' is used instead of this value.
        ''' </summary>
        Private _MaskValue As String
        ''' <summary>
        ''' Masked columns default to Alpha. Unlike the fixed text columns, this mode can be set,
        ''' and it is read by OnCellEnter and OnImeModeChanged.
        ''' </summary>
        Private _ImeMode As ImeMode = ImeMode.Alpha

        Public Property Mask As String
            Get
                Return _MaskValue
            End Get
            Set(value As String)
                _MaskValue = value
            End Set
        End Property

        Public Property ImeMode As ImeMode
            Get
                Return _ImeMode
            End Get
            Set(value As ImeMode)
                _ImeMode = value
            End Set
        End Property

        Public Sub New()
            ' Passing a DataGridViewMaskedTextBoxCell as the template makes this column's CellType
            ' that type, which is what the IME and end-edit logic test for.
            MyBase.New(New DataGridViewMaskedTextBoxCell())
        End Sub

        ''' <summary>
        ''' The base Clone copies only the base column properties, so Mask and ImeMode have to be
        ''' copied here. Without this, columns copied by the designer or by code lose their mask and
        ''' IME mode.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Dim dataGridViewColumn As CustomMaskedTextBoxColumn =
                    DirectCast(MyBase.Clone(), CustomMaskedTextBoxColumn)

            'あらかじめセルに書式を設定しておく
            dataGridViewColumn.Mask = Mask
            ' Both custom properties have to be copied onto the clone here. The base Clone sets
            ' only the properties it knows about.
            dataGridViewColumn.ImeMode = ImeMode

            Return dataGridViewColumn
        End Function

    End Class

    ''' <summary>
    ''' マスク文字列付きCell定義
    ''' </summary>
    Public Class DataGridViewMaskedTextBoxCell
        Inherits DataGridViewTextBoxCell

        ''' <summary>
        ''' This is an optional per-cell mask. When it is Nothing or empty, the owning
        ''' CustomMaskedTextBoxColumn's Mask is used.
        ''' </summary>
        Private _CellMask As String
        Private _ReplacedMaskValue As String

        Public Property CellMask As String
            Get
                Return _CellMask
            End Get
            Set(value As String)
                _CellMask = value
            End Set
        End Property

        ''' <summary>
        ''' The grid creates or reuses an editing control of this type when a cell of this class
        ''' enters edit mode.
        ''' </summary>
        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(DataGridViewMaskedTextBoxEditingControl)
            End Get
        End Property

        ''' <summary>
        ''' This override returns the base value unchanged.
        ''' </summary>
        Public Overrides ReadOnly Property DefaultNewRowValue As System.Object
            Get
                Return MyBase.DefaultNewRowValue
            End Get
        End Property

        ''' <summary>
        ''' Returns the cell value after CommonTools.ReplaceMask with the effective mask. The result
        ''' is String.Empty when the column is not a CustomMaskedTextBoxColumn, the value is
        ''' Nothing, or the stripped result is empty.
        ''' </summary>
        Public ReadOnly Property ReplacedMaskValue As String
            Get
                Dim mask As String = String.Empty

                'マスク文字を置き換える
                If TypeOf Me.OwningColumn Is CustomMaskedTextBoxColumn Then
                    mask = Me.CellMask
                    If String.IsNullOrEmpty(mask) Then mask = DirectCast(Me.OwningColumn, CustomMaskedTextBoxColumn).Mask
                    ' ReplaceMask is called twice, once for the emptiness test and once for the
                    ' returned value.
                    If Me.Value IsNot Nothing AndAlso Not String.IsNullOrEmpty(CommonTools.ReplaceMask(Me.Value.ToString, mask)) Then
                        Return CommonTools.ReplaceMask(Me.Value.ToString, mask)
                    End If
                End If
                Return String.Empty
            End Get
        End Property

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Prepares the shared masked editor for this cell. It sets the text unmasked first, then
        ''' strips it with the effective mask and re-enters it under that mask.
        ''' </summary>
        Public Overrides Sub InitializeEditingControl(rowIndex As Integer,
            initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
            ' The base implementation runs first, then the grid's current editing control is
            ' fetched.
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)

            Dim ctl As DataGridViewMaskedTextBoxEditingControl =
                TryCast(DataGridView.EditingControl, DataGridViewMaskedTextBoxEditingControl)

            If ctl IsNot Nothing Then
                ' The grid reuses the editor, so the previous cell's mask would otherwise filter
                ' the raw text being assigned on the next line.
                ctl.Mask = String.Empty
                ' Any formatted value that is not a String, including Nothing, starts the editor
                ' empty.
                ctl.Text = If(TypeOf initialFormattedValue Is String, CType(initialFormattedValue, String), String.Empty)

                Dim str As String
                If _CellMask IsNot Nothing AndAlso _CellMask <> String.Empty Then
                    ' The text is stripped with the mask before the mask is applied, so stored
                    ' literals are not typed into the mask a second time.
                    str = CommonTools.ReplaceMask(ctl.Text, _CellMask)
                    ctl.Mask = _CellMask
                    ctl.Text = str
                    ' A cell mask wins. Exit Sub skips the column mask entirely.
                    Exit Sub
                End If

                Dim column As CustomMaskedTextBoxColumn =
                    TryCast(OwningColumn, CustomMaskedTextBoxColumn)
                ' If the column is not a CustomMaskedTextBoxColumn either, the editor stays
                ' without a mask and shows the raw text.
                If column IsNot Nothing Then
                    str = CommonTools.ReplaceMask(ctl.Text, column.Mask)
                    ctl.Mask = column.Mask
                    ctl.Text = str
                End If
            End If

        End Sub

    End Class

    ''' <summary>
    ''' マスク文字列付き編集Control定義
    ''' </summary>
    Public Class DataGridViewMaskedTextBoxEditingControl
        Inherits MaskedTextBox
        Implements IDataGridViewEditingControl

        ''' <summary>
        ''' The grid that hosts this control. It is assigned by the grid through
        ''' EditingControlDataGridView and used to report edits.
        ''' </summary>
        Private _DataGridView As DataGridView
        Private _RowIndex As Integer
        ''' <summary>
        ''' Set on every text change. The grid reads and resets it through
        ''' EditingControlValueChanged.
        ''' </summary>
        Private _ValueChanged As Boolean

        ''' <summary>
        ''' Reading goes through GetEditingControlFormattedValue, which may rewrite Text before
        ''' returning it.
        ''' </summary>
        Public Property EditingControlFormattedValue As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return Me.GetEditingControlFormattedValue(DataGridViewDataErrorContexts.Formatting)
            End Get
            Set(value As Object)
                ' Assigning Text here raises OnTextChanged, which marks the cell dirty.
                Me.Text = CType(value, String)
            End Set
        End Property

        Public Sub New()
            ' Tab is left to the grid so it moves between cells rather than into the editor.
            Me.TabStop = False
        End Sub

        Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                Return _DataGridView
            End Get
            Set(value As DataGridView)
                _DataGridView = value
            End Set
        End Property

        Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                Return _RowIndex
            End Get
            Set(value As Integer)
                _RowIndex = value
            End Set
        End Property

        Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                Return _ValueChanged
            End Get
            Set(value As Boolean)
                _ValueChanged = value
            End Set
        End Property

        Public ReadOnly Property EditingPanelCursor As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return MyBase.Cursor
            End Get
        End Property

        Public ReadOnly Property RepositionEditingControlOnValueChange As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        Public Function GetEditingControlFormattedValue(context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            ' For masks containing the digit placeholders 0 or #, the text is narrowed with
            ' StrConv (full-width to half-width) and every - and + is removed, so full-width "１２３"
            ' becomes "123". Because Text is reassigned, each read of the formatted value also
            ' raises OnTextChanged.
            If Me.Mask.IndexOf("0") >= 0 OrElse Me.Mask.IndexOf("#") >= 0 Then
                Me.Text = StrConv(Me.Text, VbStrConv.Narrow).Replace("-", "").Replace("+", "")
            End If
            Return Me.Text
        End Function

        Public Sub ApplyCellStyleToEditingControl(
        dataGridViewCellStyle As DataGridViewCellStyle) Implements _
            IDataGridViewEditingControl.ApplyCellStyleToEditingControl

            ' Font and colours come from the cell style. Only alignment needs the mapping below.
            Me.Font = dataGridViewCellStyle.Font
            Me.ForeColor = dataGridViewCellStyle.ForeColor
            Me.BackColor = dataGridViewCellStyle.BackColor

            ' Grid alignments map onto three horizontal ones: any Center maps to Center, any Right
            ' to Right, and everything else, including NotSet, to Left.
            Select Case dataGridViewCellStyle.Alignment
                Case DataGridViewContentAlignment.TopCenter,
                         DataGridViewContentAlignment.MiddleCenter,
                         DataGridViewContentAlignment.BottomCenter

                    Me.TextAlign = HorizontalAlignment.Center
                Case DataGridViewContentAlignment.TopRight,
                         DataGridViewContentAlignment.MiddleRight,
                         DataGridViewContentAlignment.BottomRight

                    Me.TextAlign = HorizontalAlignment.Right
                Case Else
                    Me.TextAlign = HorizontalAlignment.Left
            End Select
        End Sub

        Public Function EditingControlWantsInputKey(
                 keyData As Keys, dataGridViewWantsInputKey As Boolean) As Boolean Implements _
                 IDataGridViewEditingControl.EditingControlWantsInputKey

            ' Check for the arrow keys.
            Select Case keyData And Keys.KeyCode
                ' These keys move the caret inside the editor instead of moving to another cell.
                Case Keys.Right, Keys.Left, Keys.Home, Keys.End
                    Return True
                Case Else
                    ' For other keys, the editor takes the key only when the grid does not want
                    ' it.
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function

        Public Sub PrepareEditingControlForEdit(selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            ' When the grid asks for select-all, everything is selected. Otherwise the caret goes
            ' to the end of the text.
            If selectAll Then
                Me.SelectAll()
            Else
                Me.SelectionStart = Me.TextLength
            End If
        End Sub

        ''' <summary>
        ''' Every text change, including ones made from code, marks the value as changed and the
        ''' current cell as dirty so the grid commits it on end edit.
        ''' </summary>
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            Try
                MyBase.OnTextChanged(e)

                ' Notify the DataGridView that the contents of the cell
                ' have changed.
                _ValueChanged = True
                ' This needs the grid to have been assigned. A failure here is reported through
                ' ErrorCatch.OnError.
                _DataGridView.NotifyCurrentCellDirty(True)
            Catch ex As Exception
                ErrorCatch.OnError(ex, True)
            End Try
        End Sub
        ''' <summary>
        ''' プロンプトとリテラルを除いた入力値を取得
        ''' </summary>
        Public Function GetReplacedMask() As String
            ' Returns only the typed characters. For mask 000-0000 with 123-4567 entered, the
            ' result is 1234567.
            Dim returnValue As String = String.Empty
            Dim orgFormat As MaskFormat = Me.TextMaskFormat
            ' TextMaskFormat is switched only for the duration of the read and then restored, so
            ' Text and the formatted value keep their usual format afterwards.
            Me.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals
            returnValue = Me.Text
            Me.TextMaskFormat = orgFormat
            Return returnValue
        End Function
    End Class
#End Region

#Region "コンボボックス件"

    ''' <summary>
    ''' リストボックス項目追加
    ''' </summary>
    ''' <param name="listName">選択リスト名</param>
    ''' <param name="gridComboBoxColumn">DataGridViewComboBoxColumn</param>
    Public Sub ComboBoxItemsAdd(ByVal listName As String, ByVal gridComboBoxColumn As DataGridViewComboBoxColumn)
        ' Appends a blank entry and then every Item of the named list to the column's Items.
        ' Existing items are kept, so calling it twice duplicates the list.
        Dim comboboxColumn As DataGridViewComboBoxColumn = gridComboBoxColumn
        ' The list file path comes from AppSettings. The file is loaded again on every call.
        Dim listPath As String = AppSettings.GetFilePath_選択リスト
        Dim listDocument As XDocument

        ' If the file is missing, nothing is added, not even the blank entry.
        If System.IO.File.Exists(listPath) Then
            listDocument = XDocument.Load(listPath)

            ' The blank first entry lets the user pick no value.
            comboboxColumn.Items.Add(String.Empty)
            'リストの値を設定する
            For Each Item As XElement In listDocument.Descendants("選択リスト").Descendants(listName).Descendants("Item")
                ' Every Item element below any element named listName below a 選択リスト element is
                ' added. For example, listName X over Item elements A and B gives the items blank,
                ' A, B.
                comboboxColumn.Items.Add(Item.Value)
            Next
        End If

    End Sub

    ''' <summary>
    ''' CustumDataGridViewComboBoxColumn項目追加
    ''' </summary>
    ''' <param name="listName">選択リスト名</param>
    ''' <param name="cell">CustumDataGridViewComboBoxCell</param>
    ''' <remarks>GetFilePath_内の選択リストファイルを読み込み、渡されたセルにリストの内容を追加する</remarks>
    Public Sub CellComboBoxItemsAdd(ByVal listName As String, ByRef cell As CustumDataGridViewComboBoxCell)
        ' This works the same as ComboBoxItemsAdd but fills a single cell's Items, so different
        ' rows of one column can hold different lists.
        Dim listPath As String = AppSettings.GetFilePath_選択リスト
        Dim listDocument As XDocument
        If System.IO.File.Exists(listPath) Then
            listDocument = XDocument.Load(listPath)

            ' The blank entry is added only when the file exists, just as in ComboBoxItemsAdd.
            cell.Items.Add(String.Empty)
            'リストの値を設定する
            For Each Item As XElement In listDocument.Descendants("選択リスト").Descendants(listName).Descendants("Item")
                cell.Items.Add(Item.Value)
            Next
        End If

    End Sub



    ''' <summary>
    ''' 変更項目コンボボックスの表示名を追加
    ''' </summary>
    Public Sub SpecificProcessItemsAdd(ByRef cell As CustumDataGridViewComboBoxCell, ByVal type As NormalDataGridView.SpecificType)
        '要素が0個なら追加
        If cell.Items.Count = 0 Then
            ' An empty cell is filled from the list named 特定工程, which itself starts with a blank.
            ' A non-empty cell instead gets a blank inserted at index 0, so items A and B become
            ' blank, A, B, and each further call inserts another blank.
            CellComboBoxItemsAdd("特定工程", cell)
        Else
            '空白をインサート
            cell.Items.Insert(0, String.Empty)
        End If

    End Sub

    ''' <summary>
    ''' 指定列の日付を和暦にして隣の列に設定
    ''' </summary>
    Public Sub Set和暦(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs, ByVal colName As String)
        ' The test is on the edited cell's value, but the date parsed is the colName cell of the
        ' same row. The result always goes to the column just right of the edited one.
        If DirectCast(sender, DataGridView)(e.ColumnIndex, e.RowIndex).Value IsNot Nothing Then
            Dim result As Date
            ' If colName does not parse as a date, nothing is written and the neighbouring cell
            ' keeps its previous value.
            If Date.TryParse(DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(colName).Value.ToString, result) Then
                ' The date is converted by CommonTools.DateJapaneseFormat. Writing to
                ' e.ColumnIndex + 1 requires a column to exist to the right of the edited one.
                DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value = CommonTools.DateJapaneseFormat(result)
                Exit Sub
            End If
        Else
            ' An empty edited cell clears the neighbouring cell.
            DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' CustumDataGridViewComboBoxColumn定義
    ''' </summary>
    Public Class CustumDataGridViewComboBoxColumn
        Inherits DataGridViewColumn
        ''' <summary>
        ''' This defaults to ImeMode.NoControl (0) until set. OnCellEnter and OnImeModeChanged apply
        ''' it through a cast to this type.
        ''' </summary>
        Private _imeMode As System.Windows.Forms.ImeMode
        ''' <summary>
        ''' The length limit enforced while typing. It defaults to 0, and at 0 any typed text is cut
        ''' to an empty string in the editor's OnTextChanged, so it has to be set to a positive
        ''' length.
        ''' </summary>
        Private _maxLength As Integer

        Public Sub New()
            ' The template makes CellType CustumDataGridViewComboBoxCell, which the grid's IME
            ' logic and the editor's checks compare against.
            MyBase.New(New CustumDataGridViewComboBoxCell())
        End Sub

        Public Property ImeMode() As System.Windows.Forms.ImeMode
            Get
                Return _imeMode
            End Get
            Set(ByVal value As System.Windows.Forms.ImeMode)
                _imeMode = value
            End Set
        End Property

        Public Property MaxLength() As Integer
            Get
                Return _maxLength
            End Get
            Set(ByVal value As Integer)
                _maxLength = value
            End Set
        End Property

        ''' <summary>
        ''' Only CustumDataGridViewComboBoxCell templates are accepted, so every cell of this column
        ''' can be cast to that type.
        ''' </summary>
        Public Overrides Property CellTemplate() As DataGridViewCell
            Get
                Return MyBase.CellTemplate
            End Get
            Set(ByVal value As DataGridViewCell)
                'CustumDataGridViewComboBoxCellでない場合、
                'InvalidCastExceptionをスローする
                If Not TypeOf value Is CustumDataGridViewComboBoxCell Then
                    ' Any other cell type is rejected before the base template changes.
                    Throw New InvalidCastException( _
                        "DataGridViewCustumComboBoxCellオブジェクトを指定してください。")
                End If
                MyBase.CellTemplate = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' CustumDataGridViewComboBoxCell定義
    ''' </summary>
    Public Class CustumDataGridViewComboBoxCell
        Inherits DataGridViewComboBoxCell
        Public Sub New()
            ' Popup is set per cell here, since OnRowsAdded matches only standard combo box cells.
            Me.FlatStyle = FlatStyle.Popup

        End Sub

        '初期化処理
        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            ' After the base setup, the editor is switched to DropDown so users can type values
            ' that are not in the list.
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)

            Dim ctl As CustumDataGridViewComboBoxEditingControl = TryCast(DataGridView.EditingControl, CustumDataGridViewComboBoxEditingControl)
            ' TryCast leaves other editor types unchanged.
            If ctl IsNot Nothing Then
                'ユーザーが自由に文字を入力できるようにする
                ctl.DropDownStyle = ComboBoxStyle.DropDown
            End If
        End Sub

        'セルが編集中に使用するコントロールの型
        Public Overrides ReadOnly Property EditType() As Type
            Get
                ' The grid creates the custom combo editor for these cells, and OnTextChanged and
                ' Validating below rely on that.
                Return GetType(CustumDataGridViewComboBoxEditingControl)
            End Get
        End Property

        'セルの値の型
        Public Overrides ReadOnly Property ValueType() As Type
            Get
                ' An Object value type allows typed text as well as list entries to be stored.
                Return GetType(Object)
            End Get
        End Property

        '新しい行のデフォルト値
        Public Overrides ReadOnly Property DefaultNewRowValue() As Object
            Get
                ' This override returns the base value unchanged.
                Return MyBase.DefaultNewRowValue
            End Get
        End Property

    End Class

    ''' <summary>
    ''' CustumDataGridViewComboBox編集コントロール
    ''' </summary>
    Public Class CustumDataGridViewComboBoxEditingControl
        Inherits ComboBox
        Implements IDataGridViewEditingControl

        ''' <summary>
        ''' The hosting grid, set through EditingControlDataGridView and used for the dirty
        ''' notification.
        ''' </summary>
        Private dataGridView As DataGridView
        Private rowIndex As Integer
        ''' <summary>
        ''' Set on every non-empty text change and exposed to the grid through
        ''' EditingControlValueChanged.
        ''' </summary>
        Private valueChanged As Boolean

        Public Sub New()
            Me.TabStop = False
        End Sub

        Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            ' The formatted value is the typed or selected text, not SelectedItem, so free text
            ' passes through.
            Return Me.Text
        End Function

        Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return Me.GetEditingControlFormattedValue(DataGridViewDataErrorContexts.Formatting)
            End Get
            Set(ByVal value As Object)
                ' Text is applied only while the grid has an editing control active. Otherwise the
                ' assignment is ignored.
                If Me.dataGridView.EditingControl IsNot Nothing Then
                    Me.Text = CType(value, String)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Only font and colours are taken from the cell style. Alignment is not applied.
        ''' </summary>
        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Me.Font = dataGridViewCellStyle.Font
            Me.ForeColor = dataGridViewCellStyle.ForeColor
            Me.BackColor = dataGridViewCellStyle.BackColor
        End Sub

        Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                Return Me.dataGridView
            End Get
            Set(ByVal value As DataGridView)
                Me.dataGridView = value
            End Set
        End Property

        Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                Return Me.rowIndex
            End Get
            Set(ByVal value As Integer)
                Me.rowIndex = value
            End Set
        End Property

        Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                Return Me.valueChanged
            End Get
            Set(ByVal value As Boolean)
                Me.valueChanged = value
            End Set
        End Property

        Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            ' カーソルキーで、キーが押された時選択が解除されないようにする
            Select Case keyData And Keys.KeyCode
                ' These keys stay in the editor for caret movement. Other keys go to the editor
                ' only when the grid does not want them.
                Case Keys.Left, Keys.Right, Keys.Home, Keys.End
                    Return True
                Case Else
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function

        Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return MyBase.Cursor
            End Get
        End Property

        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            'もしselectAllがTrueなら、すべて選択
            If selectAll Then
                ' When selectAll is False the current selection is left as it is.
                Me.SelectAll()
            End If
        End Sub

        Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                'ValueChanged時、コントロールをリポジショニングしない
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Enforces the column's MaxLength while typing and marks the cell dirty. Empty text is
        ''' neither truncated nor reported as a change.
        ''' </summary>
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            Try
                'TextChangedが発生したことをDataGridViewに知らせる
                'イベントを発生させる
                MyBase.OnTextChanged(e)

                '編集中の値が変更されたことを表す
                If Not String.IsNullOrEmpty(Me.Text) Then
                    ' Returns early while the editor is not attached to a grid or there is no
                    ' current cell.
                    Dim currentgdv As DataGridView = Me.EditingControlDataGridView
                    If currentgdv Is Nothing OrElse currentgdv.CurrentCell Is Nothing Then Return
                    ' The exact cell type must match, which keeps the cast to
                    ' CustumDataGridViewComboBoxColumn below valid.
                    If currentgdv.Rows(Me.EditingControlRowIndex).Cells(currentgdv.CurrentCell.ColumnIndex).OwningColumn.CellType IsNot GetType(CustumDataGridViewComboBoxCell) Then Return
                    Dim currentCell As CustumDataGridViewComboBoxCell = CType(currentgdv.Rows(Me.EditingControlRowIndex).Cells(currentgdv.CurrentCell.ColumnIndex), CustumDataGridViewComboBoxCell)
                    ' The limit comes from the column, so all rows share one MaxLength.
                    Dim maxLength As Integer = DirectCast(currentgdv.Columns(currentgdv.CurrentCell.ColumnIndex), CustumDataGridViewComboBoxColumn).MaxLength

                    ' For MaxLength 5, typing abcdefg with the caret at 7 leaves abcde with the
                    ' caret at 5. The reassignment raises this handler again, but the length then
                    ' equals the limit and nothing more is cut.
                    If Me.EditingControlFormattedValue.ToString.Length > maxLength Then
                        '桁数オーバー時の文字列をカスタマイズ
                        '入力位置を保持
                        Dim selectionStart As Integer = Me.SelectionStart
                        ' The caret is parked at 0 before the text is replaced and restored
                        ' afterwards, clamped to the new length.
                        Me.SelectionStart = 0
                        Me.EditingControlFormattedValue = Me.EditingControlFormattedValue.ToString.Substring(0, maxLength)
                        Me.SelectionStart = Math.Min(maxLength, selectionStart)
                    End If

                    Me.valueChanged = True
                    ' Marking the cell dirty makes the grid commit the value on end edit.
                    Me.dataGridView.NotifyCurrentCellDirty(True)
                End If
            Catch ex As Exception
                ErrorCatch.OnError(ex, True)
            End Try
        End Sub

        ''' <summary>
        ''' セルバリデートイベントハンドラー
        ''' </summary>
        Private Sub DataGridViewCustumComboBoxEditingControl_Validating(sender As Object, e As CancelEventArgs) Handles Me.Validating
            ' On leaving the editor, typed text that is not in the cell's list is added to that
            ' cell's Items before it is stored. This keeps the value among the cell's items so it
            ' can be shown.
            Try
                Dim currentgdv As DataGridView = Me.EditingControlDataGridView
                ' Non-custom combo cells are ignored. The casts below depend on this check.
                If currentgdv.Rows(Me.EditingControlRowIndex).Cells(currentgdv.CurrentCell.ColumnIndex).OwningColumn.CellType IsNot GetType(CustumDataGridViewComboBoxCell) Then Exit Sub
                Dim currentCell As CustumDataGridViewComboBoxCell = CType(currentgdv.Rows(Me.EditingControlRowIndex).Cells(currentgdv.CurrentCell.ColumnIndex), CustumDataGridViewComboBoxCell)
                ' Items belong to this one cell, so a new entry does not appear in other rows.
                If Not currentCell.Items.Contains(Me.EditingControlFormattedValue) Then
                    currentCell.Items.Add(Me.EditingControlFormattedValue)
                End If
                ' The value is written straight to the cell instead of waiting for the grid's
                ' normal commit.
                currentCell.Value = Me.EditingControlFormattedValue
            Catch ex As Exception
                ErrorCatch.OnError(ex, True)
            End Try
        End Sub

    End Class

#End Region

#Region "日付選択列定義"

    ''' <summary>
    ''' A column whose cells edit dates through the Japanese calendar editing control.
    ''' </summary>
    Public Class CustumDataGridViewDatePickerColumn
        Inherits DataGridViewColumn

#Region "コンストラクタ"

        Public Sub New()
            ' The template makes CellType CustumDataGridViewDatetimePickerCell, which OnCellEnter
            ' matches to disable the IME.
            MyBase.New(New CustumDataGridViewDatetimePickerCell())
        End Sub

#End Region

#Region "プロパティ"

        Public Overrides Property CellTemplate() As DataGridViewCell
            Get
                Return MyBase.CellTemplate
            End Get
            Set(ByVal value As DataGridViewCell)
                ' Other cell types are rejected so every cell in this column is a date picker
                ' cell.
                If Not TypeOf value Is CustumDataGridViewDatetimePickerCell Then

                    Throw New InvalidCastException(
                        "CustumDataGridViewDatetimePickerCellオブジェクトを指定してください。")
                End If
                MyBase.CellTemplate = value
            End Set
        End Property

#End Region

    End Class

#End Region

#Region "日付選択セル定義"


    ''' <summary>
    ''' A text cell that edits through the calendar control and stores its value as a formatted date
    ''' string.
    ''' </summary>
    Public Class CustumDataGridViewDatetimePickerCell
        Inherits DataGridViewTextBoxCell

        Public Sub New()

        End Sub

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)

            ' DirectCast throws if the grid's editor is not the calendar control. EditType below
            ' makes sure it is.
            Dim ctl As CustumDataGridViewDatetimePickerEditingControl = DirectCast(Me.DataGridView.EditingControl, CustumDataGridViewDatetimePickerEditingControl)
            If Me.Value Is Nothing Then
                ' An empty cell starts the editor with a null date.
                ctl.SetValue(New System.Nullable(Of DateTime))
            Else
                ' The stored string passes through CommonTools.ReplaceCalendar and then
                ' CommonTools.ValDate before it reaches the editor.
                ctl.SetValue(New System.Nullable(Of DateTime)(CommonTools.ValDate(CommonTools.ReplaceCalendar(Me.Value.ToString))))
            End If

        End Sub

        ''' <summary>
        ''' The grid builds the calendar control as this cell's editor.
        ''' </summary>
        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(CustumDataGridViewDatetimePickerEditingControl)
            End Get
        End Property

        ''' <summary>
        ''' Object lets the cell hold the formatted date string produced below.
        ''' </summary>
        Public Overrides ReadOnly Property ValueType As Type
            Get
                Return GetType(Object)
            End Get
        End Property

        ''' <summary>
        ''' New rows start with no date rather than a default date.
        ''' </summary>
        Public Overrides ReadOnly Property DefaultNewRowValue As Object
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Converts the editor's value to a date and hands the base parser a string in the
        ''' yyyy年MM月dd日 format, so stored values share that layout.
        ''' </summary>
        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As System.Windows.Forms.DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            If formattedValue IsNot Nothing Then
                ' CDate throws if the value cannot be converted. There is no Try here, so the
                ' exception goes to the caller.
                Dim dateValue As Date = CDate(formattedValue)
                Return MyBase.ParseFormattedValue(dateValue.ToString("yyyy年MM月dd日"), cellStyle, formattedValueTypeConverter, valueTypeConverter)
            Else
                ' A Nothing value is stored as Nothing, which clears the cell.
                Return Nothing
            End If
        End Function

    End Class

    ''' <summary>
    ''' The calendar control adapted as a grid editor. Edits reach the cell through OnTextChanged
    ''' and through the inner text box handler below.
    ''' </summary>
    Public Class CustumDataGridViewDatetimePickerEditingControl
        Inherits JapaneseCalendarControl
        Implements IDataGridViewEditingControl

        Private dataGridView As DataGridView
        Private rowIndex As Integer
        ''' <summary>
        ''' Public, unlike the other editors' flags. It is set on text changes and read by the grid
        ''' through EditingControlValueChanged.
        ''' </summary>
        Public valueChanged As Boolean

        Public Sub New()
            Me.TabStop = False
            ' The control's label is hidden so only the input fits in the cell.
            Me.CalendarJpLabel.Visible = False
        End Sub

        Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            ' The value is whatever the base control's GetValue returns.
            Return Me.GetValue()
        End Function

        Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return Me.GetEditingControlFormattedValue(DataGridViewDataErrorContexts.Formatting)
            End Get
            Set(ByVal value As Object)
                ' Only String values are applied, through CDate. Values of any other type are
                ' ignored.
                If TypeOf value Is String Then
                    Me.SetValue(CDate(value))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Only font and colours are taken from the cell style.
        ''' </summary>
        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Me.Font = dataGridViewCellStyle.Font
            Me.ForeColor = dataGridViewCellStyle.ForeColor
            Me.BackColor = dataGridViewCellStyle.BackColor
        End Sub

        Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                Return Me.dataGridView
            End Get
            Set(ByVal value As DataGridView)
                Me.dataGridView = value
            End Set
        End Property

        Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                Return Me.rowIndex
            End Get
            Set(ByVal value As Integer)
                Me.rowIndex = value
            End Set
        End Property

        Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                Return Me.valueChanged
            End Get
            Set(ByVal value As Boolean)
                Me.valueChanged = value
            End Set
        End Property

        Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            ' カーソルキーで、キーが押された時選択が解除されないようにする
            Select Case keyData And Keys.KeyCode
                ' These keys stay in the editor for caret movement. Other keys go to it only when
                ' the grid does not want them.
                Case Keys.Left, Keys.Right, Keys.Home, Keys.End
                    Return True
                Case Else
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function

        Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return MyBase.Cursor
            End Get
        End Property

        ''' <summary>
        ''' No selection is made when editing starts, whatever selectAll is.
        ''' </summary>
        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        End Sub

        Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                'ValueChanged時、コントロールをリポジショニングしない
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Any text change on the control itself marks the cell dirty.
        ''' </summary>
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            Try
                'TextChangedが発生したことをDataGridViewに知らせる
                'イベントを発生させる
                MyBase.OnTextChanged(e)
                '編集中の値が変更されたことを表す
                Me.valueChanged = True
                ' The grid reference must already be set by the time text changes.
                Me.dataGridView.NotifyCurrentCellDirty(True)
            Catch ex As Exception
                ErrorCatch.OnError(ex, True)
            End Try
        End Sub

        ''' <summary>
        ''' As the inner text box changes, a parsable date is written to the cell at once, through
        ''' CommonTools.DateNormalFormat. Partial or invalid input leaves the cell as it was.
        ''' </summary>
        Private Sub CalendarJpTextBox_TextChanged(sender As Object, e As EventArgs) Handles CalendarJpTextBox.TextChanged
            Dim result As Date
            Try
                ' Changes made before the control is attached to a grid are ignored.
                If Me.EditingControlDataGridView IsNot Nothing Then
                    Dim dgv As DataGridView = Me.EditingControlDataGridView
                    ' The cast assumes the current column holds date picker cells. Otherwise the
                    ' error is reported through ErrorCatch.OnError.
                    Dim cell As CustumDataGridViewDatetimePickerCell = DirectCast(dgv.Rows(Me.EditingControlRowIndex).Cells(dgv.CurrentCell.ColumnIndex), CustumDataGridViewDatetimePickerCell)

                    If Me.EditingControlFormattedValue IsNot Nothing Then
                        If CommonTools.DateTryParse(Me.EditingControlFormattedValue.ToString, result) Then
                            'セルの値を設定
                            cell.Value = CommonTools.DateNormalFormat(result)
                            '編集中の値が変更されたことを表す
                            Me.valueChanged = True
                            ' Only a successful parse marks the cell dirty.
                            Me.dataGridView.NotifyCurrentCellDirty(True)
                        End If
                    Else
                        ' A Nothing value from the control clears the cell.
                        cell.Value = Nothing
                    End If
                End If
            Catch ex As Exception
                ErrorCatch.OnError(ex, True)
            End Try
        End Sub

    End Class

#End Region


#Region "ダイアログ追加列定義"

    ''' <summary>
    ''' A column for cells that are edited through a dialog instead of in place. It also carries a
    ''' master type for whoever opens that dialog.
    ''' </summary>
    Public Class CustomDataGridViewEditDialogColumn
        Inherits DataGridViewColumn
        'マスター種別
        Private _masterType As GlobalConst.マスタ種別

        ''' <summary>
        ''' The master type is stored only here. Nothing in this class reads it.
        ''' </summary>
        Public Property MasterType() As GlobalConst.マスタ種別
            Get
                Return _masterType
            End Get
            Set(ByVal value As GlobalConst.マスタ種別)
                _masterType = value
            End Set
        End Property

        Public Sub New()
            ' The constructor's template makes CellType CustomDataGridViewEditDialogCell, which
            ' OnEditingControlShowing tests to end editing at once.
            MyBase.New(New CustomDataGridViewEditDialogCell)
        End Sub

        Public Overrides Property CellTemplate() As DataGridViewCell
            Get
                ' Each read returns a new cell, not the template stored through the setter or the
                ' constructor.
                Return New CustomDataGridViewEditDialogCell
            End Get
            Set(ByVal value As DataGridViewCell)
                'CustomDataGridViewEditDialogCellでない場合、
                'InvalidCastExceptionをスローする
                If Not TypeOf value Is CustomDataGridViewEditDialogCell Then
                    ' Other cell types are rejected before the base template changes.
                    Throw New InvalidCastException( _
                        "CustomDataGridViewEditDialogCellオブジェクトを指定してください。")
                End If
                MyBase.CellTemplate = value
            End Set
        End Property

    End Class

    Public Class CustomDataGridViewEditDialogCell
        Inherits DataGridViewTextBoxCell

        Private _valueChanged As Boolean
        Private _resultValue As String

        Public Sub New()
            MyBase.New()
            ' Each dialog cell wraps its text, so longer values can span several lines if the row
            ' is tall enough.
            Me.Style.WrapMode = DataGridViewTriState.True
        End Sub
        Public Overrides ReadOnly Property ValueType() As Type
            Get
                ' Object lets the cell hold values of any type.
                Return GetType(Object)
            End Get
        End Property

        Public ReadOnly Property ValueChanged As Boolean
            Get
                Return _valueChanged
            End Get
        End Property

        Public ReadOnly Property ResultValue As String
            Get
                Return _resultValue
            End Get
        End Property

    End Class

#End Region

End Class
