' Shows the applications (申請書) recorded for one property (物件) in the index file and lets the user
' open one or export it. On load, the property's entries are sorted and written to the grid below
' a caption row, which CellPainting draws as merged header cells. Clicking a row's 選択 cell goes to
' SelectData, which opens the application in the main panel. In export mode it goes to ExportData
' instead, which zips the data file and its map images into an .eneexp file. _exportMode is the
' only state shared between handlers, and ExportModeOn and ExportModeOff flip it together with the
' surrounding navigation controls.
Imports System.ComponentModel
Imports System.Xml.Linq
Imports Ionic.Zip
Imports System.IO
Imports System.Xml.XPath

Public Class 申請書一覧画面
    Implements 物件更新IF

    ''' <summary>
    ''' Set once by the constructor and used as the key by loading, new request, renaming, selection
    ''' and export.
    ''' </summary>
    Private _物件ID As String
    ''' <summary>
    ''' False until ExportModeOn completes, and reset by ExportModeOff; CellClick reads it to choose
    ''' between opening and exporting a row.
    ''' </summary>
    Private _exportMode As Boolean

    Public ReadOnly Property 物件ID As String Implements 物件更新IF.物件ID
        Get
            Return _物件ID
        End Get
    End Property

    Public Sub New(ByVal 物件ID As String)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _物件ID = 物件ID
    End Sub

    Private Sub 申請書一覧画面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            '過去に作成された申請書一覧の表示
            Dim indexFileController = New IndexFileController
            ' data is the property's XML element; the child axes below yield Nothing from .Value
            ' when an element is absent.
            Dim data = indexFileController.Get物件(_物件ID)

            Label_物件名.Text = data.<物件名>.Value

            Dim dataGridView = RequestDataGridView
            dataGridView.Rows.Clear()

            ' The first row is a caption row: it fills Column_区分 but no 申請書ID, so CellPainting
            ' custom-draws only this row and CellClick ignores it.
            Dim maxRow As Integer = dataGridView.Rows.Add()
            With dataGridView.Rows(maxRow)
                .Cells(Column_区分.Name).Value = "  申請書"
                .Cells(Column_申請日.Name).Value = "  申請日"
                .Cells(Column_備考.Name).Value = String.Empty
            End With

            'ソート
            Dim sortedList_申請書 = From idxdata In data.<申請書> Order By If(Not String.IsNullOrEmpty(idxdata.<申請日>.Value), idxdata.<申請日>.Value, "Z") Ascending, idxdata.<作成日>.Value Ascending
            For Each idxdata In sortedList_申請書
                maxRow = dataGridView.Rows.Add()
                With dataGridView.Rows(maxRow)
                    Dim 申請書ID = idxdata.<申請書ID>.Value
                    .Cells(Column_申請書.Name).Value = indexFileController.Get申請書名(申請書ID)
                    .Cells(Column_申請日.Name).Value = CommonTools.DateFormat(idxdata.<申請日>.Value)
                    .Cells(Column_備考.Name).Value = idxdata.<備考>.Value
                    .Cells(Column_選択.Name).Value = "選択"
                    ' The hidden key cells (ID, type, judgement) are what CellClick reads back
                    ' when the row is chosen.
                    .Cells(Column_申請書ID.Name).Value = 申請書ID
                    .Cells(Column_申請書種別.Name).Value = idxdata.<申請書種別>.Value
                    ' Stored as text and converted back to an integer with CommonTools.ValInt in
                    ' CellClick.
                    .Cells(Column_判定区分.Name).Value = GlobalConst.Get判定区分(idxdata.<判定区分>.Value).ToString
                End With
            Next

            dataGridView.Refresh()

            ExportToolTip.SetToolTip(ExportButton, "作成途中の申請書やテンプレートとする申請書の抽出機能です。" & vbCrLf &
                                     "表示されている申請書のうち、エクスポートしたいものの[選択]ボタンをクリックしてください。" & vbCrLf &
                                     "エクスポートを中止する場合は、このボタンをもう一度クリックしてください。")

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub NewRequestButton_Click(sender As Object, e As EventArgs) Handles NewRequestButton.Click
        Try
            ' The cast throws if this control is not hosted in a メインメニュー form, and the exception
            ' goes to the Catch below.
            Dim mainMenu = CType(ParentForm, メインメニュー)
            mainMenu.NewRequestOpen(_物件ID)
        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub NameChangeButton_Click(sender As Object, e As EventArgs) Handles NameChangeButton.Click
        Try
            Dim dialog = New 物件名変更ダイアログ(_物件ID)
            ' The label is updated only on OK, using the name the dialog returns.
            If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Label_物件名.Text = dialog.物件名
            End If
            dialog.Close()
            dialog = Nothing
        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub ReturnButton_Click(sender As Object, e As EventArgs) Handles ReturnButton.Click
        Try
            Dim mainMenu = CType(ParentForm, メインメニュー)
            mainMenu.ChangeMenuPanel(New 物件検索画面(), False)
        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub RequestDataGridView_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles RequestDataGridView.CellPainting
        Try

#Region "背景色"
            'セル結合されたように見せるために、それぞれのカラム境が分からないようにセル内容//を結合し、背景色を変更する。
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

            ' Only rows whose Column_区分 holds a value get past the check below; every data row
            ' leaves it empty and so keeps default painting.
            Dim dataGridViewRow As DataGridViewRow = RequestDataGridView.Rows(e.RowIndex)
            Dim dataGridViewCell = dataGridViewRow.Cells(e.ColumnIndex)

            If dataGridViewRow.Cells(Column_区分.Name).Value Is Nothing Then Exit Sub

            ' Indices 0, 2 and 3 start the merged blocks, and cells 1 and 4 draw nothing because
            ' their area is covered by the neighbouring block and e.Handled is still set for them.
            If e.ColumnIndex = 0 OrElse e.ColumnIndex = 2 OrElse e.ColumnIndex = 3 Then

                Dim mergedWidth As Integer = 0
                If e.ColumnIndex = 0 Then
                    ' The first block spans 区分 plus 申請書, with one extra pixel for the grid line
                    ' between them; for widths 40 and 200 the rectangle is 241 wide.
                    mergedWidth = dataGridViewRow.Cells(Column_区分.Name).Size.Width + dataGridViewRow.Cells(Column_申請書.Name).Size.Width + 1
                ElseIf e.ColumnIndex = 2 Then
                    mergedWidth = dataGridViewRow.Cells(Column_申請日.Name).Size.Width
                ElseIf e.ColumnIndex = 3 Then
                    mergedWidth = dataGridViewRow.Cells(Column_備考.Name).Size.Width + dataGridViewRow.Cells(Column_選択.Name).Size.Width
                End If

                dataGridViewCell.Style.BackColor = GlobalConst.GridHeaderBackColor
                Dim rect = e.CellBounds
                rect.Width = mergedWidth
                ' Shifting the rectangle up and left by one pixel makes its border sit on the
                ' existing grid lines instead of inside the cell.
                rect.X -= 1
                rect.Y -= 1
                Using backBrush As New SolidBrush(e.CellStyle.BackColor)
                    e.Graphics.FillRectangle(backBrush, rect)
                End Using
                Using gridPen As New Pen(RequestDataGridView.GridColor)
                    e.Graphics.DrawRectangle(gridPen, rect)
                End Using
                TextRenderer.DrawText(e.Graphics, e.FormattedValue.ToString(), e.CellStyle.Font, rect, e.CellStyle.ForeColor, GlobalConst.GridHeaderBackColor, TextFormatFlags.VerticalCenter)

            End If
            ' Reached for every column of the caption row, which stops the grid from drawing the
            ' real cell contents over the merged blocks.
            e.Handled = True
#End Region

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub RequestDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles RequestDataGridView.CellClick
        Try

            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

            Dim dataGridViewRow As DataGridViewRow = RequestDataGridView.Rows(e.RowIndex)

#Region "選択ボタン押下"
            ' Acts only on the 選択 column and only for rows carrying an 申請書ID, which excludes the
            ' caption row.
            If RequestDataGridView.Columns(Column_選択.Name).Index = e.ColumnIndex AndAlso Not dataGridViewRow.Cells(Column_申請書ID.Name).Value Is Nothing Then

                Dim 申請書ID = dataGridViewRow.Cells(Column_申請書ID.Name).Value.ToString
                Dim 申請書種別 = CommonTools.ValInt(dataGridViewRow.Cells(Column_申請書種別.Name).Value)
                Dim 判定区分 = CommonTools.ValInt(dataGridViewRow.Cells(Column_判定区分.Name).Value)

                If _exportMode Then
                    Call ExportData(_物件ID, Label_物件名.Text, 申請書ID)
                Else
                    Call SelectData(申請書ID, 判定区分, 申請書種別)
                End If

            End If
#End Region

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub SelectData(ByVal 申請書ID As String, ByVal 判定区分 As Integer, ByVal 申請書種別 As Integer)
        Try
            Dim 物件ID = _物件ID

            ' An existing application is opened, so 新規フラグ is False, 作成日 is left empty and 更新日 is
            ' stamped with the current time.
            Dim entity = New JALMETRO.Entity.申請書_基本情報 With {
                .新規フラグ = False,
                .物件ID = 物件ID,
                .申請書ID = 申請書ID,
                .判定区分 = 判定区分,
                .申請書種別 = 申請書種別,
                .バージョン = GlobalConst.ApplicationVersion,
                .作成日 = Nothing,
                .更新日 = DateTime.Now
            }

            ' The panel is not switched when the data file is missing; an error message is shown
            ' instead.
            If Not File.Exists(AppSettings.GetDataFilePath(物件ID, 申請書ID)) Then
                MessageBox.Show(String.Format("{0}が存在しません。", "申請書データファイル"), Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim mainMenu = CType(Me.ParentForm, メインメニュー)
            mainMenu.ChangeMainPanel(entity)

        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Try of its own, so a failure while loading or saving goes to the Catch in CellClick
    ''' and export mode stays on.
    ''' </summary>
    Private Sub ExportData(物件ID As String, 物件名 As String, 申請書ID As String)

        'このドキュメントID
        Dim controller As New IndexFileController
        Dim 申請書名 = controller.Get申請書名(申請書ID)

        ' Any answer other than Yes leaves without exporting and keeps export mode on.
        If MessageBox.Show(String.Format("物件：{0}" & vbCrLf & "申請書：{1}" & vbCrLf & "を抽出します。よろしいですか？", 物件名, 申請書名), "申請書エクスポート", MessageBoxButtons.YesNo, MessageBoxIcon.Information) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim exportName = String.Format("{0}_{1}.eneexp", 物件名, 申請書名)
        ' Property and application names come from user data, so characters that are not allowed
        ' in a file name are removed before the name is offered in the dialog.
        exportName = CommonTools.RemoveInvalidFileNameChar(exportName)

        '選択されたファイルを指定のフォルダにコピー
        Dim sfd = New SaveFileDialog()

        sfd.RestoreDirectory = True
        sfd.FileName = exportName

        sfd.Filter = GlobalConst.ApplicationName & "エクスポートファイル(*.eneexp)|*.eneexp"

        ' Cancelling the save dialog also keeps export mode on, so another row can be chosen.
        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '圧縮
            Dim zip = New ZipFile(GlobalConst.ApplicationZipEncoding)
            zip.CompressionLevel = Ionic.Zlib.CompressionLevel.BestCompression

            '必要なファイム追加
            Dim srcDataFilePath = JALMETRO.AppSettings.GetDataFilePath(物件ID, 申請書ID)
            ' String.Empty places the entry at the root of the archive.
            zip.AddFile(srcDataFilePath, String.Empty)

            ' 展開後のファイルパスは書き換える必要がある。
            Dim dataFileDoc = XDocument.Load(srcDataFilePath)

            'zip内でのファイルパスとして見る。
            Dim 付近見取図ファイルパス = dataFileDoc.XPathSelectElement("//付近見取図/ファイル名")
            If 付近見取図ファイルパス IsNot Nothing Then
                If File.Exists(付近見取図ファイルパス.Value) Then
                    zip.AddFile(付近見取図ファイルパス.Value, String.Empty)
                End If
            End If

            Dim 配置図ファイルパス = dataFileDoc.XPathSelectElement("//配置図/ファイル名")
            If 配置図ファイルパス IsNot Nothing Then
                If File.Exists(配置図ファイルパス.Value) Then
                    zip.AddFile(配置図ファイルパス.Value, String.Empty)
                End If
            End If

            Call zip.Save(sfd.FileName)

            MessageBox.Show("エクスポートが完了しました。", "申請書エクスポート", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Only a completed save leaves export mode automatically.
            Call Me.ExportModeOff()

        End If

    End Sub

    Private Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click
        Try
            ' The button toggles the mode, and it stays enabled while the mode is on, so it is the
            ' way out.
            If Not _exportMode Then
                Call ExportModeOn()
            Else
                Call ExportModeOff()
            End If
        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub ExportModeOn()
        If MessageBox.Show("この機能は作成途中の申請書やテンプレートとする申請書の抽出機能であり、" & vbCrLf &
                           "申請用ファイルを作成するものではありません。" & vbCrLf &
                           "エクスポートを継続するには「はい」を、中止するには「いいえ」をクリックしてください。",
                           "申請書エクスポート", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.No Then
            ' Answering No returns before any control is changed, so the screen stays in normal
            ' mode.
            Exit Sub
        End If

        NewRequestButton.Enabled = False
        NameChangeButton.Enabled = False
        ReturnButton.Enabled = False
        ' Requires this control to sit two levels inside a メニュー選択画面, whose menu panel is disabled
        ' along with the main menu strip so the user cannot leave mid-export.
        Dim menusnetakuitempanel = CType(Me.Parent.Parent, メニュー選択画面)
        menusnetakuitempanel.MenuPanel.Enabled = False
        Dim mainMenu = CType(ParentForm, メインメニュー)
        mainMenu.MenuStrip.Enabled = False

        ExportButton.Text = "解除"
        ExportButton.BackColor = GlobalConst.ButtonActiveBackColor

        TitleLabel.Text = "申請書エクスポート（エクスポートする申請書の［選択］ボタンをクリックして下さい）"
        TitleLabel.BackColor = GlobalConst.ButtonActiveBackColor
        TitleLabel.ForeColor = SystemColors.ControlText

        ' Set last, after all controls have been locked, so the flag is never True on a screen
        ' that can still be navigated.
        _exportMode = True
    End Sub

    ''' <summary>
    ''' Undoes every change made by ExportModeOn, including the button and title colours, and is
    ''' called both from the toggle button and after a successful export.
    ''' </summary>
    Private Sub ExportModeOff()
        NewRequestButton.Enabled = True
        NameChangeButton.Enabled = True
        ReturnButton.Enabled = True
        Dim menusnetakuitempanel = CType(Me.Parent.Parent, メニュー選択画面)
        menusnetakuitempanel.MenuPanel.Enabled = True
        Dim mainMenu = CType(ParentForm, メインメニュー)
        mainMenu.MenuStrip.Enabled = True

        ExportButton.Text = "申請書エクスポート"
        ExportButton.BackColor = SystemColors.Control
        ExportButton.UseVisualStyleBackColor = True

        TitleLabel.Text = "申請書一覧"
        TitleLabel.BackColor = Color.SlateBlue
        TitleLabel.ForeColor = Color.White

        _exportMode = False

    End Sub
End Class
