' Previews a section report document given to the constructor, trims the viewer toolbar and adds a
' PDF export button. The constructor stores the document and the viewer's Load handler attaches
' it. The form's Load handler rebuilds the toolbar, and the added button writes the same document
' to a PDF file the user picks. The viewer is disposed as the form closes, and each event handler
' routes exceptions to ErrorCatch.OnError.
Imports GrapeCity.ActiveReports.Viewer.Win


Public Class プレビューダイアログ

    ''' <summary>
    ''' Shared by the viewer and the PDF export, so both work on the same document.
    ''' </summary>
    Dim _reportDoc As GrapeCity.ActiveReports.Document.SectionDocument

    Public Sub New(ByVal reportDoc As GrapeCity.ActiveReports.Document.SectionDocument)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _reportDoc = reportDoc

    End Sub

    Private Sub プレビューダイアログ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'ツールバー
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(35)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(34)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(33)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(32)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(31)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(30)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(29)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(28)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(27)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(26)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(25)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(24)
            ' Removals run from the highest index down, so each index still points at its original
            ' item; ascending order would shift later items and delete different buttons.
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(1)
            '保存ボタン(未対応のため削除)
            ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(0)
            '印刷ボタンのDisplayStyleを修正

            '印刷ボタンの文字列を修正
            ActiveReportsViewer.Toolbar.ToolStrip.Items(0).Text = "印刷"
            ' After the removals, the item that was originally at index 2 now sits at index 0.
            ActiveReportsViewer.Toolbar.ToolStrip.Items(0).DisplayStyle = ToolStripItemDisplayStyle.ImageAndText

            ' Both inserts use index 2, so the separator inserted second pushes the button to
            ' index 3 and ends up directly before it.
            Dim xPdf As New ToolStripButton
            xPdf.Text = "PDF出力"
            xPdf.ToolTipText = "PDF出力"
            xPdf.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText

            'PDF出力ボタンを押した時に発生するイベントに
            'メソッドを登録
            AddHandler xPdf.Click, AddressOf ExportPdfButtonClick
            'PDF出力ボタンをToolStripItemsコレクションに追加
            ActiveReportsViewer.Toolbar.ToolStrip.Items.Insert(2, xPdf)
            '追加したボタンの前にセパレータを追加
            ActiveReportsViewer.Toolbar.ToolStrip.Items.Insert(2, New ToolStripSeparator)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub プレビューダイアログ_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ActiveReportsViewer.Dispose()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub ActiveReportsViewer_Load(sender As Object, e As EventArgs) Handles ActiveReportsViewer.Load
        Try
            ' Attaches the document only once the viewer has loaded, using the reference stored by
            ' the constructor.
            ActiveReportsViewer.Document = _reportDoc
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

#Region "ExportPdf"
    Private Sub ExportPdfButtonClick(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Using saveFileDialog1 As New SaveFileDialog
                saveFileDialog1.Filter = "PDFファイル(*.pdf)|*.pdf"
                saveFileDialog1.RestoreDirectory = True
                ' The suggested name is the document's Name with invalid file-name characters
                ' removed, plus ".pdf"; RestoreDirectory puts the working directory back after the
                ' dialog closes.
                saveFileDialog1.FileName = CommonTools.RemoveInvalidFileNameChar(_reportDoc.Name) & ".pdf"

                ' Cancelling the dialog skips the export and shows no message.
                If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Dim caption As String = "PDF出力"
                    Using pdf As New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport()

                        pdf.Version = GrapeCity.ActiveReports.Export.Pdf.Section.PdfVersion.Pdf17
                        ' The success message appears only if Export returns without throwing; a
                        ' failure goes to the Catch block instead.
                        pdf.Export(_reportDoc, saveFileDialog1.FileName)
                        MessageBox.Show("ファイルを保存しました。", caption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Using
                End If
            End Using
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
#End Region

End Class
