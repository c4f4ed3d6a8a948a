' This user control edits the fourth page of a plan document, where the user attaches two images:
' a vicinity map (付近見取図) and a layout drawing (配置図). Inserting an image copies the chosen file
' into the temp folder under a new GUID name, shows it, and writes that path and a temp flag onto
' the shared entity. Deleting an image clears the display and those entity fields after the user
' confirms. The preview button passes GetReport to the Event_Preview callback, and GetReport
' builds the report from an XML file plus the image paths stored on the entity.
Imports System.IO
Imports JALMETRO.CommonTools

Public Class 申請書作成画面_計画書_第四面
    Inherits MasterUserControl
#Region "プロパティ"
    ''' <summary>
    ''' Backing field for the shared entity; GetReport reads it directly, so it always sees the same
    ''' object the click handlers write to.
    ''' </summary>
    Private _申請書_計画書 As Entity.申請書_計画書
    Public Property 申請書_計画書 As Entity.申請書_計画書
        Get
            Return _申請書_計画書
        End Get
        Set(value As Entity.申請書_計画書)
            _申請書_計画書 = value
        End Set
    End Property
#End Region

#Region "イベント"
    Public Sub New()
        ' Delegates to the entity constructor with a newly created entity.
        Me.New(New Entity.申請書_計画書)
    End Sub

    Public Sub New(entity As Entity.申請書_計画書)

        ' Any exception during setup, including from the nested property chain, is passed to
        ' ErrorCatch.OnError instead of escaping the constructor.
        Try
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。

            申請書_計画書 = entity

            '保存した画像があれば表示
            If 申請書_計画書.計画書.第四面.付近見取図.ファイル名 IsNot Nothing AndAlso _
               申請書_計画書.計画書.第四面.付近見取図.ファイル名 <> String.Empty AndAlso _
               File.Exists(申請書_計画書.計画書.第四面.付近見取図.ファイル名) Then
                ' Shown only when the stored name is non-null, non-empty and the file still
                ' exists; otherwise the picture stays blank and deleting is disabled.
                PictureBox_付近見取図.ImageLocation = 申請書_計画書.計画書.第四面.付近見取図.ファイル名
                ' When CheckFormImageSize returns True the image is shown at its own size;
                ' otherwise it is scaled to fit the box.
                PictureBox_付近見取図.SizeMode = If(CheckFormImageSize(申請書_計画書.計画書.第四面.付近見取図.ファイル名), _
                   PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom)
            Else
                Button_見取図_削除.Enabled = False
            End If

            '保存した画像があれば表示
            If 申請書_計画書.計画書.第四面.配置図.ファイル名 IsNot Nothing AndAlso _
               申請書_計画書.計画書.第四面.配置図.ファイル名 <> String.Empty AndAlso _
               File.Exists(申請書_計画書.計画書.第四面.配置図.ファイル名) Then
                PictureBox_配置図.ImageLocation = 申請書_計画書.計画書.第四面.配置図.ファイル名
                PictureBox_配置図.SizeMode = If(CheckFormImageSize(申請書_計画書.計画書.第四面.配置図.ファイル名), _
                   PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom)
            Else
                Button_配置図_削除.Enabled = False
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 付近見取図添付アクション
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_見取図_挿入_Click(sender As System.Object, e As System.EventArgs) Handles Button_見取図_挿入.Click
        Try
            ' FileCopy returns an empty string when the dialog is cancelled or the file is
            ' missing, so nothing below changes in that case.
            Dim savedPath As String = FileCopy()
            If savedPath <> String.Empty Then
                ' Displays the temp copy, not the user's original, and the entity records that
                ' same copy path.
                PictureBox_付近見取図.ImageLocation = savedPath
                PictureBox_付近見取図.SizeMode = If(CheckFormImageSize(savedPath), _
                           PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom)
                '申請書情報（付近見取図）に挿入した画像のパスを設定
                申請書_計画書.計画書.第四面.付近見取図.ファイル名 = savedPath
                申請書_計画書.計画書.第四面.付近見取図.一時ファイルフラグ = True
                Button_見取図_削除.Enabled = True
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 配置図添付アクション
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_配置図_挿入_Click(sender As System.Object, e As System.EventArgs) Handles Button_配置図_挿入.Click
        Try
            ' Same flow as the vicinity map insert, applied to the layout drawing fields.
            Dim savedPath As String = FileCopy()
            If savedPath <> String.Empty Then
                PictureBox_配置図.ImageLocation = savedPath
                PictureBox_配置図.SizeMode = If(CheckFormImageSize(savedPath), _
                           PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom)
                '申請書情報（配置図）に挿入した画像のパスを設定
                申請書_計画書.計画書.第四面.配置図.ファイル名 = savedPath
                申請書_計画書.計画書.第四面.配置図.一時ファイルフラグ = True
                Button_配置図_削除.Enabled = True
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 付近見取図削除アクション
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_見取図_削除_Click(sender As System.Object, e As System.EventArgs) Handles Button_見取図_削除.Click
        Try
            ' Choosing No leaves the picture and the entity untouched.
            Dim result As DialogResult = MessageBox.Show(String.Format("{0} のデータを削除します。よろしいですか？", "付近見取図"), _
                             "見取図・配置図", _
                             MessageBoxButtons.YesNo, _
                             MessageBoxIcon.Question)

            If result = System.Windows.Forms.DialogResult.Yes Then
                ' Clears only if the stored file still exists; if it is gone, Yes does nothing and
                ' the button stays enabled.
                If File.Exists(申請書_計画書.計画書.第四面.付近見取図.ファイル名) Then
                    '申請書情報（付近見取図）を削除
                    PictureBox_付近見取図.Image = Nothing
                    ' Clearing both Image and ImageLocation keeps the box from still showing or
                    ' reloading the old picture; the file on disk is left in place and only the
                    ' references are reset.
                    PictureBox_付近見取図.ImageLocation = Nothing
                    申請書_計画書.計画書.第四面.付近見取図.ファイル名 = Nothing
                    申請書_計画書.計画書.第四面.付近見取図.一時ファイルフラグ = Nothing
                    Button_見取図_削除.Enabled = False
                End If
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 配置図削除アクション
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_配置図_削除_Click(sender As System.Object, e As System.EventArgs) Handles Button_配置図_削除.Click
        Try
            Dim result As DialogResult = MessageBox.Show(String.Format("{0} のデータを削除します。よろしいですか？", "配置図"), _
                             "見取図・配置図", _
                             MessageBoxButtons.YesNo, _
                             MessageBoxIcon.Question)

            If result = System.Windows.Forms.DialogResult.Yes Then
                ' Same rule as the vicinity map: nothing is cleared unless the stored file exists.
                If File.Exists(申請書_計画書.計画書.第四面.配置図.ファイル名) Then
                    '申請書情報（配置図）を削除
                    PictureBox_配置図.Image = Nothing
                    ' Uses an empty string here rather than Nothing; either way the box has no
                    ' location to load from.
                    PictureBox_配置図.ImageLocation = String.Empty
                    申請書_計画書.計画書.第四面.配置図.ファイル名 = Nothing
                    申請書_計画書.計画書.第四面.配置図.一時ファイルフラグ = Nothing
                    Button_配置図_削除.Enabled = False
                End If
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 計画書第四面の作成方法ボタン押下(PDFファイルを開く)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_計画書第四面の作成方法_Click(sender As System.Object, e As System.EventArgs) Handles Button_計画書第四面の作成方法.Click
        Try
            ' Opens the guide PDF from the attachment folder through the shell. The inner Try
            ' turns a failure to open it into a plain warning, while errors from building the path
            ' still go to ErrorCatch.
            Dim path As String = System.IO.Path.Combine(AppSettings.GetAttachmentPath(), "計画書第四面_作成方法.pdf")
            Try
                Process.Start(path)
            Catch ex As Exception
                MessageBox.Show("PDFファイルを開くことができません。", "計画書第四面の作成方法", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' ファイル挿入アクション
    ''' </summary>
    ''' <returns>ファイルの実体パス</returns>
    ''' <remarks></remarks>
    Private Function FileOpenDialog() As String
        ' Stays empty on cancel or on error, which FileCopy treats as no selection.
        Dim filePath As String = String.Empty
        ' Disposed in the Finally block whether the dialog succeeds or throws.
        Dim openDialog As New OpenFileDialog()

        Try
            openDialog.FileName = String.Empty
            ' The first filter entry combines all the supported image types, and FilterIndex 1
            ' makes it the default.
            openDialog.Filter = "すべての図(*.jpeg;*.jpg;*.bmp;*.png;*.tif;*.tiff)|*.jpeg;*.jpg;*.bmp;*.png;*.tif;*.tiff|" & _
                          "JPEG 形式(*.jpeg;*.jpg)|*.jpeg;*.jpg|" & _
                          "Windows ビットマップ(*.bmp)|*.bmp|" & _
                          "PNG 形式(*.png)|*.png|" & _
                          "TIFF 形式(*.tif;*.tiff)|*.tif;*.tiff"
            openDialog.FilterIndex = 1
            ' Restores the process's current directory after the dialog closes.
            openDialog.RestoreDirectory = True
            openDialog.ShowHelp = False
            openDialog.ReadOnlyChecked = True

            If openDialog.ShowDialog() = DialogResult.OK Then
                filePath = openDialog.FileName.ToString().Trim()
            End If
        Catch ex As Exception
            ' Errors are reported here, so the caller just receives an empty path.
            ErrorCatch.OnError(ex, True)
        Finally
            'ダイアログボックスを解放する
            openDialog.Dispose()
        End Try

        Return filePath

    End Function

    ''' <summary>
    ''' ファイル添付アクション
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FileCopy() As String
        'ファイルを添付
        Dim savedPath As String = String.Empty
        ' File.Exists returns False for an empty string, so a cancelled dialog skips the copy.
        Dim openPath As String = FileOpenDialog()
        If System.IO.File.Exists(openPath) = True Then
            Dim extension As String = Path.GetExtension(openPath)
            Dim attachmentPath As String = AppSettings.GetTempPath()
            ' Keeps the original extension but uses a GUID name. For example, C:\pics\map.PNG
            ' becomes <temp>\<guid>.PNG, so inserting the same file twice makes two separate
            ' copies.
            attachmentPath = System.IO.Path.Combine(attachmentPath, Guid.NewGuid.ToString & extension)
            ' Overwrite is allowed; copy exceptions propagate to the calling click handler's
            ' Catch.
            System.IO.File.Copy(openPath, attachmentPath, True)
            savedPath = attachmentPath
        End If
        Return savedPath
    End Function

#Region "プレビュー"
    ''' <summary>
    ''' A public delegate field rather than an event: the owner assigns it and receives GetReport to
    ''' call with an XML path; if it is unset, preview does nothing.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument))

    Private Sub Button_プレビュー_Click(sender As System.Object, e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            'プレビュー
            If Event_Preview IsNot Nothing Then
                Me.Event_Preview.Invoke(AddressOf GetReport)
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a document named after 申請書種別名 by running the 計画書_第4面 report, whose data source reads
    ''' the //計画書/第四面 node of the given XML file.
    ''' </summary>
    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument

        '種別ごとの表示名をPDFに出力
        Dim reportDocument As New GrapeCity.ActiveReports.Document.SectionDocument With {.Name = _申請書_計画書.申請書種別名}

        '計画書
        Dim rpt_4men As Reports.計画書_第4面 = New Reports.計画書_第4面

        'レイアウトを設定 XMLからデータを取り込むためのパスを渡す
        rpt_4men.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第四面")

        'イメージバインド処理 画像を別ストリームにする(後で解放する)
        Dim imageStream1 As FileStream = Nothing
        ' Image.FromStream needs its stream to stay open while the image is used, so both streams
        ' stay open until after Run and are closed in Finally.
        Dim imageStream2 As FileStream = Nothing
        Try
            'フルパスを取得
            Dim path1 As String = _申請書_計画書.計画書.第四面.付近見取図.ファイル名
            'pathが存在するか
            If System.IO.File.Exists(path1) Then
                ' FileShare.Delete lets the image file be deleted while it is open here; a null or
                ' missing path fails File.Exists and leaves the report picture empty.
                imageStream1 = New FileStream(path1, FileMode.Open, FileAccess.Read, FileShare.Delete)
                rpt_4men.Picture_付近見取図.Image = Image.FromStream(imageStream1)
                ' When CheckReportImageSize returns True the picture is clipped; otherwise it is
                ' zoomed.
                rpt_4men.Picture_付近見取図.SizeMode = If(CheckReportImageSize(rpt_4men.Picture_付近見取図.Image), _
                GrapeCity.ActiveReports.SectionReportModel.SizeModes.Clip, GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom)

            End If

            Dim path2 As String = _申請書_計画書.計画書.第四面.配置図.ファイル名
            If File.Exists(path2) Then
                imageStream2 = New FileStream(path2, FileMode.Open, FileAccess.Read, FileShare.Delete)
                rpt_4men.Picture_配置図.Image = Image.FromStream(imageStream2)
                rpt_4men.Picture_配置図.SizeMode = If(CheckReportImageSize(rpt_4men.Picture_配置図.Image), _
                GrapeCity.ActiveReports.SectionReportModel.SizeModes.Clip, GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom)

            End If

            ' Rendering must happen while the image streams are still open.
            rpt_4men.Run()

            ' Copies the rendered pages into the named document that is returned to the caller.
            reportDocument.Pages.AddRange(rpt_4men.Document.Pages)
        Finally
            ' Runs even if Run throws; that exception still propagates to the preview handler.
            If imageStream1 IsNot Nothing Then
                imageStream1.Close()
            End If
            If imageStream2 IsNot Nothing Then
                imageStream2.Close()
            End If
        End Try

        Return reportDocument

    End Function
#End Region
#End Region
End Class
