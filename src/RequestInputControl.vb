' Hosts the editing screen for one application document. A left-hand menu grid lists title rows
' and buttons, and each button's event code is passed to an overridable MenuButtonClick so that
' derived screens can swap the form shown in InputPanel. The entity must be supplied through
' LoadEntity or the 申請書 property before Load runs. Load takes a clone of it as the baseline, and
' each save replaces that clone, which InputCheck compares against to detect unsaved edits. The
' check, print, preview and file-creation actions each write the entity to a temporary XML file,
' work from that file, and delete it in a Finally block.
Option Strict On
Option Explicit On

Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Xml.XPath
Imports GrapeCity.ActiveReports.Document

Public Class RequestInputControl
    Inherits MasterUserControl
    Implements 物件更新IF

#Region "メンバー変数"

    ''' <summary>
    ''' Win32 SendMessage is used here only to send WM_SETREDRAW, which turns painting of InputPanel
    ''' off and back on around a swap of its child controls.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As IntPtr
    Private Const WM_SETREDRAW As Integer = &HB
    Private Const Win32False As Integer = 0
    Private Const Win32True As Integer = 1
    ''' <summary>
    ''' The event code of the menu row that SetMenuButtonColor last highlighted. The check actions
    ''' compare against it so they do not reopen the form already on screen.
    ''' </summary>
    Private _currentEventCode As Integer
    Private _申請書 As Entity.申請書

    '編集前のEntityデータ
    Private _initialEntity As Object

    ''' <summary>
    ''' A modeless check-results window that is reused while it is still open. It is closed when the
    ''' control loses focus and before print, data load and file creation.
    ''' </summary>
    Private _checkDialog As 整合性チェックダイアログ

#End Region

#Region "プロパティ"

    Public Property 申請書 As Entity.申請書
        Get
            Return _申請書
        End Get
        Set(ByVal value As Entity.申請書)
            _申請書 = value
        End Set
    End Property

    ''' <summary>
    ''' Reads straight from the current entity, so it throws if no entity has been assigned yet.
    ''' </summary>
    Public ReadOnly Property 物件ID As String Implements 物件更新IF.物件ID
        Get
            Return Me._申請書.物件ID
        End Get
    End Property

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Stores the entity and hands it to EntityController. This must happen before Load fires,
    ''' because Load does nothing when the entity is Nothing.
    ''' </summary>
    Public Sub LoadEntity(ByVal entity As Entity.申請書)
        Me._申請書 = entity
        Dim jsonHelper As New EntityController
        jsonHelper.LoadEntity(_申請書)
    End Sub

#End Region

#Region "イベント処理"

    Private Sub RequestInputControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Without an entity there is nothing to show or to clone as a baseline.
            If Me._申請書 Is Nothing Then
                Exit Sub
            End If

            Dim grid As NormalDataGridView = Me.MenuDataGridView
            grid.Rows.Clear()
            grid.RowTemplate.Height = 34
            grid.CellBorderStyle = DataGridViewCellBorderStyle.None

            Dim entityController As New EntityController
            Dim indexFileController As New IndexFileController
            Me.Label_物件名.Text = _申請書.物件名

            If Me._申請書.基本情報.新規フラグ = True Then

                ' A count of zero means the property has no saved application, so there is no list
                ' screen to return to. Saving a new entity enables the button again.
                If indexFileController.Count申請書(Me._申請書.物件ID) = 0 Then
                    'メインメニューからの新規申請の場合
                    Me.Button_一覧に戻る.Enabled = False
                End If

                '新規作成時、申請書種別の数値に関連して委任する業務を初期化する
                Dim 計画書 = CType(Me._申請書, Entity.申請書_計画書)
                ' Each of the three types pre-fills different fields. The two change types copy
                ' the issuing organisation and representative from the user settings, and only the
                ' minor-change type delegates the certificate task instead of all plan procedures.
                If Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画書 Then
                    '申請書種別が「計画変更（軽微変更(参考様式２)以外）」の場合
                    計画書.計画書.第二面.備考.建築物の名称 = Me._申請書.物件名
                    計画書.委任状.委任する業務.計画書に関する手続きその他業務全て = True
                    計画書.委任状.委任する業務.軽微変更該当証明申請業務 = False
                    計画書.委任状.委任する業務.その他 = False

                ElseIf Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.変更計画書 Then
                    '申請書種別が「計画変更（変更計画通知書）」の場合
                    計画書.計画書.第一面.計画変更_変更計画書.適合判定通知書交付者_機関名 = AppSettings.UserConfig.Organization
                    計画書.計画書.第一面.計画変更_変更計画書.適合判定通知書交付者_代表者名 = AppSettings.UserConfig.Representative
                    計画書.計画書.第二面.備考.建築物の名称 = Me._申請書.物件名
                    計画書.委任状.委任する業務.計画書に関する手続きその他業務全て = True
                    計画書.委任状.委任する業務.軽微変更該当証明申請業務 = False
                    計画書.委任状.委任する業務.その他 = False

                ElseIf Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                    '申請書種別が「計画変更（軽微変更(参考様式２)）」の場合
                    計画書.計画書.第一面.計画変更_軽微変更該当証明申請書.適合判定通知書交付者_機関名 = AppSettings.UserConfig.Organization
                    計画書.計画書.第一面.計画変更_軽微変更該当証明申請書.適合判定通知書交付者_代表者名 = AppSettings.UserConfig.Representative
                    計画書.計画書.第二面.備考.建築物の名称 = Me._申請書.物件名
                    計画書.委任状.委任する業務.計画書に関する手続きその他業務全て = False
                    計画書.委任状.委任する業務.軽微変更該当証明申請業務 = True
                    計画書.委任状.委任する業務.その他 = False
                End If


                ' Offers to copy data from the most recent saved application of the same property
                ' into the new one. Nothing is offered when the index returns an empty or null ID.
                Dim id As String = indexFileController.GetLatest申請書ID(Me._申請書.物件ID)
                If String.IsNullOrEmpty(id) = False Then
                    If MessageBox.Show(Me, "前回の申請書のデータを読み込みますか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        'ファイルパスの取得
                        Dim updateDataFilePath As String = AppSettings.GetDataFilePath(Me._申請書.物件ID, id)

                        entityController.ReadOtherXmlToEntity(updateDataFilePath, Me._申請書, False, False, False)
                    End If
                End If

            End If

            '画面表示時のEntityをクローンして保存
            Me._initialEntity = entityController.CreateClone(Me._申請書)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub RequestInputControl_Leave(sender As Object, e As EventArgs) Handles MyBase.Leave
        Try
            ' Leaving the control closes the check dialog, so it does not stay open over another
            ' screen.
            If _checkDialog IsNot Nothing Then
                _checkDialog.Close()
                _checkDialog = Nothing
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub MenuDataGridView_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles MenuDataGridView.CellPainting
        Try
            If (e.RowIndex < 0) OrElse (e.ColumnIndex < 0) Then
                'ヘッダーは対象外
                Exit Sub
            End If

            Dim row As DataGridViewRow = Me.MenuDataGridView.Rows(e.RowIndex)
            Dim cell As DataGridViewCell = row.Cells(e.ColumnIndex)

            ' A row counts as a section title when its title cell has a value. AddMenuTitleLabel
            ' fills only that cell, and AddMenuInputButton never fills it.
            Dim titleValue As Object = row.Cells(Column_タイトル.Name).Value
            If titleValue IsNot Nothing Then
                If e.ColumnIndex = 0 Then
                    cell.Style.BackColor = GlobalConst.GridHeaderBackColor
                    Dim bounds As Rectangle = e.CellBounds
                    ' Widening the first cell by the button column's width paints the title as one
                    ' band across both columns. Moving it 2 px left and 1 px up lets it cover the
                    ' neighbouring grid lines.
                    bounds.Width += row.Cells(Column_ボタン.Name).Size.Width
                    bounds.X -= 2
                    bounds.Y -= 1
                    Using brush As New SolidBrush(e.CellStyle.BackColor)
                        e.Graphics.FillRectangle(brush, bounds)
                    End Using
                    Using pen As New Pen(Me.MenuDataGridView.GridColor)
                        e.Graphics.DrawRectangle(pen, bounds)
                    End Using
                    TextRenderer.DrawText(e.Graphics, e.FormattedValue.ToString(), e.CellStyle.Font, bounds, e.CellStyle.ForeColor, GlobalConst.GridHeaderBackColor, TextFormatFlags.VerticalCenter)
                End If

                ' Marks every cell of a title row as handled, so the button column draws nothing
                ' of its own and the band painted from column 0 shows through. Button rows fall
                ' through to default painting.
                e.Handled = True
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub MenuDataGridView_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles MenuDataGridView.RowPrePaint
        Try
            ' Removes only the focus rectangle from the paint parts, so a selected menu row shows
            ' no dotted border.
            e.PaintParts = e.PaintParts And Not DataGridViewPaintParts.Focus
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub MenuDataGridView_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles MenuDataGridView.CellClick
        Try
            If (e.RowIndex < 0) OrElse (e.ColumnIndex < 0) Then
                'ヘッダーは対象外
                Exit Sub
            End If

            ' Only clicks in the button column act. Clicks on the title column, or on title rows,
            ' which hold no event code, do nothing here.
            If e.ColumnIndex = Me.MenuDataGridView.Columns(Column_ボタン.Name).Index Then
                Dim eventCode As Integer = CommonTools.ValInt(Me.MenuDataGridView.Rows(e.RowIndex).Cells(Column_イベントコード.Name).Value)
                MenuButtonClick(eventCode)
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Empty here, and every navigation (menu clicks, check results, data load) goes through it. A
    ''' derived screen overrides it to map event codes to input forms.
    ''' </summary>
    Public Overridable Sub MenuButtonClick(ByVal eventCode As Integer)

    End Sub

#End Region

#Region "メニュー"

    ''' <summary>メニューボタンの色を制御します。</summary>
    ''' <param name="eventCode">イベントコード</param>
    Public Sub SetMenuButtonColor(ByVal eventCode As Integer)
        ' Rows with no event code (title rows) are skipped. If no row matches eventCode, every
        ' button turns inactive and _currentEventCode keeps its earlier value.
        For Each row As DataGridViewRow In Me.MenuDataGridView.Rows
            If row.Cells(Column_イベントコード.Name).Value IsNot Nothing Then
                Dim cell As DataGridViewCell = row.Cells(Column_ボタン.Name)
                If Convert.ToInt32(row.Cells(Column_イベントコード.Name).Value) = eventCode Then
                    cell.Style.BackColor = GlobalConst.MenuActiveBackColor
                    cell.Style.SelectionBackColor = GlobalConst.MenuActiveBackColor

                    _currentEventCode = eventCode
                Else
                    cell.Style.BackColor = GlobalConst.MenuUnActiveBackColor
                    cell.Style.SelectionBackColor = GlobalConst.MenuUnActiveBackColor

                End If
            End If
        Next
    End Sub

    Public Sub AddMenuTitleLabel(ByVal titleName As String)
        Dim grid As NormalDataGridView = Me.MenuDataGridView
        ' Rows are appended in call order, so the menu layout follows the order in which a derived
        ' screen calls this and AddMenuInputButton.
        Dim index As Integer = grid.Rows.Add()
        grid.Rows.Item(index).Cells(Column_タイトル.Name).Value = titleName
    End Sub

    Public Sub AddMenuInputButton(ByVal buttonName As String, ByVal eventCode As Integer)
        Dim grid As NormalDataGridView = Me.MenuDataGridView
        Dim index As Integer = grid.Rows.Add()
        grid.Rows.Item(index).Cells(Column_ボタン.Name).Value = buttonName
        ' The event code stored here is what CellClick reads back and what SetMenuButtonColor and
        ' GetCheckErrorEventCode match on.
        grid.Rows.Item(index).Cells(Column_イベントコード.Name).Value = eventCode
    End Sub

#End Region

#Region "入力制御"

    Public Sub ChangeInputPanel(ByVal inputControl As Control)
        Try
            ' Redraw stays off while the old forms are removed and disposed and the new one is
            ' docked. The Finally block turns it back on even if an exception is thrown.
            Me.BeginUpdate()
            For Each ctrl As Control In Me.InputPanel.Controls
                Me.InputPanel.Controls.Remove(ctrl)
                ctrl.Dispose()
            Next
            Me.InputPanel.Controls.Add(inputControl)
            inputControl.Dock = DockStyle.Fill
        Finally
            Me.EndUpdate()
        End Try
    End Sub

    Private Sub BeginUpdate()
        SendMessage(Me.InputPanel.Handle, WM_SETREDRAW, Win32False, 0)
    End Sub

    Private Sub EndUpdate()
        SendMessage(Me.InputPanel.Handle, WM_SETREDRAW, Win32True, 0)
        ' Re-enabling WM_SETREDRAW does not repaint by itself, so Refresh forces InputPanel to
        ' draw its new content.
        Me.InputPanel.Refresh()
    End Sub

#End Region

#Region "ボタン制御"

    Private Sub Button_メインメニューへ_Click(sender As Object, e As EventArgs) Handles Button_メインメニューへ.Click
        Try
            DirectCast(Me.ParentForm, メインメニュー).ChangeMainPanel(New メニュー選択画面(New 物件検索画面), True)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_一覧に戻る_Click(sender As Object, e As EventArgs) Handles Button_一覧に戻る.Click
        Try
            DirectCast(Me.ParentForm, メインメニュー).ChangeMainPanel(New メニュー選択画面(New 申請書一覧画面(Me._申請書.物件ID)), True)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_保存_Click(sender As Object, e As EventArgs) Handles Button_保存.Click
        Try
            Const TITLE As String = "申請書データ保存"

            Dim message As String
            ' The new-entity flag picks between the "create" and "overwrite" wording. After the
            ' first save the flag is cleared, so later saves show the overwrite text.
            If Me._申請書.基本情報.新規フラグ = True Then
                message = "{0} のデータを新規作成します。よろしいですか？"
            Else
                message = "{0} のデータを上書保存します。よろしいですか？"
            End If
            If MessageBox.Show(String.Format(message, Me._申請書.物件名 & Environment.NewLine & Me._申請書.申請書種別名), TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If

            Dim propertyDirPath As String = Path.Combine(AppSettings.UserConfig.DataPath, Me._申請書.物件ID)
            ' Each property gets its own folder under the configured data path, created on first
            ' save.
            If Directory.Exists(propertyDirPath) = False Then
                Directory.CreateDirectory(propertyDirPath)
            End If

            'ファイルパスの取得
            Dim dataFilePath As String = AppSettings.GetDataFilePath(Me._申請書.物件ID, Me._申請書.申請書ID)
            '排他ファイルチェック
            If File.Exists(dataFilePath) Then
                ' An existing file that CheckFileWriting reports as not writable stops the save
                ' before the entity is changed, so no dates or flags are stamped.
                If CommonTools.CheckFileWriting(dataFilePath) = False Then
                    MessageBox.Show(String.Format("ファイルが使用されています、{0}できませんでした。", "保存"), TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            End If

            Dim jsonHelper As New EntityController
            Dim indexFileController As New IndexFileController

            'データにバージョン情報を設定
            Me._申請書.基本情報.バージョン = GlobalConst.ApplicationVersion

            '新規作成の場合は作成日を設定
            If Me._申請書.基本情報.新規フラグ = True Then
                Me._申請書.基本情報.作成日 = DateTime.Now
                ' Clearing the flag makes the next save an overwrite, makes delete possible and
                ' stops Load from pre-filling again. The back button is enabled because the
                ' property now has at least one application.
                Me._申請書.基本情報.新規フラグ = False
                Me.Button_一覧に戻る.Enabled = True
            End If

            'データの更新時間を設定
            Me._申請書.基本情報.更新日 = DateTime.Now

            '変更履歴付きで保存
            jsonHelper.SaveEntityToXml(Me._申請書, dataFilePath, TITLE, True, CType(_initialEntity, Entity.申請書))

            'インデックスファイルに追加
            indexFileController.Add申請書(Me._申請書)

            'インデックスファイルへの書き込み中フラグを立てる
            indexFileController.Lock物件(Me._申請書.物件ID)

            '保存後のEntityをクローンして、データ更新回避用に保存しておく
            Me._initialEntity = jsonHelper.CreateClone(Me._申請書)

            MessageBox.Show("データを保存しました。", TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_整合性チェック_Click(sender As Object, e As EventArgs) Handles Button_整合性チェック.Click

        Dim tempFilePath As String = String.Empty
        Try
            Const TITLE As String = "整合性チェック"

            'Entityの内容を一時ファイルに保存
            tempFilePath = AppSettings.GetTempFilePath()
            Dim 申請書LogicClass As New EntityController
            申請書LogicClass.SaveEntityToXml(Me._申請書, tempFilePath, TITLE, False, CType(_initialEntity, Entity.申請書))

            'チェック
            Dim validation As New ValidateManager(ValidateManager.EventType.Normal, Me._申請書.基本情報)
            Dim doc As XDocument = XDocument.Load(tempFilePath)
            ' ValidateManager checks the 申請書 root element in Normal mode and returns the error
            ' text as a StringBuilder.
            Dim errorMessages As Text.StringBuilder = validation.Validate(doc.Element("申請書"))

            Dim warningMessages As New Text.StringBuilder
            'チェックエラーを警告メッセージに変換する処理
            ConvertCheckErrorMessage(errorMessages, warningMessages)

            '追加のチェック処理
            AdditionalConsistencyCheck(errorMessages, warningMessages, False)

            ' Warnings alone still open the dialog here. The screen jumps to the form named in the
            ' errors, or in the warnings when there are no errors, and only switches when that
            ' form is not already shown.
            If errorMessages.Length > 0 OrElse warningMessages.Length > 0 Then

                'エラーが発生した入力行へ移動
                Dim eventCode As Integer = 0
                If errorMessages.Length > 0 Then
                    eventCode = GetCheckErrorEventCode(errorMessages.ToString)
                ElseIf warningMessages.Length > 0 Then
                    eventCode = GetCheckErrorEventCode(warningMessages.ToString)
                End If
                If eventCode > 0 Then
                    If eventCode <> _currentEventCode Then
                        MenuButtonClick(eventCode)
                    End If
                End If

                ShowCheckDialog(errorMessages, warningMessages)

            Else
                ' A clean result closes any dialog left from an earlier check before showing the
                ' success message.
                CloseCheckDialog()

                MessageBox.Show("整合性チェックが正常に終了しました。", TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            If File.Exists(tempFilePath) Then
                File.Delete(tempFilePath)
            End If
        End Try

    End Sub

    Private Sub ShowCheckDialog(ByVal errorMessages As Text.StringBuilder, ByVal warningMessages As Text.StringBuilder)
        ' A dialog closed by the user is disposed, so a new one is created instead of reusing it.
        If _checkDialog Is Nothing OrElse _checkDialog.IsDisposed = True Then
            _checkDialog = New 整合性チェックダイアログ
        End If
        _checkDialog.SetMessages(errorMessages, warningMessages)
        If _checkDialog.Visible = False Then
            ' Shown modelessly with this control as owner, so the user can fix input while reading
            ' the messages. A visible dialog just gets its text replaced.
            _checkDialog.Show(Me)
        End If
    End Sub

    Private Sub CloseCheckDialog()
        If _checkDialog IsNot Nothing Then
            _checkDialog.Close()
            _checkDialog = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Returns the event code of the first menu row, from top to bottom, whose button caption
    ''' appears anywhere in the message text, or 0 if none appears. For example, if the text
    ''' contains a button caption such as 第一面, that button's code is returned even if a later
    ''' caption also appears.
    ''' </summary>
    Private Function GetCheckErrorEventCode(ByVal errorMessage As String) As Integer
        Dim row As DataGridViewRow
        For Each row In Me.MenuDataGridView.Rows
            If row.Cells(Column_ボタン.Name).Value IsNot Nothing AndAlso row.Cells(Column_イベントコード.Name).Value IsNot Nothing Then
                Dim buttonName As String = row.Cells(Column_ボタン.Name).Value.ToString()
                Dim eventCode As Integer = Convert.ToInt32(row.Cells(Column_イベントコード.Name).Value)

                If errorMessage.IndexOf(buttonName) >= 0 Then
                    Return eventCode
                End If
            End If
        Next row

        Return 0
    End Function

    ''' <summary>チェックエラーメッセージを変換する</summary>
    Private Sub ConvertCheckErrorMessage(ByVal errorMessages As Text.StringBuilder, ByVal warningMessages As Text.StringBuilder)
        'エラーメッセージを行ごとに分ける
        Dim errorLines() As String = errorMessages.ToString.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        'エラーが無ければ何もしない
        If errorLines.Length = 0 Then
            Exit Sub
        End If

        ' Because of the alternation, the pattern matches any line that contains 「類する, 「除く or 「専ら.
        ' Such lines are downgraded from errors to warnings.
        Dim pattern As String = "^.*「類する|「除く|「専ら.*$"

        '警告メッセージに格納する行を抽出
        Dim warningText As String = String.Join(Environment.NewLine,
                                                errorLines.Where(Function(l) Regex.IsMatch(l, pattern)).ToArray)
        ' When no line matches, errorMessages is left exactly as it was. Otherwise the builder is
        ' cleared and rebuilt from the lines that did not match.
        If Not String.IsNullOrEmpty(warningText) Then
            'meaasgeBuilderに警告メッセージを追加
            warningMessages.AppendLine(warningText)

            'エラーは全て消しちゃう
            errorMessages.Length = 0

            ' For the lines "A", "「除く B" and "", "「除く B" moves to the warnings and "A" plus the
            ' empty line go back as errors. If only empty lines remained, errorMessages stays
            ' empty.
            Dim remainLines() As String = errorLines.Where(Function(l) Not Regex.IsMatch(l, pattern)).ToArray
            '残っているエラーに空でない行がある場合
            If remainLines.Count(Function(l) Not String.IsNullOrEmpty(l)) > 0 Then
                'エラーにする
                errorMessages.AppendLine(String.Join(Environment.NewLine, remainLines))
            End If
        End If
    End Sub

    ''' <summary>追加のチェック処理</summary>
    Protected Overridable Function AdditionalConsistencyCheck(ByVal errorMessages As System.Text.StringBuilder, warningMessages As System.Text.StringBuilder, ByVal createFlag As Boolean) As Boolean
        ' A hook for derived screens to append extra errors or warnings to the builders.
        ' createFlag is True only for file creation. The callers in this class ignore the return
        ' value.
        Return True
    End Function

    Private Sub Button_印刷_Click(sender As Object, e As EventArgs) Handles Button_印刷.Click

        Dim tempFilePath As String = String.Empty
        Try
            Const TITLE As String = "印刷"
            CloseCheckDialog()

            'Entityの内容を一時ファイルに保存
            tempFilePath = AppSettings.GetTempFilePath()
            Dim controller As New EntityController
            controller.SaveEntityToXml(Me._申請書, tempFilePath, TITLE, False, CType(_initialEntity, Entity.申請書))

            'チェック
            Dim validation As New ValidateManager(ValidateManager.EventType.Normal, Me._申請書.基本情報)
            Dim doc As XDocument = XDocument.Load(tempFilePath)
            Dim errorMessages As Text.StringBuilder = validation.Validate(doc.Element("申請書"))

            Dim warningMessages As New Text.StringBuilder
            'チェックエラーを警告メッセージに変換する処理
            ConvertCheckErrorMessage(errorMessages, warningMessages)

            '追加のチェック処理
            AdditionalConsistencyCheck(errorMessages, warningMessages, False)

            ' Printing is not blocked by errors, which are not shown here at all. Warnings only
            ' ask for confirmation, and answering No cancels.
            If warningMessages.Length > 0 Then
                warningMessages.AppendLine("印刷を行います。よろしいですか？")

                If MessageBox.Show(warningMessages.ToString, TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If

            Dim dialog As MasterDialog = Nothing
            If Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画書 OrElse
               Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.変更計画書 OrElse
               Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                ' The print dialog receives the temporary XML path, which is why the file is
                ' deleted only after ShowDialog returns. Other types exit, and the Finally block
                ' still cleans up.
                dialog = New 印刷ダイアログ_計画書(tempFilePath)
            Else
                Exit Sub
            End If
            dialog.ShowDialog()
            dialog.Dispose()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            If File.Exists(tempFilePath) Then
                File.Delete(tempFilePath)
            End If
        End Try
    End Sub

    Private Sub Button_申請ファイル作成_Click(sender As Object, e As EventArgs) Handles Button_申請ファイル作成.Click

        Dim tempFilePath As String = String.Empty
        Try
            Const TITLE As String = "申請ファイル作成"
            CloseCheckDialog()

            'Entityの内容を一時ファイルに保存
            tempFilePath = AppSettings.GetTempFilePath()
            Dim controller As New EntityController
            controller.SaveEntityToXml(Me._申請書, tempFilePath, TITLE, False, CType(_initialEntity, Entity.申請書))

            'チェック
            Dim validation As New ValidateManager(ValidateManager.EventType.CreateDocument, Me._申請書.基本情報)
            Dim doc As XDocument = XDocument.Load(tempFilePath)
            Dim errorMessages As Text.StringBuilder = validation.Validate(doc.Element("申請書"))

            Dim warningMessages As New Text.StringBuilder
            'チェックエラーを警告メッセージに変換する処理
            ConvertCheckErrorMessage(errorMessages, warningMessages)

            '追加のチェック処理
            AdditionalConsistencyCheck(errorMessages, warningMessages, True)

            ' Unlike print, errors block file creation. The screen jumps to the form named in the
            ' first matching message and the check dialog opens.
            If errorMessages.Length > 0 Then
                Dim eventCode As Integer = 0
                If errorMessages.Length > 0 Then
                    eventCode = GetCheckErrorEventCode(errorMessages.ToString)
                End If
                If eventCode > 0 Then
                    If eventCode <> _currentEventCode Then
                        MenuButtonClick(eventCode)
                    End If
                End If

                ShowCheckDialog(errorMessages, warningMessages)

                Exit Sub
            End If

            If warningMessages.Length > 0 Then
                warningMessages.AppendLine("申請ファイル作成を行います。よろしいですか？")

                If MessageBox.Show(warningMessages.ToString, TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If


            '保存ファイル選択ダイアログ
            Dim fileName As String = String.Format("{0}_{1}.jalmetro", Me._申請書.物件名, Me._申請書.申請書種別名)
            ' The default name is built from the property name and the type name, so characters
            ' that are not allowed in file names are stripped first.
            fileName = CommonTools.RemoveInvalidFileNameChar(fileName)
            Dim fileDialog As New SaveFileDialog
            fileDialog.RestoreDirectory = True
            fileDialog.FileName = fileName
            fileDialog.InitialDirectory = AppSettings.UserConfig.DefaultOutputPath
            fileDialog.Filter = "(*.jalmetro)|*.jalmetro"
            fileDialog.Title = TITLE
            If fileDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If

            Dim includeData As XDocument = XDocument.Load(tempFilePath)
            Dim includeElements As List(Of XElement) = includeData.Element("申請書").Elements.ToList
            ' Keeps only those top-level children of 申請書 that validation.Define marks with
            ' Output='True'. For example, a child 委任状 survives only if Define contains an element
            ' 申請書/委任状 with that attribute.
            includeElements.RemoveAll(Function(p As XElement) validation.Define.XPathSelectElement(String.Format("申請書/{0}[@Output = 'True']", p.Name)) Is Nothing)
            includeData.Element("申請書").RemoveAll()
            includeData.Element("申請書").Add(includeElements)
            Dim saveData As String = includeData.ToString
            For Each ch As Char In includeData.ToString
                ' Characters in the private-use range U+E000 to U+F8FF are replaced with the
                ' marker "$#" in the output text.
                If (AscW(ch) >= &HE000) AndAlso (AscW(ch) <= &HF8FF) _
                OrElse (AscW(ch) >= &HF0000) AndAlso (AscW(ch) <= &HFFFFD) _
                OrElse (AscW(ch) >= &H100000) AndAlso (AscW(ch) <= &H10FFFD) Then
                    saveData = saveData.Replace(ch, "$#")
                End If
            Next
            ' Surrogate pairs with a high half of DB80 to DBFF encode planes 15 and 16. For
            ' U+F0000 (DB80 DC00) the low 16 bits are 0, which is at most FFFD, so it becomes
            ' "$#". U+FFFFF has low bits FFFF and is kept.
            saveData = Regex.Replace(saveData, "[\uDB80-\uDBFF][\uDC00-\uDFFF]", Function(m As Match) If((Char.ConvertToUtf32(m.Value, 0) And &HFFFF) <= &HFFFD, "$#", m.Value))
            ' Parsing the text again before saving makes sure the edited text is still well-formed
            ' XML.
            XDocument.Parse(saveData).Save(fileDialog.FileName)
            MessageBox.Show("ファイルを保存しました。", TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            If File.Exists(tempFilePath) Then
                File.Delete(tempFilePath)
            End If
        End Try
    End Sub

    Private Sub Button_申請書データ読込_Click(sender As Object, e As EventArgs) Handles Button_申請書データ読込.Click
        Try
            CloseCheckDialog()

            Using dialog As New 申請書データ読込ダイアログ(Me._申請書)
                dialog.ShowDialog()

                ' Jumps to a form only when the dialog reports that data changed. Otherwise the
                ' screen stays as it is.
                If dialog.ChangeInfo = False Then
                    Exit Sub
                End If
            End Using

            ' After a load, the plan type opens the form with code 12 and both change types open
            ' code 11, so the refreshed data is shown.
            If Me._申請書.申請書種別 = GlobalConst.申請書種別.計画書 Then
                '申請書種別が「計画変更（軽微変更(参考様式２)以外）」の場合
                MenuButtonClick(12)

            ElseIf Me._申請書.申請書種別 = GlobalConst.申請書種別.変更計画書 OrElse Me._申請書.申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                '申請書種別が「計画変更（変更計画通知書）」または「計画変更（軽微変更(参考様式２)）」の場合
                MenuButtonClick(11)
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_申請書データ削除_Click(sender As Object, e As EventArgs) Handles Button_申請書データ削除.Click
        Try
            Const TITLE As String = "申請書データ削除"

            '新規作成前の処理
            If Me._申請書.基本情報.新規フラグ = True Then
                ' A new entity has no data file or index entry yet, so there is nothing to delete.
                MessageBox.Show("申請書データが保存されていません。", TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            If MessageBox.Show(String.Format("{0} のデータを削除します。よろしいですか？", Me._申請書.物件名 & Environment.NewLine & Me._申請書.申請書種別名), TITLE,
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If

            Dim dataFilePath As String = AppSettings.GetDataFilePath(Me._申請書.物件ID, Me._申請書.申請書ID)
            If File.Exists(dataFilePath) = False Then
                MessageBox.Show(String.Format("{0}が存在しません。", "申請書データファイル"), TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            '排他ファイルチェック
            If CommonTools.CheckFileWriting(dataFilePath) = False Then
                MessageBox.Show(String.Format("ファイルが使用されています、{0}できませんでした。", "削除"), TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            File.Delete(dataFilePath)
            Dim indexFileController As New IndexFileController
            indexFileController.Remove申請書(Me._申請書.申請書ID)

            MessageBox.Show("データを削除しました。", TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Returns to the property's list while other applications remain. Otherwise the list
            ' would be empty, so it goes back to property search.
            If indexFileController.Count申請書(Me._申請書.物件ID) > 0 Then
                DirectCast(Me.ParentForm, メインメニュー).ChangeMainPanel(New メニュー選択画面(New 申請書一覧画面(Me._申請書.物件ID)), False)
            Else
                DirectCast(Me.ParentForm, メインメニュー).ChangeMainPanel(New メニュー選択画面(New 物件検索画面), False)
            End If


        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' getReport receives the path of the temporary XML and must return the report built from it.
    ''' The report and preview dialog are disposed before the file is deleted.
    ''' </summary>
    Protected Sub PreviewPage(ByVal getReport As Func(Of String, SectionDocument))

        Dim tempFilePath As String = String.Empty
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The main form stays disabled while the report is built and previewed. The Finally
            ' block enables it again and restores the cursor even if building fails.
            DirectCast(Me.ParentForm, メインメニュー).Enabled = False

            'Entityの内容を一時ファイルに保存
            tempFilePath = AppSettings.GetTempFilePath()
            Dim controller As New EntityController
            controller.SaveEntityToXml(Me._申請書, tempFilePath, "プレビュー", False, CType(_initialEntity, Entity.申請書))

            '帳票の作成
            Using report As SectionDocument = getReport.Invoke(tempFilePath)
                ' Prefixes the report name with the property name, for example "物件A_" followed by
                ' the report's own name.
                report.Name = String.Format("{0}_{1}", Me._申請書.物件名, report.Name)

                Using dialog As New プレビューダイアログ(report)
                    dialog.ShowDialog()
                End Using
            End Using
        Finally
            If File.Exists(tempFilePath) Then
                File.Delete(tempFilePath)
            End If

            'メインメニューを操作可能にする
            DirectCast(Me.ParentForm, メインメニュー).Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Public Overrides Sub InputCheck()
        ' Changing the active control raises leave and validation on the focused input, so its
        ' pending edits can reach the entity before the comparison.
        Me.ActiveControl = Me.Button_メインメニューへ

        Dim jsonHelper As New EntityController
        ' Compares the live entity with the baseline clone taken at load or at the last save, and
        ' stores the result in InputInfo.
        Me.InputInfo = jsonHelper.CompareEntity(Me._申請書, _initialEntity)
    End Sub

#End Region

End Class
