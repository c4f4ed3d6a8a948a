' Fills the 申請書 entity given to the constructor from one of four sources, one per tab: a property
' found through the local index, a property from the building confirmation tool's data folder, a
' .jalmetro file, or a .eneexp ZIP export. Each source's select or import handler checks its
' input, hands the entity to an EntityController reader, sets _changeInfo and closes the dialog.
' The caller reads ChangeInfo after the dialog closes to learn whether a read finished. Validation
' failures show a message and leave the dialog open; other exceptions go to ErrorCatch.OnError.
Option Strict On
Option Explicit On

Imports System.IO
Imports Ionic.Zip
Imports System.Xml

Public Class 申請書データ読込ダイアログ

    ''' <summary>
    ''' 申請書
    ''' </summary>
    Private _申請書 As Entity.申請書

    ''' <summary>
    ''' 申請書に変更があったか
    ''' データを読み込んだ場合にTrue
    ''' </summary>
    Private _changeInfo As Boolean = False
    ''' <summary>
    ''' Stays False when the dialog is closed with the close button, when a check rejects the input,
    ''' or when the reader throws, because _changeInfo is set only on the line after a reader call
    ''' returns.
    ''' </summary>
    Public ReadOnly Property ChangeInfo() As Boolean
        Get
            Return _changeInfo
        End Get
    End Property
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="申請書"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal 申請書 As Entity.申請書)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()
        ' Load and every import path use this reference, so a Nothing argument makes Load throw
        ' and land in ErrorCatch.
        _申請書 = 申請書

    End Sub

    Private Sub 申請書データ読込ダイアログ_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Shows which kind of form the loaded data will go into, taken from the target entity.
            Label_申請書種別_表示.Text = _申請書.基本情報.申請書種別名

            '他物件選択
            ComboBox_都道府県.SetListItems("都道府県")

            '建築確認申請書物件選択
            ComboBox_建築確認申請書物件選択_都道府県.SetListItems("都道府県")


            '申請書ファイル
            FileOpenButton_申請ファイル読込.LinkTextBox = TextBox_申請ファイル読込
            ' The import button reads the path back from the linked text box, not from this
            ' button.
            FileOpenButton_申請ファイル読込.Filter = "申請ファイル(*.jalmetro)|*.jalmetro"

            'エクスポートファイル
            FileOpenButton_エクスポートファイル読込.LinkTextBox = TextBox_エクスポートファイル読込
            FileOpenButton_エクスポートファイル読込.Filter = "申請書作成ツールエクスポートファイル(*.eneexp)|*.eneexp"

            ' Focuses the first input of whichever tab is selected when the dialog opens; the tab
            ' change handler repeats this.
            Call ControlFocusmMove()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl.SelectedIndexChanged
        Try
            Call ControlFocusmMove()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Tabs are matched by Name, and a tab not listed here leaves the focus where it was.
    ''' </summary>
    Private Sub ControlFocusmMove()
        Dim tabName As String = Me.TabControl.SelectedTab.Name
        If tabName = TabPage_他物件選択.Name Then
            '他物件選択
            Me.ActiveControl = TextBox_物件名
        ElseIf tabName = TabPage_建築確認申請書物件選択.Name Then
            '建築確認申請書物件選択
            Me.ActiveControl = TextBox_建築確認申請書物件選択_物件名
        ElseIf tabName = TabPage_申請ファイル読込.Name Then
            '申請書ファイル
            Me.ActiveControl = TextBox_申請ファイル読込
        ElseIf tabName = TabPage_エクスポートファイル読込.Name Then
            'エクスポートファイル
            Me.ActiveControl = TextBox_エクスポートファイル読込
        End If
    End Sub

    Private Sub SerchButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SerchButton.Click
        Try
            ' The last argument is the current entity's 物件ID; each result is an XElement whose
            ' child elements fill the grid below.
            Dim 項目Items = New IndexFileController().Search物件(Me.TextBox_物件名.Text, Me.TextBox_建築主名.Text, Me.TextBox_代理者名.Text, Me.TextBox_設計者名.Text, Me.ComboBox_都道府県.Text, Me.TextBox_市区郡.Text, _申請書.基本情報.物件ID)

            ' Sorts on the text of 更新日, not on a parsed date, so the newest rows come first only
            ' when that text sorts in date order.
            Dim 検索結果Items = From 項目 In 項目Items Order By 項目.<更新日>.Value Descending

            With Me.SearchDataGridView

                ' Clearing first means a repeated search replaces the rows instead of appending to
                ' them.
                .Rows.Clear()

                For Each 項目 In 検索結果Items
                    Dim 追加行 As Integer = .Rows.Add()
                    With .Rows(追加行)
                        .Cells(Column_物件名.Name).Value = 項目.<物件名>.Value
                        .Cells(Column_建築主名.Name).Value = 項目.<建築主名>.Value
                        ' The four address parts are joined with no separator between them.
                        .Cells(Column_地名地番.Name).Value = _
                            項目.<地名地番_都道府県>.Value & _
                            項目.<地名地番_市区郡>.Value & _
                            項目.<地名地番_区町村>.Value & _
                            項目.<地名地番_番地>.Value
                        .Cells(Column_更新日.Name).Value = 項目.<更新日>.Value
                        ' The select handler reads this cell back to find the data file.
                        .Cells(Column_物件ID.Name).Value = 項目.<物件ID>.Value
                        .Cells(Column_選択.Name).Value = "選択"
                    End With
                Next
                .Refresh()
            End With
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SearchDataGridView.CellContentClick
        Try
            ' CellContentClick fires for content in every column; only the 選択 column triggers a
            ' load.
            If e.ColumnIndex = Me.SearchDataGridView.Columns(Column_選択.Name).Index Then

                Dim indexController As New IndexFileController

                Dim 物件ID As String = SearchDataGridView.Rows(e.RowIndex).Cells(Column_物件ID.Name).Value.ToString()
                ' Of the property's applications, the latest one decides which data file is read.
                Dim 申請書ID As String = indexController.GetLatest申請書ID(物件ID)
                Dim ファイル名 = AppSettings.GetDataFilePath(物件ID, 申請書ID)
                If File.Exists(ファイル名) = False Then
                    MessageBox.Show("指定されたファイルは存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                Dim entityController As New EntityController
                ' Same reader as the file imports, but with False for the first two flags where
                ' those pass True.
                entityController.ReadOtherXmlToEntity(ファイル名, _申請書, False, False, True)
                _changeInfo = True
                Me.Close()

            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_建築確認申請書物件選択_検索_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_建築確認申請書物件選択_検索.Click
        Try

            '設定ファイルが存在するかチェック
            If File.Exists(AppSettings.GetCALMETROConfigFilePath()) = False Then
                MessageBox.Show("建築確認申請書作成ツールがインストールされていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            'インデックスファイルが存在するかチェック
            Dim indexFilePath = Path.Combine(AppSettings.GetCALMETROConfigValue("DataPath"), "物件インデックス.xml")
            If File.Exists(indexFilePath) = False Then
                MessageBox.Show("建築確認申請書作成ツールのデータが存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' Unlike the local search, no current 物件ID is passed; Nothing goes in its place.
            Dim 項目Items = IndexFileController.Search物件_建築確認申請書作成ツール(indexFilePath, Me.TextBox_建築確認申請書物件選択_物件名.Text, Me.TextBox_建築確認申請書物件選択_建築主名.Text, Me.TextBox_建築確認申請書物件選択_代理者名.Text, Me.TextBox_建築確認申請書物件選択_設計者名.Text, Me.ComboBox_建築確認申請書物件選択_都道府県.Text, Me.TextBox_建築確認申請書物件選択_市区郡.Text, Nothing)


            Dim 検索結果Items = From 項目 In 項目Items Order By 項目.<最終更新日>.Value Descending

            With Me.DataGridView_建築確認申請書物件選択_物件選択

                .Rows.Clear()
                '物件ごとに最新の申請書を表示
                For Each 物件Items In 検索結果Items.Where(Function(x) x.<区分>.Value = "1" AndAlso (x.<申請書種別>.Value = "1" OrElse x.<申請書種別>.Value = "4")).GroupBy(Function(x) x.<物件ID>.Value)
                    ' Every group has at least one element, so FirstOrDefault returns an entry
                    ' here.
                    Dim 項目 As XElement = 物件Items.OrderByDescending(Function(x) x.<最終更新日>.Value).FirstOrDefault()
                    Dim 追加行 As Integer = .Rows.Add()
                    With .Rows(追加行)
                        .Cells(Column_建築確認申請書物件選択_物件名.Name).Value = 項目.<物件名>.Value
                        ' The builder column is filled from 代表者名 in this tool's index.
                        .Cells(Column_建築確認申請書物件選択_建築主名.Name).Value = 項目.<代表者名>.Value
                        .Cells(Column_建築確認申請書物件選択_地名地番.Name).Value = _
                                項目.<住所_都道府県>.Value & _
                                項目.<住所_市区郡>.Value & _
                                項目.<住所_区町村>.Value & _
                                項目.<住所_番地>.Value
                        .Cells(Column_建築確認申請書物件選択_更新日.Name).Value = 項目.<最終更新日>.Value
                        .Cells(Column_建築確認申請書物件選択_物件ID.Name).Value = 項目.<物件ID>.Value
                        ' The application ID is kept per row because the click handler needs it to
                        ' build the file path.
                        .Cells(Column_建築確認申請書物件選択_申請書ID.Name).Value = 項目.<申請書ID>.Value
                        .Cells(Column_建築確認申請書物件選択_選択.Name).Value = "選択"
                    End With
                Next
                .Refresh()
            End With
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_建築確認申請書物件選択_物件選択_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView_建築確認申請書物件選択_物件選択.CellContentClick

        Try
            If e.ColumnIndex = Me.DataGridView_建築確認申請書物件選択_物件選択.Columns(Column_建築確認申請書物件選択_選択.Name).Index Then
                With Me.DataGridView_建築確認申請書物件選択_物件選択.Rows(e.RowIndex)
                    Dim 物件ID As String = .Cells(Column_建築確認申請書物件選択_物件ID.Name).Value.ToString()

                    Dim 申請書ID As String = .Cells(Column_建築確認申請書物件選択_申請書ID.Name).Value.ToString()
                    Dim filePath = Path.Combine(AppSettings.GetCALMETROConfigValue("DataPath"), 物件ID, "建築物", 申請書ID + ".xml")
                    If File.Exists(filePath) = False Then
                        MessageBox.Show("建築確認申請書作成ツールのデータが存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                    Dim entityController As New EntityController
                    ' This source uses ReadRCTXmlToEntity, a different reader from the other three
                    ' paths.
                    entityController.ReadRCTXmlToEntity(filePath, _申請書)
                    _changeInfo = True
                    Me.Close()
                End With
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub TakingButton_申請ファイル読込_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TakingButton_申請ファイル読込.Click
        Try

            ' Whitespace around the typed path is removed before the checks; the export handler
            ' uses the text as is.
            Dim fileName As String = Me.TextBox_申請ファイル読込.Text.Trim

            '入力チェック
            If String.IsNullOrEmpty(fileName) Then
                MessageBox.Show("ファイルが指定されていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If File.Exists(fileName) = False Then
                MessageBox.Show("指定されたファイルは存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' The comparison ignores case, so ".JALMETRO" is accepted too.
            If String.Compare(Path.GetExtension(fileName), ".jalmetro", True) <> 0 Then
                MessageBox.Show("ファイルの拡張子が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If


            ' The wait cursor is set only after validation passes, and the Finally block restores
            ' it on every exit, including the early returns.
            Cursor = Cursors.WaitCursor

            Dim entityController As New EntityController
            ' Reads from the file path itself, with all three flags True.
            entityController.ReadOtherXmlToEntity(fileName, _申請書, True, True, True)

            _changeInfo = True

            '閉じる
            Me.Close()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub TakingButton_エクスポートファイル読込_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TakingButton_エクスポートファイル読込.Click
        Try

            Dim fileName As String = Me.TextBox_エクスポートファイル読込.Text

            '入力チェック
            If String.IsNullOrEmpty(fileName) Then
                MessageBox.Show("ファイルが指定されていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If File.Exists(fileName) = False Then
                MessageBox.Show("指定されたファイルは存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' Like the .jalmetro check, this ignores case, here through OrdinalIgnoreCase.
            If String.Equals(Path.GetExtension(fileName), ".eneexp", StringComparison.OrdinalIgnoreCase) = False Then
                MessageBox.Show("ファイルの拡張子が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' The archive is opened with the application's ZIP encoding, which applies when entry
            ' names are decoded.
            Using zip As New ZipFile(GlobalConst.ApplicationZipEncoding)
                Try
                    ' Only a ZipException gets the not-a-ZIP message; any other failure reaching
                    ' this point goes to the outer catch.
                    zip.Initialize(fileName)
                Catch ex As Ionic.Zip.ZipException
                    MessageBox.Show("ファイルの形式がZIP形式ではありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try

                Dim xmlEntries = zip.SelectEntries("*.xml")
                ' Exactly one .xml entry is required; an archive with zero or several is rejected.
                If xmlEntries.Count <> 1 Then

                    MessageBox.Show("ファイルのデータが正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                Using sr As New StreamReader(xmlEntries(0).OpenReader)

                    Dim document As XElement = XElement.Load(sr)

                    ' The root element must be 申請書; its namespace is not checked.
                    If document.Name.LocalName <> "申請書" Then
                        MessageBox.Show("ファイルのデータが正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    ' .Value on a missing element gives Nothing, so IsNullOrEmpty rejects an
                    ' absent 申請書種別 as well as an empty one.
                    If document.<基本情報> Is Nothing OrElse _
                            document.<基本情報>.<申請書種別> Is Nothing OrElse _
                            String.IsNullOrEmpty(document.<基本情報>.<申請書種別>.Value) Then
                        MessageBox.Show("ファイルのデータが正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    Me.Cursor = Cursors.WaitCursor

                    Dim controller As New EntityController
                    ' This overload takes the already parsed XElement rather than a path, with the
                    ' same flags as the .jalmetro import.
                    controller.ReadOtherXmlToEntity(document, _申請書, True, True, True)

                    ' Close is called inside both Using blocks; the reader and the archive are
                    ' still disposed as the blocks exit.
                    Me._changeInfo = True

                    '閉じる
                    Me.Close()

                End Using

            End Using


        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        Finally
            ' Runs after every path, including the validation exits inside the Using blocks.
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
