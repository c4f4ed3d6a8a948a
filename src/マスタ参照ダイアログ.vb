''' <summary>
''' Lets the user pick one record from an XML master file, either building owners (flag 0) or agents
''' and designers (flag 1), and hands the picked record back through the matching read-only
''' property. Opening the form runs a search at once. Each search builds a filtered query over the
''' loaded file, keeps it in _myQuery, and lists the non-empty results in the grid, with each row's
''' index cell holding the entry's position in that query. Clicking a row's select button uses that
''' position to fetch the entry again from _myQuery. It then copies the entry's child elements into
''' the entity, sets DialogResult to OK and closes the form.
''' </summary>
Public Class マスタ参照ダイアログ

    '検索結果用クエリー
    Private _myQuery As IEnumerable(Of System.Xml.Linq.XElement)
    '1=代理者_設計者,0=建築主
    Private _classifyFlag As Integer

    ''' <summary>
    ''' Holds the owner chosen when the flag is 0. Until a row is selected it is the blank instance
    ''' created with the field below.
    ''' </summary>
    Public ReadOnly Property 建築主() As JALMETRO.Entity.建築主
        Get
            Return _建築主
        End Get
    End Property
    Private _建築主 As New JALMETRO.Entity.建築主
    ''' <summary>
    ''' Holds the agent or designer chosen when the flag is 1. Until a row is selected it is the
    ''' blank instance created with the field below.
    ''' </summary>
    Public ReadOnly Property 代理者_設計者() As JALMETRO.Entity.代理者_設計者
        Get
            Return _代理者_設計者
        End Get
    End Property
    Private _代理者_設計者 As New JALMETRO.Entity.代理者_設計者
    ''' <summary>
    ''' マスタ参照ダイアログ
    ''' </summary>
    ''' <param name="classifyFlag">参照用マスタフラグ</param>
    Public Sub New(ByVal classifyFlag As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        _classifyFlag = classifyFlag

    End Sub

    ''' <summary>
    ''' ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub MasterCompareDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Flag 0 titles the grid columns for company and address, and flag 1 titles them for
            ' office name and location. Any other value leaves the designer's text.
            Select Case _classifyFlag
                Case 0
                    Me.CompareWithLabel.Text = "建築主"
                    Me.Label_会社名.Text = "会社名"
                    Me.MasterDataGridView.Columns("CompanyColumn").HeaderText = "会社名"
                    Me.MasterDataGridView.Columns("AddressColumn").HeaderText = "住所"
                Case 1
                    Me.CompareWithLabel.Text = "代理者、設計者"
                    Me.Label_会社名.Text = "事業所名"
                    Me.MasterDataGridView.Columns("CompanyColumn").HeaderText = "事業所名"
                    Me.MasterDataGridView.Columns("AddressColumn").HeaderText = "所在地"
            End Select

            ' 初期表示時に検索ボタンをアクティブにする
            Me.ActiveControl = SerchButton
            ' Both search boxes start empty, so this first search matches with "*" and lists every
            ' entry in the master file.
            SerchButton_Click(Nothing, Nothing)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 検索ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub SerchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerchButton.Click
        Try
            Call SerchXml()
            Call DataBind()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' グリッドのボタンをクリックした場合に選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub MasterDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MasterDataGridView.CellContentClick
        Try
            ' Clicks in the name, company or address columns are ignored; only the select button
            ' column picks a record.
            If Me.MasterDataGridView.Columns(e.ColumnIndex).Name = Me.SelectButtonColumn.Name Then
                ' The hidden index cell stores the entry's position in _myQuery, not the grid row
                ' number. The two differ once empty entries have been skipped in DataBind.
                Dim idx As Integer = Integer.Parse(Me.MasterDataGridView.Rows(e.RowIndex).Cells(Me.IndexColumn.Name).Value.ToString)
                ' Indexing the query enumerates it again up to position idx. This gives the same
                ' entry only because the file was loaded and the patterns were fixed when SerchXml
                ' built the query.
                Dim elm As System.Xml.Linq.XElement = Me._myQuery(idx)
                Select Case _classifyFlag
                    Case 0
                        With _建築主
                            .氏名 = elm.Elements("氏名").Value
                            .会社名 = elm.Elements("会社名").Value
                            .氏名のフリガナ = elm.Elements("氏名のフリガナ").Value
                            .会社名のフリガナ = elm.Elements("会社名のフリガナ").Value
                            .郵便番号 = elm.Elements("郵便番号").Value
                            .住所_都道府県 = elm.Elements("住所_都道府県").Value
                            .住所_市区郡 = elm.Elements("住所_市区郡").Value
                            .住所_区町村 = elm.Elements("住所_区町村").Value
                            .住所_番地 = elm.Elements("住所_番地").Value
                            .電話番号 = elm.Elements("電話番号").Value
                        End With
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK

                    Case 1
                        With _代理者_設計者
                            .氏名 = elm.Elements("氏名").Value
                            .資格_種別 = elm.Elements("資格_種別").Value
                            .資格_登録先 = elm.Elements("資格_登録先").Value
                            .資格_登録番号 = elm.Elements("資格_登録番号").Value
                            .建築士事務所名_種別 = elm.Elements("建築士事務所名_種別").Value
                            .建築士事務所名_登録先 = elm.Elements("建築士事務所名_登録先").Value
                            .建築士事務所名_登録番号 = elm.Elements("建築士事務所名_登録番号").Value
                            .建築士事務所名_事務所名 = elm.Elements("建築士事務所名_事務所名").Value
                            .郵便番号 = elm.Elements("郵便番号").Value
                            .所在地_都道府県 = elm.Elements("所在地_都道府県").Value
                            .所在地_市区郡 = elm.Elements("所在地_市区郡").Value
                            .所在地_区町村 = elm.Elements("所在地_区町村").Value
                            .所在地_番地 = elm.Elements("所在地_番地").Value
                            .電話番号 = elm.Elements("電話番号").Value
                            .作成した設計図書 = elm.Elements("作成した設計図書").Value
                        End With
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK
                End Select
                ' The form closes even when the flag is neither 0 nor 1, and in that case
                ' DialogResult is left unset.
                Me.Close()
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' クエリーを設定する
    ''' </summary>
    Private Sub SerchXml()
        Dim parentName As String
        Dim childName As String

        '会社名
        If Me.TextBox_会社名.Text.Trim = String.Empty Then
            ' Input that is only whitespace counts as empty, so this field matches everything.
            childName = "*"
        Else
            ' Non-empty input is not trimmed and is wrapped for a substring match, for example
            ' "山田" becomes "*山田*". Characters such as ? or # in the input still act as Like
            ' pattern characters.
            childName = "*" & Me.TextBox_会社名.Text & "*"
        End If

        '氏名
        If Me.TextBox_氏名.Text.Trim = String.Empty Then
            parentName = "*"
        Else
            parentName = "*" & Me.TextBox_氏名.Text & "*"
        End If

        Dim query As IEnumerable(Of System.Xml.Linq.XElement)
        Select Case _classifyFlag
            Case 0
                ' The file is loaded once, when the query is created. The Where filter runs only
                ' when the query is enumerated, by DataBind and again on a row click. Both
                ' patterns must match, so the name and company conditions are combined with And.
                query = From tb In System.Xml.Linq.XElement.Load(JALMETRO.AppSettings.GetFilePath_マスタデータ_建築主).Elements("建築主") _
                       Where tb.Elements("氏名").Value Like parentName _
                       And tb.Elements("会社名").Value Like childName _
                       Select tb
            Case 1
                query = From tb In System.Xml.Linq.XElement.Load(JALMETRO.AppSettings.GetFilePath_マスタデータ_代理者_設計者).Elements("代理者等") _
                       Where tb.Elements("氏名").Value Like parentName _
                       And tb.Elements("建築士事務所名_事務所名").Value Like childName _
                       Select tb
            ' An unknown flag yields no query, and DataBind then leaves the grid empty.
            Case Else
                query = Nothing
        End Select
        ' The query is kept so that the row click can map a grid row back to its XML entry.
        Me._myQuery = query

    End Sub

    ''' <summary>
    ''' バインド
    ''' </summary>
    Private Sub DataBind()

        ' The grid must start empty so that rowCount, counted from 0, equals the index of each
        ' newly added row.
        Call ClearDatagrid()

        Dim rowCount As Integer = 0
        Dim queryIndex As Integer = 0
        If Me._myQuery IsNot Nothing Then
            With Me.MasterDataGridView
                For Each elm As System.Xml.Linq.XElement In Me._myQuery
                    ' Entries whose whole text content is empty get no grid row.
                    If Not String.IsNullOrEmpty(elm.Value) Then
                        .Rows.Add()

                        Select Case Me._classifyFlag
                            Case 0
                                .Rows(rowCount).Cells(Me.CompanyColumn.Name).Value = elm.Elements("会社名").Value
                                .Rows(rowCount).Cells(Me.NameColumn.Name).Value = elm.Elements("氏名").Value
                                ' The address parts are joined with no separator, so for example
                                ' "東京都" and "千代田区" display as "東京都千代田区".
                                .Rows(rowCount).Cells(Me.AddressColumn.Name).Value = elm.Elements("住所_都道府県").Value + elm.Elements("住所_市区郡").Value + elm.Elements("住所_区町村").Value + elm.Elements("住所_番地").Value
                            Case 1
                                .Rows(rowCount).Cells(Me.CompanyColumn.Name).Value = elm.Elements("建築士事務所名_事務所名").Value
                                .Rows(rowCount).Cells(Me.NameColumn.Name).Value = elm.Elements("氏名").Value
                                .Rows(rowCount).Cells(Me.AddressColumn.Name).Value = elm.Elements("所在地_都道府県").Value + elm.Elements("所在地_市区郡").Value + elm.Elements("所在地_区町村").Value + elm.Elements("所在地_番地").Value
                        End Select

                        ' rowCount only counts rows that were added, so it matches the grid row.
                        ' The index column holds the entry's position in the query itself.
                        .Rows(rowCount).Cells(Me.IndexColumn.Name).Value = queryIndex
                        rowCount += 1
                    End If
                    ' queryIndex counts every entry, including skipped ones. For example, if entry
                    ' 0 is empty and entry 1 is not, grid row 0 stores index 1.
                    queryIndex += 1
                Next elm
            End With
        End If
    End Sub

    ''' <summary>
    ''' グリッドを初期化
    ''' </summary>
    Private Sub ClearDatagrid()

        ' Removes the rows left from the previous search before the new results are added.
        Me.MasterDataGridView.Rows.Clear()

    End Sub

End Class
