''' <summary>
''' Hosts a master settings screen with two tabs: one grid for 建築主 records and one for 代理者_設計者
''' records, each grid tied to its own XML master file through AppSettings paths. On load the grids
''' are configured by GridViewSetting, and only the grid of the selected tab is filled by DataRead;
''' every later tab change refills the newly selected grid. _TabIndex tracks the tab being edited so
''' the overridden InputCheck validates the right grid, and the inherited InputInfo flag it sets
''' decides whether tab switching and export first ask before unsaved edits are left behind. Edits
''' flow from a row to a modal registration dialog and back into the row, and Save writes the grid
''' to its XML file and then reloads it. Export zips both XML files as they are on disk, and import
''' hands this screen to a separate dialog.
''' </summary>
Public Class マスタ設定画面

#Region "変数"

    '===============================================================================
    'タブ移動
    '===============================================================================
    Private _TabIndex As Integer

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' InitializeComponent has to run before anything else touches the controls, because it creates
    ''' the grids, tabs and columns that the Load handler and GridViewSetting use by name.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

    End Sub

#End Region

#Region "イベント"

    '===============================================================================
    'ロード
    '===============================================================================
    Private Sub MasterUserControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Try

            '===============================================================================
            '郵便番号テキストボックスのIMEを無効にしておく
            '===============================================================================
            建築主_郵便番号.ImeMode = ImeMode.Disable
            代理者_郵便番号.ImeMode = ImeMode.Disable

            '===============================================================================
            'デザイン設定
            '===============================================================================
            Dim BuildingOwnerDefaultCellStyle As DataGridViewCellStyle
            ' DefaultCellStyle is changed in place rather than replaced, so every cell that does
            ' not override its style picks this up. Setting SelectionForeColor to the normal
            ' ForeColor means a selected cell changes only its background to the shared selection
            ' color, while its text color stays the same.
            BuildingOwnerDefaultCellStyle = BuildingOwnerDataGridView.DefaultCellStyle
            BuildingOwnerDefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
            BuildingOwnerDefaultCellStyle.SelectionForeColor = BuildingOwnerDefaultCellStyle.ForeColor

            Dim BuildingAgentDefaultCellStyle As DataGridViewCellStyle
            BuildingAgentDefaultCellStyle = BuildingAgentDataGridView.DefaultCellStyle
            BuildingAgentDefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
            BuildingAgentDefaultCellStyle.SelectionForeColor = BuildingAgentDefaultCellStyle.ForeColor

            '===============================================================================
            'データグリッドビューの設定
            '===============================================================================
            GridViewSetting()

            '===============================================================================
            'マスタータブコントロールの設定
            '===============================================================================
            DataRead()
            ' _TabIndex has to start equal to the tab shown at load. Otherwise InputCheck could
            ' validate the wrong grid before the first Selecting event updates it.
            _TabIndex = BuildingMasterTab.SelectedIndex

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try

    End Sub

    '===============================================================================
    'マスタータブコントロール.インデックス変更
    '===============================================================================
    Private Sub MasterTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BuildingMasterTab.SelectedIndexChanged

        Try

            ' This handler runs only after Selecting has allowed the switch, so SelectedIndex
            ' already points at the new tab. DataRead then fills just that tab's grid from its XML
            ' file.
            DataRead()

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try

    End Sub

    '===============================================================================
    'マスタータブコントロール.選択中
    '===============================================================================
    Private Sub BuildingMasterTab_Selecting(ByVal sender As Object, ByVal e As TabControlCancelEventArgs) Handles BuildingMasterTab.Selecting

        Try

            ' InputInfo is the inherited flag that InputCheck sets from the grid of the tab being
            ' left. Here it decides whether leaving that tab needs confirmation.
            If InputInfo = True Then

                ' Button2 is No, so pressing Enter on this prompt keeps the user on the current
                ' tab with the edits intact.
                Dim Result As DialogResult = MessageBox.Show("変更された情報があります。保存せずに破棄しますか？", Me.Name.ToString(), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                ' Cancelling stops the tab change, so SelectedIndexChanged never fires and no
                ' reload happens. Exit Sub also leaves _TabIndex pointing at the tab that still
                ' holds the edits.
                If Result = DialogResult.No Then e.Cancel = True : Exit Sub

            End If

            ' For example, moving from the 建築主 tab (0) to the 代理者 tab (1) gives e.TabPageIndex =
            ' 1. From then on InputCheck validates BuildingAgentDataGridView instead of the owner
            ' grid.
            _TabIndex = e.TabPageIndex

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try

    End Sub

    '===============================================================================
    '保存ボタン
    '===============================================================================
    Private Sub BuildingOwnerSaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BuildingOwnerSaveButton.Click

        Try

            ' Each save button passes its own grid, so one DataWrite routine serves both masters.
            DataWrite(BuildingOwnerDataGridView)

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try

    End Sub
    ''' <summary>
    ''' This is the same flow as the owner save button, but for the agent/designer grid and its XML
    ''' file.
    ''' </summary>
    Private Sub BuildingAgentSaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BuildingAgentSaveButton.Click

        Try

            DataWrite(BuildingAgentDataGridView)

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try

    End Sub

    '===============================================================================
    'データグリッドビューのセルがクリック
    '===============================================================================
    Private Sub BuildingOwnerDataGridView_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles BuildingOwnerDataGridView.CellContentClick

        Try

            '===============================================================================
            '選択ボタン
            '===============================================================================
            If BuildingOwnerDataGridView.Columns("建築主_選択").Index = e.ColumnIndex Then

                ' Rows.Count - 1 leaves out the last row, which is the grid's blank new-row. For
                ' example, with three saved rows plus the new-row, Count is 4, so rows 0 to 2 open
                ' the dialog and a click on row 3 does nothing.
                If BuildingOwnerDataGridView.Rows.Count - 1 > e.RowIndex Then

                    '===============================================================================
                    '入力値保持
                    '===============================================================================
                    Dim Building As New Entity.建築主
                    ' The row's current cell values are copied into a fresh entity, so the dialog
                    ' starts pre-filled with what the grid shows, including edits that have not
                    ' been saved. Each cell is read through Value.ToString().
                    With BuildingOwnerDataGridView.Rows(e.RowIndex)

                        Building.会社名のフリガナ = .Cells("建築主_会社名フリガナ").Value.ToString()
                        Building.会社名 = .Cells("建築主_会社名").Value.ToString()
                        Building.氏名のフリガナ = .Cells("建築主_氏名フリガナ").Value.ToString()
                        Building.氏名 = .Cells("建築主_氏名").Value.ToString()
                        Building.郵便番号 = .Cells("建築主_郵便番号").Value.ToString()
                        Building.住所_都道府県 = .Cells("建築主_住所_都道府県").Value.ToString()
                        Building.住所_市区郡 = .Cells("建築主_住所_市区郡").Value.ToString()
                        Building.住所_区町村 = .Cells("建築主_住所_区町村").Value.ToString()
                        Building.住所_番地 = .Cells("建築主_住所_番地").Value.ToString()
                        Building.電話番号 = .Cells("建築主_電話番号").Value.ToString()

                    End With

                    '===============================================================================
                    '建築主画面を開く
                    '===============================================================================
                    Dim Form As New マスタ登録ダイアログ_建築主(Building, 0)
                    ' ShowDialog blocks until the dialog closes. Only after that is the dialog's
                    ' BuildingOwner property read back.
                    Form.ShowDialog()

                    '===============================================================================
                    '選択した建築主情報を反映
                    '===============================================================================
                    Dim ReturnData As Entity.建築主 = Form.BuildingOwner
                    ' A Nothing result leaves the row exactly as it was. The cells are overwritten
                    ' only when the dialog hands back an entity.
                    If Form.BuildingOwner IsNot Nothing Then
                        With BuildingOwnerDataGridView.Rows(e.RowIndex)

                            ' The 状態フラグ cell is the column registered with ModeColumn in
                            ' GridViewSetting. Here it is set to 1 whenever the dialog returns
                            ' data for this row.
                            .Cells("建築主_状態フラグ").Value = 1

                            .Cells("建築主_会社名フリガナ").Value = ReturnData.会社名のフリガナ
                            .Cells("建築主_会社名").Value = ReturnData.会社名
                            .Cells("建築主_氏名フリガナ").Value = ReturnData.氏名のフリガナ
                            .Cells("建築主_氏名").Value = ReturnData.氏名
                            .Cells("建築主_郵便番号").Value = ReturnData.郵便番号
                            .Cells("建築主_住所_都道府県").Value = ReturnData.住所_都道府県
                            .Cells("建築主_住所_市区郡").Value = ReturnData.住所_市区郡
                            .Cells("建築主_住所_区町村").Value = ReturnData.住所_区町村
                            .Cells("建築主_住所_番地").Value = ReturnData.住所_番地
                            .Cells("建築主_電話番号").Value = ReturnData.電話番号

                            '削除状態の行を配置していた時は削除ボタンに戻す
                            If .Cells("建築主_削除").Value IsNot "削除" Then
                                .Cells("建築主_削除").Value = "削除"
                            End If

                        End With

                    End If

                    ' The dialog is disposed explicitly because a form shown with ShowDialog is
                    ' not disposed when it closes. Its BuildingOwner property is cleared first, so
                    ' the returned entity is released together with the local references.
                    Building = Nothing
                    ReturnData = Nothing
                    Form.BuildingOwner = Nothing
                    Form.Dispose()

                End If

            End If

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try


    End Sub
    Private Sub BuildingAgentDataGridView_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles BuildingAgentDataGridView.CellContentClick

        Try

            '===============================================================================
            '選択ボタン
            '===============================================================================
            If BuildingAgentDataGridView.Columns("代理者_選択").Index = e.ColumnIndex Then

                ' As with the owner grid, a click on the last row (the blank new-row) is skipped.
                ' Only existing rows are sent to the dialog.
                If BuildingAgentDataGridView.Rows.Count - 1 > e.RowIndex Then

                    '===============================================================================
                    '入力値保持
                    '===============================================================================
                    Dim BuildingAgent As New Entity.代理者_設計者

                    ' All fifteen agent/designer cells are copied into the entity, so the dialog
                    ' receives the row's current, possibly unsaved, values.
                    With BuildingAgentDataGridView.Rows(e.RowIndex)

                        BuildingAgent.資格_種別 = .Cells("代理者_資格_種別").Value.ToString()
                        BuildingAgent.資格_登録先 = .Cells("代理者_資格_登録先").Value.ToString()
                        BuildingAgent.資格_登録番号 = .Cells("代理者_資格_登録番号").Value.ToString()
                        BuildingAgent.氏名 = .Cells("代理者_氏名").Value.ToString()
                        BuildingAgent.建築士事務所名_種別 = .Cells("代理者_建築士事務所名_種別").Value.ToString()
                        BuildingAgent.建築士事務所名_登録先 = .Cells("代理者_建築士事務所名_登録先").Value.ToString()
                        BuildingAgent.建築士事務所名_登録番号 = .Cells("代理者_建築士事務所名_登録番号").Value.ToString()
                        BuildingAgent.建築士事務所名_事務所名 = .Cells("代理者_建築士事務所名_事務所名").Value.ToString()
                        BuildingAgent.郵便番号 = .Cells("代理者_郵便番号").Value.ToString()
                        BuildingAgent.所在地_都道府県 = .Cells("代理者_所在地_都道府県").Value.ToString()
                        BuildingAgent.所在地_市区郡 = .Cells("代理者_所在地_市区郡").Value.ToString()
                        BuildingAgent.所在地_区町村 = .Cells("代理者_所在地_区町村").Value.ToString()
                        BuildingAgent.所在地_番地 = .Cells("代理者_所在地_番地").Value.ToString()
                        BuildingAgent.電話番号 = .Cells("代理者_電話番号").Value.ToString()
                        BuildingAgent.作成した設計図書 = .Cells("代理者_作成した設計図書").Value.ToString()

                    End With

                    '===============================================================================
                    'マスタ登録ダイアログを開く
                    '===============================================================================
                    Dim Form As New マスタ登録ダイアログ_代理者_設計者(BuildingAgent, 0)
                    Form.ShowDialog()

                    '===============================================================================
                    '情報参照
                    '===============================================================================
                    Dim ReturnData As Entity.代理者_設計者 = Form.BuildingAgent
                    ' If the dialog returns Nothing, the row keeps its previous values and its
                    ' 状態フラグ is not touched.
                    If Form.BuildingAgent IsNot Nothing Then
                        With BuildingAgentDataGridView.Rows(e.RowIndex)

                            ' This is the agent grid's mode column, as registered in
                            ' GridViewSetting. It is set to 1 when returned data is written into
                            ' the row.
                            .Cells("代理者_状態フラグ").Value = 1

                            .Cells("代理者_資格_種別").Value = ReturnData.資格_種別
                            .Cells("代理者_資格_登録先").Value = ReturnData.資格_登録先
                            .Cells("代理者_資格_登録番号").Value = ReturnData.資格_登録番号
                            .Cells("代理者_氏名").Value = ReturnData.氏名
                            .Cells("代理者_建築士事務所名_種別").Value = ReturnData.建築士事務所名_種別
                            .Cells("代理者_建築士事務所名_登録先").Value = ReturnData.建築士事務所名_登録先
                            .Cells("代理者_建築士事務所名_登録番号").Value = ReturnData.建築士事務所名_登録番号
                            .Cells("代理者_建築士事務所名_事務所名").Value = ReturnData.建築士事務所名_事務所名
                            .Cells("代理者_郵便番号").Value = ReturnData.郵便番号
                            .Cells("代理者_所在地_都道府県").Value = ReturnData.所在地_都道府県
                            .Cells("代理者_所在地_市区郡").Value = ReturnData.所在地_市区郡
                            .Cells("代理者_所在地_区町村").Value = ReturnData.所在地_区町村
                            .Cells("代理者_所在地_番地").Value = ReturnData.所在地_番地
                            .Cells("代理者_電話番号").Value = ReturnData.電話番号
                            .Cells("代理者_作成した設計図書").Value = ReturnData.作成した設計図書


                        End With

                    End If

                    BuildingAgent = Nothing
                    ReturnData = Nothing
                    Form.BuildingAgent = Nothing
                    ' The dialog is disposed here for the same reason as in the owner handler: a
                    ' modal form stays alive after ShowDialog returns until it is disposed.
                    Form.Dispose()

                End If

            End If

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try

    End Sub

    '===============================================================================
    'マスタエクスポートボタン
    '===============================================================================
    Private Sub BuildingOwnerExportButton_Click(ByVal sender As Object, ByVal e As EventArgs) _
             Handles BuildingOwnerExportButton.Click, BuildingAgentExportButton.Click

        Try

            ' Both export buttons share this handler, so each tab exports the same archive
            ' containing both master files, whichever tab is active.
            DataExport()

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try

    End Sub
    ''' <summary>
    ''' Both import buttons share one handler. The dialog receives this screen as its constructor
    ''' argument, and is disposed after it closes because modal forms are not disposed on close.
    ''' </summary>
    Private Sub BuildingOwnerImportButton_Click(ByVal sender As Object, ByVal e As EventArgs) _
             Handles BuildingAgentImportButton.Click, BuildingOwnerImportButton.Click
        Try

            Dim Form As New マスタインポートダイアログ(Me)
            Form.ShowDialog()
            Form.Dispose()

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try

    End Sub
#End Region

#Region "メソッド"

    '===============================================================================
    'データグリッドビューの設定
    '===============================================================================
    Private Sub GridViewSetting()

        '======================================================================================================================================================
        '建築主
        '======================================================================================================================================================
        With BuildingOwnerDataGridView

            '===============================================================================
            'コンボボックスの項目設定
            '===============================================================================
            .ComboBoxItemsAdd("都道府県", Me.建築主_住所_都道府県)

            '===============================================================================
            'ファイルパスの設定
            '===============================================================================
            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_建築主()
            ' XmlFilePath and XmlTableName together name the file and table that this grid's
            ' DataRead and DataWrite use. The agent grid uses its own file and the table name
            ' "代理者等".
            .XmlTableName = "建築主"
            '===============================================================================
            '主キーの設定(コピー先の建築主を検索しやすいように追加)
            '===============================================================================
            .DeletePrimaryKey()
            ' DeletePrimaryKey runs before AddPrimaryKey, so after setup the owner grid's key is
            ' only the 氏名 column.
            .AddPrimaryKey("氏名")

            '===============================================================================
            'カラムの設定
            '===============================================================================
            '状態
            .ModeColumn(.Columns("建築主_状態フラグ"))
            '選択
            .SelectionColumn(.Columns("建築主_選択"))
            '削除
            .DeleteColumn(.Columns("建築主_削除"))

        End With

        '======================================================================================================================================================
        '代理者、設計者
        '======================================================================================================================================================
        With BuildingAgentDataGridView

            '===============================================================================
            'コンボボックスの項目設定
            '===============================================================================
            .ComboBoxItemsAdd("資格_種別", Me.代理者_資格_種別)
            ' Each combo column gets its item list through ComboBoxItemsAdd, keyed by a category
            ' string such as "資格_登録先" and the target column.
            .ComboBoxItemsAdd("資格_登録先", Me.代理者_資格_登録先)
            .ComboBoxItemsAdd("建築士事務所名_種別", Me.代理者_建築士事務所名_種別)
            .ComboBoxItemsAdd("建築士事務所名_登録先", Me.代理者_建築士事務所名_登録先)
            .ComboBoxItemsAdd("都道府県", Me.代理者_所在地_都道府県)


            '===============================================================================
            'ファイルパスの設定
            '===============================================================================
            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_代理者_設計者()
            .XmlTableName = "代理者等"
            '===============================================================================
            '主キーの設定
            '===============================================================================
            .DeletePrimaryKey()
            ' The agent grid is also keyed only on 氏名, again after any existing key has been
            ' removed.
            .AddPrimaryKey("氏名")

            '===============================================================================
            'カラムの設定
            '===============================================================================
            '状態
            .ModeColumn(.Columns("代理者_状態フラグ"))
            '選択
            .SelectionColumn(.Columns("代理者_選択"))
            '削除
            .DeleteColumn(.Columns("代理者_削除"))

        End With

    End Sub

    '===============================================================================
    '入力チェック
    '===============================================================================
    Public Overrides Sub InputCheck()

        ' Flg starts False, so if _TabIndex were neither 0 nor 1, InputInfo would end up False,
        ' meaning no pending edits.
        Dim Flg As Boolean = False

        '===============================================================================
        'データグリッドビュー入力チェック
        '===============================================================================
        Select Case _TabIndex

            ' Case 0 is the 建築主 tab and Case 1 the 代理者 tab. This matches the tab order that
            ' DataRead relies on.
            Case 0
                Flg = BuildingOwnerDataGridView.InputCheck()

            Case 1
                Flg = BuildingAgentDataGridView.InputCheck()
        End Select

        ' InputInfo is read by the tab Selecting handler and by DataExport to decide whether to
        ' warn about unsaved edits.
        InputInfo = Flg

    End Sub

    '===============================================================================
    'データ取得
    '===============================================================================
    Private Sub DataRead()

        ' This reads from SelectedIndex rather than _TabIndex, so it always loads the grid that is
        ' on screen at the moment. Load and SelectedIndexChanged both call it after the tab has
        ' settled.
        Select Case BuildingMasterTab.SelectedIndex

            Case 0
                BuildingOwnerDataGridView.DataRead()

            Case 1
                BuildingAgentDataGridView.DataRead()
        End Select

    End Sub

    '===============================================================================
    'データ登録
    '===============================================================================
    Private Sub DataWrite(ByVal MasterDataGridView As CustomMasterDataGridView)

        ' IndispensableCheck fills ColumnText through its ByRef-style argument with the missing
        ' item's name. It returns True when a required value is absent.
        Dim ColumnText As String = String.Empty
        With MasterDataGridView

            '===============================================================================
            '必須条件チェック
            '===============================================================================
            If .IndispensableCheck(ColumnText) = True Then
                '未入力項目の警告表示
                MessageBox.Show(String.Format("{0}が入力されていません。", ColumnText), "マスタ設定", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' When a required value is missing, nothing is written and the grid keeps the
                ' user's edits, so they can fill in the named item and save again.
                Exit Sub
            End If

            ' The grid is written to its XML file before anything else. Only when DataWrite and
            ' DataRead finish without an exception does the success message below appear.
            .DataWrite()

            ' Reloading right after writing makes the grid show what the file now holds, which
            ' also resets any per-row state the grid tracked before the save.
            .DataRead()

        End With

        ' This success message appears only on the path where the required-value check passed and
        ' both the write and the reload completed.
        MessageBox.Show("データを保存しました。", "マスタ設定", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    '===============================================================================
    'データダウンロード
    '===============================================================================
    Private Sub DataExport()

        ' Export packs the XML files as they are on disk, so edits still held only in a grid are
        ' not included. This prompt lets the user stop and save first.
        If InputInfo = True Then
            Dim Result As Windows.Forms.DialogResult
            Result = MessageBox.Show("編集中の行があります。エクスポートを行いますか？", "マスタエクスポート", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If Result = Windows.Forms.DialogResult.No Then Exit Sub

        End If

        ' The SaveFileDialog instance is named DialogResult, which hides the DialogResult type
        ' inside this method. That is why the result comparisons here use the fully qualified
        ' Windows.Forms.DialogResult.
        Dim DialogResult As New SaveFileDialog
        DialogResult.RestoreDirectory = True
        ' This sets the suggested file name, and the filter limits the choice to *.eneexp files.
        DialogResult.FileName = "省エネ計画書作成ツールマスタデータ.eneexp"
        DialogResult.Filter = "申請書作成ツールマスタデータファイル(*.eneexp)|*.eneexp"

        If DialogResult.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The Using block disposes the zip object even when AddFile or Save throws. Any such
            ' exception then reaches the Try in the export button handler.
            Using ZipFile As New Ionic.Zip.ZipFile(GlobalConst.ApplicationZipEncoding)
                ZipFile.CompressionLevel = Ionic.Zlib.CompressionLevel.BestCompression
                ' Passing String.Empty as the archive directory stores each file at the root of
                ' the archive under its file name alone, without its folder path.
                ZipFile.AddFile(AppSettings.GetFilePath_マスタデータ_建築主, String.Empty)
                ZipFile.AddFile(AppSettings.GetFilePath_マスタデータ_代理者_設計者, String.Empty)
                ' Save writes to the path chosen in the dialog. The whole archive is built in
                ' memory first and written only at this call.
                ZipFile.Save(DialogResult.FileName)
            End Using

            ' The completion message appears only when Save returns without an exception. Choosing
            ' Cancel in the save dialog skips both the archive and this message.
            MessageBox.Show("エクスポートが完了しました。", "マスタエクスポート", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub
#End Region

End Class
