''' <summary>
''' Edits one 建築主 record through the embedded 入力フォーム_建築主 and lists the records stored in an XML
''' master file. The result depends on _callFlag. When it is 0, the dialog only hands the edited
''' values back to the caller. Any other value writes them to the file, either as a new record or in
''' place of the selected grid row. Load fills the form and grid, and both buttons route through
''' SaveXml, which validates, confirms, saves and then closes. FormClosing clears BuildingOwner
''' unless SaveXml set _CloseCause first, so callers read the property after the dialog closes.
''' </summary>
Public Class マスタ登録ダイアログ_建築主

    ''' <summary>
    ''' Holds the record passed in. In apply mode it is replaced with the form's values on close. In
    ''' save mode it keeps the passed-in value, and on any close that SaveXml did not trigger it
    ''' becomes Nothing.
    ''' </summary>
    Private _masterData As Entity.建築主 = New Entity.建築主
    ''' <summary>
    ''' 0 means apply-only with no file write; any other value enables saving to the XML file.
    ''' </summary>
    Private _callFlag As Integer
    ''' <summary>
    ''' 閉じる理由
    ''' </summary>
    Private _CloseCause As Boolean = False
    ''' <summary>
    ''' XMLファイルのパス
    ''' </summary>
    Private _FilePath As String = AppSettings.GetFilePath_マスタデータ_建築主()
    ''' <summary>
    ''' 選択された行保持用変数
    ''' </summary>
    Private _IndexRow As DataGridViewRow


    ''' <summary>
    ''' Read this after the dialog closes; it is Nothing when the user closed without applying or
    ''' saving.
    ''' </summary>
    Public Property BuildingOwner As Entity.建築主
        Get
            Return _masterData
        End Get
        Set(value As Entity.建築主)
            _masterData = value
        End Set
    End Property

    Public Sub New(ByVal masterData As Entity.建築主, ByVal callFlag As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _masterData = masterData
        _callFlag = callFlag

        ' Keeping the selection foreground equal to the normal foreground means only the
        ' background colour marks the selected row.
        RegisteredDataGridView.DefaultCellStyle.SelectionForeColor = RegisteredDataGridView.DefaultCellStyle.ForeColor
        RegisteredDataGridView.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor

    End Sub

    Private Sub MasterRegisterDialog_建築主_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        Try
            '呼び出された理由によりボタンの振る舞い変更
            If _callFlag = 0 Then
                SaveButton.Text = "適用"
                '上書保存ボタンは、適用のみの場合は必要なし
                InscriptionButton.Visible = False

            Else
                SaveButton.Text = "新規保存"

            End If

            入力フォーム_建築主.SetValues(_masterData)


            '登録済みマスタデータ一覧表示
            Dim doc As XElement = XmlFileLoad()
            ' cnt counts only the rows actually added, so it is both the index of the row just
            ' added and its 1-based number.
            Dim cnt As Integer = 0

            '登録済みマスタをグリッドビューに表示
            For Each element As XElement In doc.Elements("建築主").Select(Function(db) db)
                ' XElement.Value joins all descendant text, so a record whose children are all
                ' empty (the placeholder IsEmpty detects) produces no row.
                If Not String.IsNullOrEmpty(element.Value) Then
                    With RegisteredDataGridView
                        'データ追加
                        .Rows.Add()
                        ' Overwrite later reads this No. as the 1-based position of the record
                        ' among the listed (non-empty) 建築主 elements.
                        .Rows(cnt).Cells(番号.Name).Value = cnt + 1
                        .Rows(cnt).Cells(会社名.Name).Value = element.<会社名>.Value
                        .Rows(cnt).Cells(氏名.Name).Value = element.<氏名>.Value

                        cnt += 1
                    End With
                End If
            Next
            '保存ボタンにフォーカス
            Me.ActiveControl = SaveButton

            '上書き保存ボタンの制御
            If RegisteredDataGridView.Rows.Count = 0 Then
                InscriptionButton.Enabled = False
            Else
                ' Preselects the first row as the overwrite target so Overwrite works without a
                ' click.
                _IndexRow = RegisteredDataGridView.Rows(0)
            End If
        Catch ex As Exception

            ErrorCatch.OnError(ex, True)
        End Try

    End Sub


    Private Sub マスタ登録ダイアログ_建築主_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Try
            If _callFlag = 0 Then
                ' In apply mode the grid's automatic first-row highlight is cleared; _IndexRow
                ' still refers to row 0.
                RegisteredDataGridView.CurrentCell = Nothing
                RegisteredDataGridView.ClearSelection()
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    '上書き保存ボタンの処理
    Private Sub InscriptionButton_Click(sender As Object, e As System.EventArgs) Handles InscriptionButton.Click

        Try
            ' 0 selects overwrite of the row held in _IndexRow.
            SaveXml(0)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    '新規保存ボタンの処理
    Private Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click

        Try
            ' Any value other than 0 appends a new record.
            SaveXml(1)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    '閉じる処理
    Private Sub CloseButton_Click(sender As Object, e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    '登録済みマスタのグリッドビューをクリックした場合、
    '上書き保存のために選択行を保持する
    Private Sub RegisteredDataGridView_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RegisteredDataGridView.CellClick
        Try
            ' Clicks on header cells report -1 and do not change the overwrite target.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If

            _IndexRow = RegisteredDataGridView.Rows(e.RowIndex)

        Catch ex As Exception

            ErrorCatch.OnError(ex, True)

        End Try
    End Sub
    Private Sub マスタ登録ダイアログ_建築主_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' _CloseCause is only set by SaveXml, so the close button and the window's own close
            ' both return Nothing.
            If Not _CloseCause Then
                '選択されずに閉じたときは、nullを返す
                _masterData = Nothing
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' In apply mode the argument is ignored, and the form values are returned without confirmation
    ''' or a file write.
    ''' </summary>
    Private Sub SaveXml(ByVal SaveOrInscript As Integer)
        '必須項目判定
        If CheckEssential() Then

            'マスタ呼び出しのみの場合
            If _callFlag = 0 Then
                _masterData = 入力フォーム_建築主.GetValues()

                _CloseCause = True

                Me.Close()
                Exit Sub
            End If

            'マスタリスト更新
            Dim messageInscribe As String
            If SaveOrInscript = 0 Then
                ' The confirmation text is built from the first three cells of the remembered row.
                messageInscribe = "No." + _IndexRow.Cells(0).Value.ToString + " " + _IndexRow.Cells(1).Value.ToString + " " + _IndexRow.Cells(2).Value.ToString _
                                & Environment.NewLine & "を上書きします。よろしいですか？"
            Else
                messageInscribe = "新しいマスタとして保存します。" & Environment.NewLine & "よろしいですか？"
            End If
            If MessageBox.Show(messageInscribe _
                               , "マスタ登録" _
                                , MessageBoxButtons.YesNo _
                                , MessageBoxIcon.Question _
                               ) = Windows.Forms.DialogResult.Yes Then

                'XmlLoad

                Dim doc As XElement = XmlFileLoad()

                If SaveOrInscript = 0 Then
                    '上書き保存の場合
                    Dim 上書き選択行 As Integer = CommonTools.ValInt(_IndexRow.Cells(0).Value)
                    ' No. counts only the listed (non-empty) records. For No. 3, the new record goes
                    ' in after the third listed record, which is then removed.
                    Dim 上書き対象 As XElement = doc.Elements("建築主").Where(Function(n) Not String.IsNullOrEmpty(n.Value))(上書き選択行 - 1)
                    '上書き保存の場合は、新規レコード追加後、選択されていた番号のレコードを削除する
                    上書き対象.AddAfterSelf(CreateLiteral(SaveOrInscript))
                    上書き対象.Remove()

                Else
                    '空の初期値のみが登録されている場合は、削除する
                    If doc.Elements("建築主").Count = 1 _
                    AndAlso IsEmpty(doc.Elements("建築主").FirstOrDefault) Then
                        ' Example: if the file holds a single record with every field empty, that
                        ' record is dropped, so after saving the file contains only the new
                        ' record.
                        doc.Elements("建築主")(0).Remove()
                    End If

                    '新規の場合は単純にレコードを追加する
                    doc.Add(CreateLiteral(SaveOrInscript))
                End If

                ' The whole document is written back, replacing the file's previous contents.
                doc.Save(_FilePath)

                ' Must be set before Close, or FormClosing would clear _masterData.
                _CloseCause = True

                Me.Close()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Only 氏名 is required. On failure, focus moves to that text box and nothing is saved.
    ''' </summary>
    Private Function CheckEssential() As Boolean
        Dim message As Messages = New Messages()

        If String.IsNullOrEmpty(入力フォーム_建築主.TextBox_氏名.Text) Then
            MessageBox.Show(String.Format("{0}は必須入力です。", "氏名"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.ActiveControl = 入力フォーム_建築主.TextBox_氏名
            Return False
        End If

        Return True

    End Function

    Private Function XmlFileLoad() As XElement
        ' Reads the file fresh on every call. Load or parse errors propagate to the calling
        ' handler's catch and reach ErrorCatch.OnError.
        Return XElement.Load(_FilePath)
    End Function

    Private Function CreateLiteral(ByVal SaveOrInscript As Integer) As XElement

        ' Reads the form again, so the saved element reflects the current input, not _masterData.
        Dim ownerData As Entity.建築主 = 入力フォーム_建築主.GetValues()

        'リテラル作成
        Dim appendElement As XElement = _
    <建築主>
        <氏名><%= ownerData.氏名 %></氏名>
        <会社名><%= ownerData.会社名 %></会社名>
        <氏名のフリガナ><%= ownerData.氏名のフリガナ %></氏名のフリガナ>
        <会社名のフリガナ><%= ownerData.会社名のフリガナ %></会社名のフリガナ>
        <郵便番号><%= ownerData.郵便番号 %></郵便番号>
        <住所_都道府県><%= ownerData.住所_都道府県 %></住所_都道府県>
        <住所_市区郡><%= ownerData.住所_市区郡 %></住所_市区郡>
        <住所_区町村><%= ownerData.住所_区町村 %></住所_区町村>
        <住所_番地><%= ownerData.住所_番地 %></住所_番地>
        <電話番号><%= ownerData.電話番号 %></電話番号>
    </建築主>

        Return appendElement

    End Function

    Private Function IsEmpty(ByVal element As XElement) As Boolean
        ' VB string equality treats Nothing as empty, so a missing child element also counts as
        ' empty here.
        Return (element.<氏名>.Value = String.Empty) _
           AndAlso (element.<会社名>.Value = String.Empty) _
           AndAlso (element.<氏名のフリガナ>.Value = String.Empty) _
           AndAlso (element.<会社名のフリガナ>.Value = String.Empty) _
           AndAlso (element.<郵便番号>.Value = String.Empty) _
           AndAlso (element.<住所_都道府県>.Value = String.Empty) _
           AndAlso (element.<住所_市区郡>.Value = String.Empty) _
           AndAlso (element.<住所_区町村>.Value = String.Empty) _
           AndAlso (element.<住所_番地>.Value = String.Empty) _
           AndAlso (element.<電話番号>.Value = String.Empty)
    End Function


End Class
