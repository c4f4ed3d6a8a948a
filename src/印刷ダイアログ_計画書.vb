' Shows a dialog that turns one application XML file into a printable report set. The user picks
' pages with checkboxes, then previews, prints or exports them to PDF. On load, the main plan
' checkbox is relabelled from the XML's classification values, and attachment checkboxes are
' enabled only when the XML holds enough entries. Each output button checks the file and the
' selection, then CreatePages builds one SectionReport per checked box, binds it to the same file
' through an XPath record pattern, and reportRun appends its pages to the shared _reportDoc. After
' each action the pages are cleared, so the next action starts from an empty document.
Imports System.Xml.XPath
Imports GrapeCity.ActiveReports
Imports JALMETRO.Reports

Public Class 印刷ダイアログ_計画書
#Region "定数"
    ''' <summary>計画書別紙　その他の建築主のレポート開始ページ</summary>
    Const OutputStart_計画書_その他の建築主 As Integer = 1
    ''' <summary>計画書別紙　その他の設計者のレポート開始ページ</summary>
    Const OutputStart_計画書_その他の設計者 As Integer = 4
    ''' <summary>委任状別紙　その他の委任者のレポート開始ページ</summary>
    Const OutputStart_委任状_その他の委任者 As Integer = 3
#End Region

#Region "変数"
    ''' <summary>表示対象のXMLファイル</summary>
    Private _xmlPath As String
    ''' <summary>帳票ドキュメント全体（印刷、プレビュー、出力用）</summary>
    Private _reportDoc As New GrapeCity.ActiveReports.Document.SectionDocument
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="xmlPath">表示対象のXMLファイルパス</param>
    Public Sub New(ByVal xmlPath As String)

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' Every action reads the file again from this path, so changes written back to the file
        ' (see the fifth-face handling in CreatePages) are seen by later reads and by the report
        ' data sources.
        _xmlPath = xmlPath

    End Sub
#End Region

#Region "コントロールイベント"
    ''' <summary>
    ''' 計画書印刷ダイアログロード
    ''' デフォルトの状態から基本情報の判定区分を取得し、対象を変更する
    ''' </summary>
    Private Sub 印刷ダイアログ_計画書_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try

            ' With no file, the label and attachment checkboxes keep whatever state the designer
            ' gave them.
            If System.IO.File.Exists(_xmlPath) = False Then
                Return
            End If

            ' The checkbox label comes from two XML values: 判定区分 is mapped through
            ' GlobalConst.Get判定区分, and 申請書種別 is converted to an integer.
            Dim xmlElement As XElement = XElement.Load(_xmlPath)

            '適したボタン名の表示に書き換える
            CheckBox_計画書.Text = GlobalConst.Get申請書種別名(GlobalConst.Get判定区分(xmlElement.<基本情報>.<判定区分>.Value), Convert.ToInt32(xmlElement.<基本情報>.<申請書種別>.Value))

            'その他の建築主
            If xmlElement.<計画書>.<第二面>.<その他の建築主>.<建築主>.Count >= OutputStart_計画書_その他の建築主 Then
                ' The threshold is 1, so a single other owner is enough: 0 entries leaves the box
                ' disabled, and 1 or more enables it.
                CheckBox_計画書_別紙_他の建築主.Enabled = True
            End If

            'その他の設計者
            If xmlElement.<計画書>.<第二面>.<その他の設計者>.<設計者>.Count >= OutputStart_計画書_その他の設計者 Then
                ' The threshold is 4 here: 3 other designers keep this attachment disabled, and 4
                ' enable it.
                CheckBox_計画書_別紙_その他の設計者.Enabled = True
            End If

            'その他の委任者
            If xmlElement.<委任状>.<その他の委任者>.<委任者>.Count >= OutputStart_委任状_その他の委任者 Then
                ' The threshold is 3: with 2 other delegators the attachment stays disabled, and
                ' with 3 it becomes selectable.
                CheckBox_委任状_別紙_その他の委任者.Enabled = True
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 全選択ボタン押下時のイベント
    ''' すべてのチェックボックスにチェックをつける
    ''' </summary>
    Private Sub AllSelectButton_Click(sender As System.Object, e As System.EventArgs) Handles AllSelectButton.Click
        Try

            ' Only enabled checkboxes are changed, so attachments disabled at load never become
            ' checked.
            AllCheckBoxChecked(True)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' 全選択解除ボタン押下時のイベント
    ''' すべてのチェックボックスのチェックを外す
    ''' </summary>
    Private Sub AllUnSelectButton_Click(sender As System.Object, e As System.EventArgs) Handles AllUnSelectButton.Click
        Try

            AllCheckBoxChecked(False)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' プレビューボタン押下時のイベント
    ''' プレビュー画面を別フォームで表示する
    ''' </summary>
    Private Sub PreviewButton_Click(sender As Object, e As System.EventArgs) Handles PreviewButton.Click
        Try

            If System.IO.File.Exists(_xmlPath) = False Then
                Return
            End If

            ' CheckBoxCheck ignores the master plan checkbox, so at least one concrete page or
            ' attachment must be ticked.
            If CheckBoxCheck() = False Then
                MessageBox.Show(String.Format("{0}が選択されていません。", "印刷対象"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If

            ' The form stays disabled during page generation and the modal preview, and the
            ' Finally block re-enables it even on error.
            Me.Cursor = Cursors.WaitCursor
            Me.Enabled = False

            CreatePages()

            ' The name is set after CreatePages and read from the current checkbox states, so it
            ' matches the pages shown.
            _reportDoc.Name = GetReportName()

            Dim previewForm = New プレビューダイアログ(_reportDoc)
            previewForm.ShowDialog()
            previewForm.Dispose()

        Catch ex As GrapeCity.ActiveReports.ReportException
            ' Report engine errors are shown as a plain warning. Any other exception goes to the
            ' shared error handler.
            MessageBox.Show(ex.Message, "印刷", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As System.Exception
            ErrorCatch.OnError(ex, True)
        Finally
            ' _reportDoc is reused across actions. Without clearing, the next action would append
            ' to old pages, and reportRun would skip setting paper size and orientation because
            ' the document would not be empty.
            _reportDoc.Pages.Clear()
            Me.Cursor = Cursors.Default
            Me.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' 印刷ボタン押下時のイベント
    ''' プリントダイアログから印刷設定後、印刷実行
    ''' </summary>
    Private Sub PrintButton_Click(sender As Object, e As System.EventArgs) Handles PrintButton.Click
        Try

            If System.IO.File.Exists(_xmlPath) = False Then
                Return
            End If

            If CheckBoxCheck() = False Then
                MessageBox.Show(String.Format("{0}が選択されていません。", "印刷対象"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If

            ' Unlike preview and PDF export, printing only changes the cursor and leaves the form
            ' enabled.
            Me.Cursor = Cursors.WaitCursor

            Dim printDialog As PrintDialog = CreatePrintDialog()
            If printDialog.ShowDialog = DialogResult.OK Then
                ' The printer settings are applied before CreatePages. reportRun then sets the
                ' document's paper kind and orientation from the first report added, on top of
                ' these settings.
                _reportDoc.Printer.PrinterSettings = printDialog.PrinterSettings
                CreatePages()
                ' The user has already chosen settings in the dialog above, so the document is
                ' printed directly without showing another dialog.
                _reportDoc.Print(False, False, False)
            End If

        Catch ex As System.Exception
            ErrorCatch.OnError(ex, True)
        Finally
            _reportDoc.Pages.Clear()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' pdf出力ボタン押下時のイベント
    ''' 印刷対象選択チェックを行い、ファイル出力を行う
    ''' </summary>
    Private Sub OutputPdfButton_Click(sender As Object, e As System.EventArgs) Handles OutputPdfButton.Click

        Try

            If System.IO.File.Exists(_xmlPath) = False Then
                Return
            End If

            If CheckBoxCheck() = False Then
                MessageBox.Show(String.Format("{0}が選択されていません。", "印刷対象"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If

            Me.Cursor = Cursors.WaitCursor
            Me.Enabled = False

            Dim pdfDirectory As New SaveFileDialog

            pdfDirectory.Filter = "PDFファイル(*.pdf)|*.pdf"
            pdfDirectory.RestoreDirectory = True
            ' The default file name is the report name with invalid file-name characters removed,
            ' for example "物件名_委任状.pdf".
            pdfDirectory.FileName = CommonTools.RemoveInvalidFileNameChar(GetReportName()) & ".pdf"

            If pdfDirectory.ShowDialog = DialogResult.OK Then

                Dim mes As String = "PDF出力"

                CreatePages()

                Dim pdfExport As New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport()
                pdfExport.Version = CType(6, GrapeCity.ActiveReports.Export.Pdf.Section.PdfVersion)

                ' The inner Finally clears the pages and disposes the exporter even if the export
                ' fails, and the outer Catch then reports the error.
                Try
                    pdfExport.Export(_reportDoc, pdfDirectory.FileName)
                    MessageBox.Show("ファイルを保存しました。", mes, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    _reportDoc.Pages.Clear()
                    pdfExport.Dispose()
                End Try

            End If

            pdfDirectory.Dispose()

        Catch ex As System.Exception
            ErrorCatch.OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
            Me.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' 閉じるボタン押下時のイベント
    ''' ダイアログを閉じる
    ''' </summary>
    Private Sub CloseButton_Click(sender As Object, e As System.EventArgs) Handles CloseButton.Click

        Try

            ' The shared report document is disposed before the form closes, so this dialog cannot
            ' be used for output afterwards.
            _reportDoc.Dispose()
            Me.Close()
            Me.Dispose()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' 計画書_計画書クリック時のイベント
    ''' 各チェックボックスにチェックをいれる
    ''' </summary>
    Private Sub CheckBox_計画書_Click(sender As Object, e As System.EventArgs) Handles CheckBox_計画書.Click
        Try

            ' WinForms toggles Checked before raising Click, so the master's new state is copied
            ' to every face. Attachments are set only while enabled, which keeps disabled ones
            ' unchecked.
            CheckBox_計画書_第一面.Checked = CheckBox_計画書.Checked
            CheckBox_計画書_第二面.Checked = CheckBox_計画書.Checked
            If CheckBox_計画書_別紙_他の建築主.Enabled = True Then CheckBox_計画書_別紙_他の建築主.Checked = CheckBox_計画書.Checked
            If CheckBox_計画書_別紙_その他の設計者.Enabled = True Then CheckBox_計画書_別紙_その他の設計者.Checked = CheckBox_計画書.Checked
            CheckBox_計画書_第三面.Checked = CheckBox_計画書.Checked
            CheckBox_計画書_第四面.Checked = CheckBox_計画書.Checked
            CheckBox_計画書_第五面.Checked = CheckBox_計画書.Checked

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' 委任状クリック時のイベント
    ''' 別紙その他の委任者が印刷可能であればチェックをいれる
    ''' </summary>
    Private Sub CheckBox_委任状_Click(sender As Object, e As System.EventArgs) Handles CheckBox_委任状.Click
        Try

            ' Ticking 委任状 also ticks the enabled attachment, but unticking it leaves the
            ' attachment as it is.
            If CheckBox_委任状.Checked = True AndAlso CheckBox_委任状_別紙_その他の委任者.Enabled = True Then
                CheckBox_委任状_別紙_その他の委任者.Checked = True
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' 建築主等表面チェックボックスクリック時のイベント
    ''' 他建築主選択可能であればチェックをいれる
    ''' その他設計者選択可能であればチェックをいれる
    ''' </summary>
    Private Sub CheckBox_計画書_第二面_Click(sender As Object, e As System.EventArgs) Handles CheckBox_計画書_第二面.Click
        Try

            ' This only adds attachments when the second face is ticked, and never clears them
            ' when it is unticked.
            If CheckBox_計画書_第二面.Checked = True Then
                If CheckBox_計画書_別紙_他の建築主.Enabled = True Then CheckBox_計画書_別紙_他の建築主.Checked = True
                If CheckBox_計画書_別紙_その他の設計者.Enabled = True Then CheckBox_計画書_別紙_その他の設計者.Checked = True
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "関数"
    ''' <summary>
    ''' すべてのチェックボックスのCheckedを設定する
    ''' </summary>
    ''' <param name="check">設定する値</param>
    Private Sub AllCheckBoxChecked(ByVal check As Boolean)
        ' Only direct children of the form are visited, so checkboxes inside container controls
        ' are not affected.
        For Each o As Control In Controls
            If TypeOf (o) Is CheckBox And o.Enabled Then
                CType(o, CheckBox).Checked = check
            End If
        Next
    End Sub
    ''' <summary>
    ''' いずれかのチェックボックスがチェックされているかを確認する
    ''' </summary>
    ''' <returns>ひとつでもチェックされていればtrue</returns>
    Private Function CheckBoxCheck() As Boolean
        For Each o As Control In Controls
            ' The master checkbox is skipped because it only mirrors the plan pages and produces
            ' no page of its own.
            If o IsNot CheckBox_計画書 AndAlso TypeOf (o) Is CheckBox AndAlso CType(o, CheckBox).Checked Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' XMLのデータを格納したレポートオブジェクトの作成を行う
    ''' 帳票の種類、対象データをページ単位で印刷するかは各帳票の処理まかせ
    ''' </summary>
    Private Sub CreatePages()
        ' The XML is loaded once here to choose the first-face layout and to patch the fifth face
        ' if needed.
        Dim XmlEle As XElement = XElement.Load(_xmlPath)

        '計画書_第一面
        If CheckBox_計画書_第一面.Checked = True Then
            Dim HanteiNum As Integer = GlobalConst.Get判定区分(XmlEle.<基本情報>.<判定区分>.Value)
            Dim ShinseiSyubetu As Integer = Convert.ToInt32(XmlEle.<基本情報>.<申請書種別>.Value)

            Dim 第一面 As GrapeCity.ActiveReports.SectionReport = Nothing

            ' The layout depends on both values. For example, 判定区分 2 with 申請書種別 2 selects
            ' 計画変更通知書_第1面, and 判定区分 1 with 申請書種別 3 selects 軽微変更該当証明申請書_第1面. Any other combination
            ' leaves 第一面 as Nothing.
            Select Case HanteiNum
                Case 1

                    Select Case ShinseiSyubetu
                        '計画書　通常申請
                        Case 1
                            第一面 = New 計画書_第1面
                            '計画書_変更申請
                        Case 2
                            第一面 = New 変更計画書_第1面
                            '計画書_軽微変更
                        Case 3
                            第一面 = New 軽微変更該当証明申請書_第1面
                    End Select

                Case 2

                    Select Case ShinseiSyubetu
                        '計画通知　通常申請
                        Case 1
                            第一面 = New 計画通知書_第1面
                            '計画通知　変更申請
                        Case 2
                            第一面 = New 計画変更通知書_第1面
                        Case 3
                            '計画通知　軽微変更
                            第一面 = New 軽微変更該当証明申請書_第1面
                    End Select

            End Select

            ' The blocks below run in a fixed order, and that order sets the page order in the
            ' combined document.
            reportRun(第一面, "//計画書/第一面")
        End If

        '計画書_第二面
        If CheckBox_計画書_第二面.Checked Then
            Dim rep As New 計画書_第2面
            reportRun(rep, "//計画書/第二面")
        End If

        '計画書_第二面_別紙_他の建築主
        If CheckBox_計画書_別紙_他の建築主.Checked Then
            Dim rep As New 計画書_別紙_他の建築主
            ' The pattern matches each 建築主 element, so the report receives one record per
            ' additional owner rather than the whole second face.
            reportRun(rep, "//計画書/第二面/その他の建築主/建築主")
        End If

        '計画書_第二面_別紙_その他の設計者
        If CheckBox_計画書_別紙_その他の設計者.Checked Then
            Dim rep As New 計画書_別紙_その他の設計者
            reportRun(rep, "//計画書/第二面/その他の設計者/設計者")
        End If

        '計画書_第三面
        If CheckBox_計画書_第三面.Checked Then
            Dim rep As New 計画書_第3面
            reportRun(rep, "//計画書/第三面")
        End If

        '計画書_第四面
        If CheckBox_計画書_第四面.Checked Then
            Dim rep As New Reports.計画書_第4面_集約版
            reportRun(rep, "//計画書/第四面")
        End If

        '計画書_第五面
        If CheckBox_計画書_第五面.Checked Then
            ' If the fifth face has no 住戸に関する事項 child, an empty one is added. This gives the
            ' record pattern below an element to match. The file is saved because the report's
            ' data source reads the file path, not XmlEle.
            Dim element As XElement = XmlEle.XPathSelectElement("//計画書/第五面")
            If element.Elements("住戸に関する事項").Count = 0 Then
                element.Add(New XElement("住戸に関する事項"))
                XmlEle.Save(_xmlPath)
            End If

            Dim rep As New 計画書_第5面_集約版
            reportRun(rep, "//計画書/第五面/住戸に関する事項")
        End If

        '委任状
        If CheckBox_委任状.Checked Then
            Dim rep As New 委任状
            reportRun(rep, "//委任状")
        End If

        '委任状別紙　その他委任者
        If CheckBox_委任状_別紙_その他の委任者.Checked Then
            Dim rep As New 委任状_別紙_委任者
            reportRun(rep, "//委任状/その他の委任者/委任者")
        End If
    End Sub

    ''' <summary>
    ''' A new XMLDataSource is built for each report. Each one points at the file path, so every
    ''' report reads the saved file on its own.
    ''' </summary>
    Private Function dataSource() As GrapeCity.ActiveReports.Data.XMLDataSource
        Dim source As New GrapeCity.ActiveReports.Data.XMLDataSource

        source.FileURL = _xmlPath

        Return source
    End Function

    ''' <summary>
    ''' レポート作成実行
    ''' レポート実行処理呼び出し、ReportDocumentに追加を行う
    ''' </summary>
    ''' <param name="addPage">追加を行うページレポート</param>
    ''' <param name="recordSetPattern">XMLレコードパターン</param>
    Private Sub reportRun(ByVal addPage As GrapeCity.ActiveReports.SectionReport, ByVal recordSetPattern As String)
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource

        ' If the pattern is empty, the report keeps its own data source. Every call in CreatePages
        ' passes a non-empty pattern.
        If String.IsNullOrEmpty(recordSetPattern) = False Then
            ds = dataSource()
            ds.RecordsetPattern = recordSetPattern
            addPage.DataSource = ds
        End If

        addPage.Run()

        ' Only the first report added to an empty document sets the paper kind and orientation.
        ' Later reports do not change these document-level settings.
        If _reportDoc.Pages.Count = 0 Then
            _reportDoc.Printer.PaperKind = addPage.PageSettings.PaperKind
            _reportDoc.Printer.Landscape = (addPage.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape)
        End If

        ' The rendered pages are appended, so the final document is all selected reports in the
        ' order CreatePages runs them.
        _reportDoc.Pages.AddRange(addPage.Document.Pages)

        addPage = Nothing
        ds = Nothing
    End Sub

    ''' <summary>
    ''' レポート名を作成する
    ''' 物件名_帳票種別名を返す
    ''' </summary>
    Private Function GetReportName() As String
        Dim pdfName As String = String.Empty

        Dim ele As XElement = XElement.Load(_xmlPath)

        Dim keicCB As New List(Of NormalCheckBox)
        keicCB.Add(CheckBox_計画書_第一面)
        keicCB.Add(CheckBox_計画書_第二面)
        keicCB.Add(CheckBox_計画書_第三面)
        keicCB.Add(CheckBox_計画書_第四面)
        keicCB.Add(CheckBox_計画書_第五面)
        keicCB.Add(CheckBox_計画書_別紙_他の建築主)
        keicCB.Add(CheckBox_計画書_別紙_その他の設計者)
        Dim check1 = keicCB.Any(Function(p) p.Checked)

        Dim IniCB As New List(Of NormalCheckBox)
        IniCB.Add(CheckBox_委任状)
        IniCB.Add(CheckBox_委任状_別紙_その他の委任者)
        Dim check2 = IniCB.Any(Function(p) p.Checked)

        ' With plan pages and a letter of delegation both ticked, the name is "物件名_複合". With only
        ' 委任状 it is "物件名_委任状". With only plan pages it uses the master checkbox text set at load.
        ' If neither group is ticked, the part after the underscore is empty.
        If check1 = True AndAlso check2 = True Then
            pdfName = "複合"
        ElseIf check1 = True Then
            pdfName = CheckBox_計画書.Text
        ElseIf check2 = True Then
            pdfName = "委任状"
        End If

        Return String.Format("{0}_{1}", ele.<基本情報>.<物件名>.Value, pdfName)
    End Function

#End Region

End Class
