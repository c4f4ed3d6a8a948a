''' <summary>
''' Edits one 代理者_設計者 record in a dialog and, depending on the call flag, either hands the edited
''' record back or writes it into the master XML file. The constructor stores the record and flag,
''' Load fills the input form from the record and lists the file's non-empty 代理者等 elements in the
''' grid, and a cell click picks which listed row the overwrite button targets. Both buttons go
''' through SaveXml, which checks the name, copies the form values into _masterData and then either
''' closes at once or confirms with the user, rewrites the file and closes. _CloseCause links
''' SaveXml to FormClosing: any close that SaveXml did not start clears the record, so BuildingAgent
''' reads Nothing afterwards.
''' </summary>
Public Class マスタ登録ダイアログ_代理者_設計者
    Inherits MasterDialog

#Region "プロパティ"
    Private _masterData As New JALMETRO.Entity.代理者_設計者

    ''' <summary>
    ''' Read by the caller after the dialog closes; it holds the edited record after a save or
    ''' apply, and Nothing when the dialog was closed any other way.
    ''' </summary>
    Public Property BuildingAgent() As JALMETRO.Entity.代理者_設計者
        Get
            Return _masterData
        End Get
        Set(ByVal value As JALMETRO.Entity.代理者_設計者)
            _masterData = value
        End Set
    End Property
#End Region

#Region "変数"
    ''' <summary>
    ''' 0 selects apply mode, where saving only returns the edited record through BuildingAgent and
    ''' the file is not touched; any other value selects register mode, which writes the XML file.
    ''' </summary>
    Private _callFlag As Integer = 0
    ''' <summary>
    ''' Set only by SaveXml just before it closes the form, telling FormClosing to keep _masterData.
    ''' </summary>
    Private _CloseCause As Boolean = False
    ''' <summary>
    ''' Resolved once when the dialog is created; Load and SaveXml both read this same path, and
    ''' SaveXml writes to it.
    ''' </summary>
    Private _FilePath As String = AppSettings.GetFilePath_マスタデータ_代理者_設計者()
    ''' <summary>
    ''' Grid row that the overwrite button replaces; it defaults to the first row on load and
    ''' follows cell clicks.
    ''' </summary>
    Private _IndexRow As DataGridViewRow
#End Region


    Public Sub New(ByVal masterData As JALMETRO.Entity.代理者_設計者, ByVal callFlag As Integer)
        MyBase.New()
        InitializeComponent()
        _masterData = masterData
        _callFlag = callFlag
        '選択色変更
        RegisteredDataGridView.DefaultCellStyle.SelectionForeColor = RegisteredDataGridView.DefaultCellStyle.ForeColor
        ' Selected cells keep the normal text colour and change only their background.
        RegisteredDataGridView.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
    End Sub

    ''' <summary>
    ''' フォームロードイベント処理
    ''' </summary>
    Private Sub MasterRegisterDialog_代理者_設計者_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '--------------------------------------------------------------------
            '右下の保存ボタン、称呼を指示により設定
            If _callFlag = 0 Then
                ' Apply mode hides the overwrite button, since nothing is written to the file in
                ' that mode.
                SaveButton.Text = "適用"
                InscriptionButton.Visible = False
            Else
                SaveButton.Text = "新規保存"
            End If
            入力フォーム_代理者_設計者.SetValues(_masterData)
            Dim xmlElement As XElement = XmlFileLoad()
            Dim i As Integer = 0
            For Each n In From db As XElement In xmlElement.Elements("代理者等")
                ' Value joins all descendant text, so an element whose fields are all blank is
                ' skipped; SaveXml uses the same filter, which keeps row numbers in step with
                ' element positions.
                If Not String.IsNullOrEmpty(n.Value) Then
                    With RegisteredDataGridView
                        .Rows.Add()
                        ' i counts only added rows, so numbers run 1, 2, 3 without gaps even when
                        ' blank elements sit between entries.
                        .Rows(i).Cells("番号").Value = i + 1
                        .Rows(i).Cells("建築士事務所名").Value = n.<建築士事務所名_事務所名>.Value
                        .Rows(i).Cells("氏名").Value = n.<氏名>.Value
                    End With
                    i = i + 1
                End If
            Next
            Me.ActiveControl = SaveButton
            '--------------------------------------------------------------------
            '未登録の場合、上書き保存ボタンＣｌｏｓｅ
            If RegisteredDataGridView.Rows.Count = 0 Then
                ' With no listed rows there is nothing to overwrite, so _IndexRow stays unset and
                ' the button is disabled.
                InscriptionButton.Enabled = False
            Else
                _IndexRow = RegisteredDataGridView.Rows(0)
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub マスタ登録ダイアログ_代理者_設計者_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            If _callFlag = 0 Then
                ' No row starts highlighted in apply mode; _IndexRow still holds the first row,
                ' but the overwrite button is hidden there.
                RegisteredDataGridView.CurrentCell = Nothing
                RegisteredDataGridView.ClearSelection()
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 上書ボタンイベント処理
    ''' </summary>
    Private Sub InscriptionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InscriptionButton.Click
        Try
            SaveXml(0)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 新規、適用ボタンイベント処理
    ''' </summary>
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            SaveXml(1)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるボタンイベント処理
    ''' </summary>
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' データグリッドセルクリックイベント処理
    ''' </summary>
    Private Sub RegisteredDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RegisteredDataGridView.CellClick
        Try
            ' Header clicks report an index of -1, which cannot be used as a row index.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If
            _IndexRow = RegisteredDataGridView.Rows(e.RowIndex)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' フォームクロージングイベント処理
    ''' </summary>
    Private Sub マスタ登録ダイアログ_代理者_設計者_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Closing through the close button or the window frame leaves _CloseCause False, so
            ' BuildingAgent returns Nothing.
            If Not _CloseCause Then
                _masterData = Nothing
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub SaveXml(ByVal SaveOrInscript As Integer)
        ' Only the name is required; on failure the dialog stays open with focus on the name box.
        If Not CheckEssential() Then
            Exit Sub
        End If
        _masterData = 入力フォーム_代理者_設計者.GetValues()
        ' In apply mode the record is returned without any confirmation or file write.
        If _callFlag = 0 Then
            _CloseCause = True
            Me.Close()
            Exit Sub
        End If
        Dim msg As String = ""
        If SaveOrInscript = 0 Then
            ' The prompt is built from the first three cells of the chosen row, for example "No.2
            ' <office> <name>" followed by the overwrite question.
            msg = "No." & _IndexRow.Cells(0).Value.ToString() & " " & _
                        _IndexRow.Cells(1).Value.ToString() & " " & _
                        _IndexRow.Cells(2).Value.ToString() & Environment.NewLine & _
                        "を上書きします。よろしいですか？"
        Else
            msg = "新しいマスタとして保存します。" & Environment.NewLine & _
                        "よろしいですか？"
        End If
        If MessageBox.Show(msg, "マスタ登録", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' The file is read again here, and the row number is matched against this fresh copy,
            ' so its elements must still be in the order shown in the grid.
            Dim xmlElement As XElement = XmlFileLoad()
            If SaveOrInscript = 0 Then
                ' The row's No. is read back as a 1-based position among the listed (non-empty)
                ' 代理者等 elements. For example, No. 3 replaces the listed element at index 2.
                Dim Index As Integer = CommonTools.ValInt(_IndexRow.Cells(0).Value)
                '上書き
                Dim target As XElement = xmlElement.Elements("代理者等").Where(Function(n) Not String.IsNullOrEmpty(n.Value))(Index - 1)
                ' Inserting the new element before removing the old one keeps the entry at the
                ' same place in the file.
                target.AddAfterSelf(CreateLiteral(SaveOrInscript))
                target.Remove()
            Else
                ' A file holding a single all-blank 代理者等 element is treated as an empty template:
                ' that element is dropped, so the saved file holds only the new entry instead of a
                ' blank one followed by it.
                If xmlElement.Elements("代理者等").Count() = 1 Then
                    If IsEmpty(xmlElement.Elements("代理者等").FirstOrDefault) Then
                        xmlElement.Elements("代理者等")(0).Remove()
                    End If
                End If
                xmlElement.Add(CreateLiteral(SaveOrInscript))
            End If
            ' The whole tree is written back over the file, then the close is marked as a save so
            ' the record survives FormClosing.
            xmlElement.Save(_FilePath)
            _CloseCause = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Xmlファイルのロード
    ''' </summary>
    Private Function XmlFileLoad() As XElement
        ' A missing file or malformed XML throws here, and the exception reaches the Try blocks of
        ' the event handlers that call this.
        Return XElement.Load(_FilePath)
    End Function

    ''' <summary>
    ''' Xmlリテラルの作成
    ''' </summary>
    Private Function CreateLiteral(ByVal SaveOrInscript As Integer) As XElement
        ' Built from the current form values; every field is written as its own child element,
        ' even when empty, which gives the fixed layout that IsEmpty checks.
        Dim inputData = 入力フォーム_代理者_設計者.GetValues()
        Dim x As XElement = _
            <代理者等>
                <氏名><%= inputData.氏名 %></氏名>
                <資格_種別><%= inputData.資格_種別 %></資格_種別>
                <資格_登録先><%= inputData.資格_登録先 %></資格_登録先>
                <資格_登録番号><%= inputData.資格_登録番号 %></資格_登録番号>
                <建築士事務所名_種別><%= inputData.建築士事務所名_種別 %></建築士事務所名_種別>
                <建築士事務所名_登録先><%= inputData.建築士事務所名_登録先 %></建築士事務所名_登録先>
                <建築士事務所名_登録番号><%= inputData.建築士事務所名_登録番号 %></建築士事務所名_登録番号>
                <建築士事務所名_事務所名><%= inputData.建築士事務所名_事務所名 %></建築士事務所名_事務所名>
                <郵便番号><%= inputData.郵便番号 %></郵便番号>
                <所在地_都道府県><%= inputData.所在地_都道府県 %></所在地_都道府県>
                <所在地_市区郡><%= inputData.所在地_市区郡 %></所在地_市区郡>
                <所在地_区町村><%= inputData.所在地_区町村 %></所在地_区町村>
                <所在地_番地><%= inputData.所在地_番地 %></所在地_番地>
                <電話番号><%= inputData.電話番号 %></電話番号>
                <作成した設計図書><%= inputData.作成した設計図書 %></作成した設計図書>
            </代理者等>
        Return x
    End Function

    Private Function IsEmpty(ByVal element As XElement) As Boolean
        With element
            ' True only when all fifteen fields are empty; a missing child also counts as empty,
            ' because VB string comparison treats Nothing as equal to an empty string.
            Return .<氏名>.Value = String.Empty AndAlso _
                   .<資格_種別>.Value = String.Empty AndAlso _
                   .<資格_登録先>.Value = String.Empty AndAlso _
                   .<資格_登録番号>.Value = String.Empty AndAlso _
                   .<建築士事務所名_種別>.Value = String.Empty AndAlso _
                   .<建築士事務所名_登録先>.Value = String.Empty AndAlso _
                   .<建築士事務所名_登録番号>.Value = String.Empty AndAlso _
                   .<建築士事務所名_事務所名>.Value = String.Empty AndAlso _
                   .<郵便番号>.Value = String.Empty AndAlso _
                   .<所在地_都道府県>.Value = String.Empty AndAlso _
                   .<所在地_市区郡>.Value = String.Empty AndAlso _
                   .<所在地_区町村>.Value = String.Empty AndAlso _
                   .<所在地_番地>.Value = String.Empty AndAlso _
                   .<電話番号>.Value = String.Empty AndAlso _
                   .<作成した設計図書>.Value = String.Empty
        End With
    End Function

    ''' <summary>
    ''' 必須入力チェック
    ''' </summary>
    Private Function CheckEssential() As Boolean
        Dim msgClass As New Messages()

        ' IsNullOrEmpty does not trim, so a name made only of spaces passes this check.
        If String.IsNullOrEmpty(入力フォーム_代理者_設計者.TextBox_氏名.Text) Then
            MessageBox.Show(String.Format("{0}は必須入力です。", "氏名"), _
                       Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.ActiveControl = 入力フォーム_代理者_設計者.TextBox_氏名
            Return False
        End If

        Return True
    End Function

End Class
