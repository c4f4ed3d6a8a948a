' Imports master data into the application's XML master files from a zip archive (.eneexp or
' .rctexp) that the user picks. A button click runs DataImport, which asks for confirmation, opens
' the archive and checks its entries with ValidateZip. It then passes each matching entry to
' ImportXml, which either clears or keeps the existing records and appends the imported ones. For
' .rctexp entries, ImportXml first reshapes each record with RemoveChildNode and RenameChildNode.
' Finally the parent screen's grids re-read the files.
Imports Ionic.Zip
Imports System.Xml
Imports System.IO

Public Class マスタインポートダイアログ

    ''' <summary>
    ''' Used after a successful import to make the parent's grids reload the files this dialog
    ''' rewrote.
    ''' </summary>
    Private _マスタ設定画面 As マスタ設定画面 'マスタ設定画面（親）

    Public Sub New(ByVal マスタ設定画面 As マスタ設定画面)
        InitializeComponent()
        Me._マスタ設定画面 = マスタ設定画面
    End Sub

    Private Sub Button_インポート_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_インポート.Click
        Try
            DataImport()
        Catch ex As System.Exception
            ' Any exception from the import, including XML load or save failures, ends up here
            ' rather than crashing the form.
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' マスタデータのインポートを行います
    ''' </summary>
    ''' <remarks>資料.T8.基本設計書.申請書作成ツール.資料.T8.基本設計書.申請書作成ツール.設計書.LC-E-03-08.[インポート][エクスポート]</remarks>
    Private Sub DataImport()

        Const messageTitle As String = "マスタインポート"

        'インポートするマスタが選択されているか否かのチェック
        If Not Me.CheckBox_建築主.Checked AndAlso Not Me.CheckBox_代理者_設計者.Checked Then
            MessageBox.Show(String.Format("{0}が選択されていません。", "インポートするマスタ"), messageTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Returns before any confirmation or file dialog is shown.
            Exit Sub
        End If

        'データインポートの確認
        Dim messageText As String
        ' The same radio button is read again in ImportXml to decide whether existing records are
        ' deleted, so this message matches what actually happens.
        If Me.RadioButton_既存のマスタデータを上書きする.Checked Then
            messageText = "マスタインポートを行うと、現在のマスタは上書きされます。" & vbCrLf & "インポートを行いますか？"
        Else
            messageText = "マスタインポートを行うと、現在のマスタに追加されます。" & vbCrLf & "インポートを行いますか？"
        End If
        Dim result As DialogResult = MessageBox.Show(messageText, messageTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If result = DialogResult.Yes Then
            Dim ofd As New OpenFileDialog()
            ofd.Filter = "申請書作成ツールマスタデータファイル(*.rctexp;*.eneexp)|*.rctexp;*.eneexp"
            ofd.RestoreDirectory = True 'ダイアログを閉じる際、元のフォルダを復元する
            ' Cancelling the file dialog ends the import silently, with no message and the dialog
            ' left open.
            If ofd.ShowDialog() = DialogResult.OK Then
                Dim fileName As String = ofd.FileName
                Dim fileExtension As String = Path.GetExtension(fileName)
                ' Entry names are decoded with GlobalConst.ApplicationZipEncoding, and the
                ' Japanese file-name comparisons below depend on that decoding.
                Using zipObj As New ZipFile(GlobalConst.ApplicationZipEncoding)
                    Try
                        ' Only ZipException is turned into a user message; other I/O errors
                        ' propagate to the click handler.
                        zipObj.Initialize(fileName)
                    Catch ex As ZipException
                        MessageBox.Show("ファイルの形式がZIP形式ではありません。", messageTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End Try
                    ' Both expected entries must be present for the extension, even if only one
                    ' checkbox is ticked.
                    Dim validateResult = ValidateZip(zipObj, fileExtension)
                    If validateResult = False Then
                        MessageBox.Show("ファイルのデータが正しくありません。", messageTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                    For Each zipEntry In zipObj
                        If fileExtension = ".eneexp" Then
                            If CheckBox_建築主.Checked AndAlso zipEntry.FileName = "マスタデータ_建築主.xml" Then
                                ImportXml(zipEntry, "マスタデータ_建築主.xml")
                            ElseIf CheckBox_代理者_設計者.Checked AndAlso zipEntry.FileName = "マスタデータ_代理者_設計者.xml" Then
                                ImportXml(zipEntry, "マスタデータ_代理者_設計者.xml")
                            End If
                        ElseIf fileExtension = ".rctexp" Then
                            ' .rctexp entries have different names but are written into the same
                            ' two master files as .eneexp; ImportXml uses the entry name to
                            ' convert their records.
                            If CheckBox_建築主.Checked AndAlso zipEntry.FileName = "マスタデータ_建築主_設置者_築造主.xml" Then
                                ImportXml(zipEntry, "マスタデータ_建築主.xml")
                            ElseIf CheckBox_代理者_設計者.Checked AndAlso zipEntry.FileName = "マスタデータ_代理者_設計者_工事監理者.xml" Then
                                ImportXml(zipEntry, "マスタデータ_代理者_設計者.xml")
                            End If
                        End If
                    Next zipEntry
                End Using

                'マスタ設定画面での設定に反映する
                If Me.CheckBox_建築主.Checked Then
                    ' Refreshing happens after the Using block has disposed the archive, and only
                    ' for the masters that were imported.
                    _マスタ設定画面.BuildingOwnerDataGridView.DataRead()
                End If
                If Me.CheckBox_代理者_設計者.Checked Then
                    _マスタ設定画面.BuildingAgentDataGridView.DataRead()
                End If

                MessageBox.Show("インポートが完了しました。", messageTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Button_キャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_キャンセル.Click
        Try
            Me.Close()
        Catch ex As System.Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 指定されたZIPファイルの整合性を検証する
    ''' </summary>
    ''' <param name="zipObj">検証対象のZIPファイル</param>
    ''' <param name="fileExtension">ZIPファイルの拡張子</param>
    ''' <returns>True/False</returns>
    Private Function ValidateZip(zipObj As ZipFile, fileExtension As String) As Boolean
        ' An empty archive is rejected before any name checks.
        If zipObj.Count = 0 Then
            Return False
        End If
        If fileExtension = ".eneexp" Then
            If IsFileExistsInZip(zipObj, "マスタデータ_建築主.xml") AndAlso IsFileExistsInZip(zipObj, "マスタデータ_代理者_設計者.xml") Then
                'OK
            Else
                Return False
            End If
        ElseIf fileExtension = ".rctexp" Then
            If IsFileExistsInZip(zipObj, "マスタデータ_建築主_設置者_築造主.xml") AndAlso IsFileExistsInZip(zipObj, "マスタデータ_代理者_設計者_工事監理者.xml") Then
                'OK
            Else
                Return False
            End If
        Else
            ' Any extension other than the two handled here fails validation.
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' zip内に指定されたファイルが存在するか調べます。
    ''' </summary>
    ''' <param name="zipObj">調べるzipファイル</param>
    ''' <param name="targetFileName">調べるファイル名</param>
    ''' <returns>True/False</returns>
    Private Function IsFileExistsInZip(ByVal zipObj As ZipFile, ByVal targetFileName As String) As Boolean
        For Each zipEntry In zipObj
            ' Matching ignores case, e.g. an entry named in different letter case still counts as
            ' present.
            If zipEntry.FileName.Equals(targetFileName, StringComparison.OrdinalIgnoreCase) Then
                Return True
            End If
        Next
        Return False
    End Function


    ''' <summary>
    ''' マスタデータを設定ファイルにインポートする
    ''' </summary>
    ''' <param name="entry">インポートするマスタデータ</param>
    ''' <param name="masterFileName">マスタ設定用XMLファイル名</param>
    Private Sub ImportXml(ByVal entry As ZipEntry, ByVal masterFileName As String)

        'インポート先のXML
        Dim fileName As String = Path.Combine(AppSettings.UserConfig.DataPath, masterFileName)
        Dim xmlDocOriginal As New XmlDocument()
        ' The destination file must already exist in DataPath; Load throws otherwise, and the
        ' click handler reports it.
        xmlDocOriginal.Load(fileName)

        '全削除にチェックがあれば、ルートノードの子ノードをすべて削除
        If RadioButton_既存のマスタデータを上書きする.Checked Then
            ' RemoveAll on the root element drops its attributes as well as its child records,
            ' keeping only the root element itself.
            xmlDocOriginal.DocumentElement.RemoveAll()
        End If

        'インポートxmlを読み込む
        Using stream = New MemoryStream()
            entry.Extract(stream)
            ' Extract leaves the stream positioned at its end, so it is rewound before Load or
            ' nothing would be read.
            stream.Position = 0
            Dim xmlDocImport As New XmlDocument()
            ' With no resolver, external resources referenced by the imported XML are not fetched.
            xmlDocImport.XmlResolver = Nothing
            xmlDocImport.Load(stream)

            '元XMLにインポートノードを追加する
            For Each targetNode As XmlNode In xmlDocImport.DocumentElement.ChildNodes
                ' .eneexp entries skip this block and are appended unchanged.
                If entry.FileName = "マスタデータ_建築主_設置者_築造主.xml" Then
                    RemoveChildNode(targetNode, "建築物")
                    RemoveChildNode(targetNode, "昇降機")
                    RemoveChildNode(targetNode, "工作物")
                ElseIf entry.FileName = "マスタデータ_代理者_設計者_工事監理者.xml" Then
                    RemoveChildNode(targetNode, "建築物")
                    RemoveChildNode(targetNode, "昇降機")
                    RemoveChildNode(targetNode, "工作物")
                    RemoveChildNode(targetNode, "ファックス番号")
                    RemoveChildNode(targetNode, "工事と照合する設計図書")
                    RemoveChildNode(targetNode, "構造設計資格番号")
                    RemoveChildNode(targetNode, "設備設計資格番号")
                    RenameChildNode(targetNode, "資格_建設業許可", "資格_登録先")
                    RenameChildNode(targetNode, "建築士事務所名_建設業許可", "建築士事務所名_登録先")
                    RenameChildNode(targetNode, "作成又は確認した設計図書", "作成した設計図書")
                End If
                ' A node cannot be appended across documents, so a deep copy is made for
                ' xmlDocOriginal. In append mode, three imported records end up after the existing
                ' ones in their original order.
                Dim importNode As XmlNode = xmlDocOriginal.ImportNode(targetNode, True)
                xmlDocOriginal.DocumentElement.AppendChild(importNode)
            Next
            ' The file is written only once all records are appended; if an exception occurs
            ' earlier, nothing is saved, including the deletion in overwrite mode.
            xmlDocOriginal.Save(fileName)
        End Using
    End Sub

    ''' <summary>
    ''' Adds the element only when no child of that name exists. insertPosition -1 appends, 0 puts
    ''' it first, and an index below the child count inserts before that child. Any larger index
    ''' appends, e.g. position 5 with 3 children.
    ''' </summary>
    Private Sub AddChildNode(ByVal parentNode As XmlNode, ByVal newNodeName As String, ByVal newNodeValue As String, Optional ByVal insertPosition As Integer = -1)
        If parentNode.SelectSingleNode(newNodeName) Is Nothing Then
            Dim xe As XmlElement = parentNode.OwnerDocument.CreateElement(newNodeName)
            If Not String.IsNullOrEmpty(newNodeValue) Then
                xe.InnerText = newNodeValue
            End If

            If insertPosition = -1 Then
                parentNode.AppendChild(xe) ' 最後に追加
            ElseIf insertPosition = 0 Then
                parentNode.InsertBefore(xe, parentNode.FirstChild) ' 先頭に追加
            ElseIf insertPosition < parentNode.ChildNodes.Count Then
                parentNode.InsertBefore(xe, parentNode.ChildNodes(insertPosition)) ' 指定位置に追加
            Else
                parentNode.AppendChild(xe) ' 指定位置が範囲外の場合は最後に追加
            End If
        End If
    End Sub

    Private Sub RemoveChildNode(ByVal parentNode As XmlNode, ByVal removeNodeName As String)
        ' Only the first child with that name is removed; a missing child is ignored.
        Dim node As XmlNode = parentNode.SelectSingleNode(removeNodeName)
        If Not node Is Nothing Then
            parentNode.RemoveChild(node)
        End If
    End Sub

    ''' <summary>
    ''' XmlNode names are read-only, so a new element is built and swapped in at the same position,
    ''' keeping the record's child order.
    ''' </summary>
    Private Sub RenameChildNode(ByVal parentNode As XmlNode, ByVal oldName As String, ByVal newName As String)
        Dim targetNode As XmlNode = parentNode.SelectSingleNode(oldName)
        If Not targetNode Is Nothing Then
            ' 新しい属性名を持つ新しいXmlElementを作成
            Dim newElement As XmlElement = targetNode.OwnerDocument.CreateElement(newName)

            ' 元の属性と子ノードを新しい要素にコピー
            If Not targetNode.Attributes Is Nothing Then
                For Each attr As System.Xml.XmlAttribute In targetNode.Attributes
                    newElement.SetAttribute(attr.Name, attr.Value)
                Next
            End If

            ' 元の子ノードを新しい要素に移動
            While targetNode.HasChildNodes
                ' AppendChild moves the node out of targetNode, so each pass shrinks its children
                ' until the loop ends.
                newElement.AppendChild(targetNode.FirstChild)
            End While

            ' 元のノードを新しいノードで置き換え
            parentNode.ReplaceChild(newElement, targetNode)
        End If
    End Sub

End Class
