''' <summary>
''' Searches property records through IndexFileController and shows them in a grid. Clicking a row's
''' select cell opens the application list for that property. The last search condition is stored on
''' the parent メインメニュー form, so it survives when this screen is closed and reopened. Search reads
''' the text boxes directly, so the saved values must be written back into the controls before it
''' runs. Without a saved condition, the screen lists the ten most recently updated properties.
''' </summary>
Public Class 物件検索画面


    Private Sub 物件検索画面_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            '--------------------------------------------
            '都道府県のComboBoxをセット
            '--------------------------------------------
            ComboBox_都道府県.SetListItems("都道府県")

            '--------------------------------------------
            '検索条件が有る場合、検索実行
            '--------------------------------------------

            '前回までの検索条件を取得
            Dim oldCondition As Entity.物件検索条件 = CType(Me.ParentForm, メインメニュー).物件検索条件

            ' A saved condition is reused only when 検索フラグ is True. Otherwise the grid shows the 10
            ' newest rows with no filter, because every text box is still empty, and
            ' Label_RecentMessage stays visible.
            If oldCondition IsNot Nothing AndAlso oldCondition.検索フラグ = True Then
                TextBox_物件名.Text = oldCondition.物件名
                TextBox_建築主名.Text = oldCondition.建築主名
                TextBox_代理者名.Text = oldCondition.代理者名
                TextBox_設計者名.Text = oldCondition.設計者名
                ComboBox_都道府県.Text = oldCondition.住所_都道府県
                TextBox_市区郡.Text = oldCondition.住所_市区郡


                '検索実行
                Search()

                ' The restored search has no row limit, so the label is hidden.
                Label_RecentMessage.Visible = False

            Else
                '検索実行
                Search(10)
            End If


        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchButton_Click(sender As System.Object, e As System.EventArgs) Handles SearchButton.Click
        Try
            '検索実行
            Dim newCondition As New Entity.物件検索条件

            ' This flag tells the Load handler to restore and rerun this condition the next time
            ' the screen opens.
            newCondition.検索フラグ = True

            newCondition.物件名 = TextBox_物件名.Text
            newCondition.建築主名 = TextBox_建築主名.Text
            newCondition.代理者名 = TextBox_代理者名.Text
            newCondition.設計者名 = TextBox_設計者名.Text
            newCondition.住所_都道府県 = ComboBox_都道府県.Text
            newCondition.住所_市区郡 = TextBox_市区郡.Text

            ' The condition is saved on the parent before searching, so it is kept even if Search
            ' throws.
            CType(Me.ParentForm, メインメニュー).物件検索条件 = newCondition

            Search()

            Label_RecentMessage.Visible = False

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SearchDataGridView.CellContentClick
        Try
            'ヘッダーかインデックス選択をクリックした時は無視する
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
                Return
            End If

            ' Only clicks in the select column do anything; clicks in other cells are ignored.
            If e.ColumnIndex = SearchDataGridView.Columns(Me.Column_選択.Name).Index Then

                Dim 物件ID As String = SearchDataGridView.Rows(e.RowIndex).Cells(Me.Column_物件ID.Name).Value.ToString

                Dim ctrl As New IndexFileController
                ' The lock and existence check runs at click time because the grid can be out of
                ' date. Only Locked and NotFound stop navigation, and any other result opens the
                ' list.
                Select Case ctrl.CheckLocked物件(物件ID)
                    Case IndexFileController.LockResult.Locked
                        MessageBox.Show("他のユーザーが物件を編集中です。", Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return
                    Case IndexFileController.LockResult.NotFound
                        MessageBox.Show("物件データが存在しません。" & vbCrLf &
                         "他のユーザーが物件を削除した可能性があります。" & vbCrLf &
                         "物件を再検索してください。", Me.Name,
                         MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return
                End Select

                CType(Me.ParentForm, メインメニュー).ChangeMenuPanel(New 申請書一覧画面(物件ID), False)
            End If
        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' A maxRows of 0 or less means no limit. Filters come from the controls' current text, not
    ''' from the saved condition.
    ''' </summary>
    Public Sub Search(Optional ByVal maxRows As Integer = 0)
        '検索実行

        Dim rows As IEnumerable(Of XElement) = New IndexFileController().Search物件(TextBox_物件名.Text, TextBox_建築主名.Text, TextBox_代理者名.Text, TextBox_設計者名.Text, ComboBox_都道府県.Text, TextBox_市区郡.Text, Nothing)

        '更新日で降順ソート
        rows = rows.OrderByDescending(Function(x) x.<更新日>.Value)

        ' Take runs after the sort, so the limit keeps the newest rows. For example, Search(10)
        ' with 25 matches shows the 10 latest by 更新日, compared as text.
        If maxRows > 0 Then
            rows = rows.Take(maxRows)
        End If

        With SearchDataGridView

            ' The grid is cleared first so that repeated searches replace the rows instead of
            ' adding to them.
            .Rows.Clear()

            For Each Row As XElement In rows
                Dim index As Integer = .Rows.Add()

                Dim dataGridViewRow = .Rows.Item(index)

                With dataGridViewRow
                    .Cells(Me.Column_物件名.Name).Value = Row.<物件名>.Value
                    .Cells(Me.Column_建築主名.Name).Value = Row.<建築主名>.Value
                    ' The address column joins the four address parts with no separators.
                    .Cells(Me.Column_地名地番.Name).Value = Row.<地名地番_都道府県>.Value + Row.<地名地番_市区郡>.Value + Row.<地名地番_区町村>.Value + Row.<地名地番_番地>.Value
                    .Cells(Me.Column_更新日.Name).Value = Row.<更新日>.Value
                    .Cells(Me.Column_物件ID.Name).Value = Row.<物件ID>.Value
                    ' The select column gets the fixed text "選択", and clicks on it are handled in
                    ' CellContentClick.
                    .Cells(Me.Column_選択.Name).Value = "選択"
                End With
            Next

            .Refresh()

        End With
    End Sub

End Class
