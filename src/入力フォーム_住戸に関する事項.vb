''' <summary>
''' Edits one dwelling-unit entry of the plan document: SetValues copies an entity into the
''' controls, and GetValues builds a fresh entity back from them. The number and deletion flag are
''' not shown on screen but are held across that round trip, so they come back unchanged. Two
''' calculation-method combo boxes decide which numeric fields can be edited, through the two Enable
''' routines, which run both when a selection changes and after loading. A button writes the unit
''' number into an Excel template and saves it under a name built from the linked plan document's
''' property name.
''' </summary>
Public Class 入力フォーム_住戸に関する事項

    Public Property 番号 As Integer?
    ''' <summary>
    ''' Not bound to any control; it is set only by SetValues and passed back out by GetValues.
    ''' </summary>
    Private _削除フラグ As Boolean?

    ''' <summary>
    ''' Read by the export button for the property name in the output file name. It must be set
    ''' before that button is used, or the lookup fails and the Catch block takes it.
    ''' </summary>
    Public Property 申請書_計画書 As Entity.申請書_計画書

    Public Overrides Function GetValues() As Entity.計画書_住戸に関する事項

        ' Each call builds a new entity from the current control contents; only the number and
        ' deletion flag carry over from the last SetValues.
        Dim entity As New Entity.計画書_住戸に関する事項
        With entity
            .番号 = 番号
            .削除フラグ = _削除フラグ

            .タイプ名 = TextBox_タイプ名.Text
            .住戸の番号 = TextBox_住戸の番号.Text
            .住戸の存する階 = TextBox_住戸の存する階.IntegerValue
            .専用部分の床面積 = TextBox_専用部分の床面積.DecimalValue
            ' A combo box with no selection yields Nothing, which is stored as an empty string
            ' rather than Nothing.
            .住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.計算_仕様 = If(ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.SelectedValue?.ToString(), String.Empty)
            .住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_UA = TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.DecimalValue
            .住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_HAC = TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.DecimalValue
            .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.計算_仕様 = If(ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.SelectedValue?.ToString(), String.Empty)
            .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量 = TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.DecimalValue
            .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量 = TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.DecimalValue
            .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.その他一次エネルギー消費量 = TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.DecimalValue
            .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI = TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.DecimalValue
        End With

        Return entity

    End Function

    Public Overrides Sub SetValues(ByVal entity As Entity.計画書_住戸に関する事項)

        With entity
            ' _番号 is the backing field of the auto-implemented 番号 property, so this sets 番号.
            _番号 = .番号
            _削除フラグ = .削除フラグ

            TextBox_タイプ名.Text = .タイプ名
            TextBox_住戸の番号.Text = .住戸の番号
            TextBox_住戸の存する階.IntegerValue = .住戸の存する階
            TextBox_専用部分の床面積.DecimalValue = .専用部分の床面積
            ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.SelectedValue = .住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.計算_仕様
            TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.DecimalValue = .住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_UA
            TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.DecimalValue = .住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_HAC
            ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.SelectedValue = .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.計算_仕様
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.DecimalValue = .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.DecimalValue = .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.DecimalValue = .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.その他一次エネルギー消費量
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.DecimalValue = .住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI
        End With

        ' Runs after all values are written. A method value other than empty or "1" disables its
        ' fields and clears them, so values loaded into them above are emptied. The explicit calls
        ' also cover the case where setting SelectedValue raises no change event.
        Enable外皮性能()
        Enable一次エネ()
    End Sub

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.SetListDataSource("住戸のエネルギー消費性能_計算_仕様", True)
        ' -1 leaves the combo unselected, so the Enable routines treat its fields as editable
        ' until a method is chosen.
        ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.SelectedIndex = -1
        ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.SetListDataSource("住戸のエネルギー消費性能_計算_仕様", True)
        ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.SelectedIndex = -1
    End Sub

    Private Sub Button_住戸単位の別紙出力_Click(sender As Object, e As EventArgs) Handles Button_住戸単位の別紙出力.Click
        Try

            Const buttonName As String = "住戸単位の別紙出力"

            Dim excelLib As New ExcelLibrary()

            ' Checked before the dialog so the user is not asked for a path when the export cannot
            ' run.
            If Not excelLib.CanUseExcel() Then
                MessageBox.Show("Microsoft Excelがインストールされていません。", buttonName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim fileName As String = _申請書_計画書.基本情報.物件名 & "_" & TextBox_住戸の番号.Text & "_別紙.xlsx"
            ' The property name and unit number come from user input, so characters not allowed in
            ' file names are removed before the name is offered in the dialog.
            fileName = CommonTools.RemoveInvalidFileNameChar(fileName)

            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.RestoreDirectory = True
            saveFileDialog.FileName = fileName
            saveFileDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            saveFileDialog.Filter = "Excel (*.xlsx)|*.xlsx"
            saveFileDialog.Title = buttonName

            If saveFileDialog.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If

            ' Set only after the dialog closes with OK. The Finally block restores the cursor on
            ' every exit, including the early Exit Sub lines.
            Me.Cursor = Cursors.WaitCursor

            'テンプレートを開く
            excelLib.ExcelOpen(IO.Path.Combine(AppSettings.GetTemplatePath(), GlobalConst.FileName_住戸単位の別紙))

            Const sheetName As String = "住戸単位の別紙"

            'バージョン情報
            excelLib.PageRightHeaderWrite(sheetName, GlobalConst.ApplicationVersionForReport)

            '住戸の番号
            excelLib.CellWrite(sheetName, "Q5", TextBox_住戸の番号.Text)

            excelLib.ExcelCloseAs(saveFileDialog.FileName, False)

            MessageBox.Show("ファイルを保存しました。", buttonName, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' Any failure from Excel, the dialog or a missing plan document ends here instead of
            ' leaving the click handler.
            ErrorCatch.OnError(ex, False)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.SelectedIndexChanged
        Enable外皮性能()
    End Sub
    Private Sub ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.SelectedIndexChanged
        Enable一次エネ()
    End Sub

    Private Sub Enable外皮性能()
        ' SelectedValue?.ToString() gives Nothing when nothing is selected, and the test below
        ' treats that like "1".
        Dim celndValue As String = ComboBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_計算_仕様.SelectedValue?.ToString()

        ' For example, "1" or no selection keeps UA and HAC editable, while any other value such
        ' as "2" disables both and empties their text.
        If String.IsNullOrEmpty(celndValue) OrElse celndValue = "1" Then
            TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Enabled = True
            TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Enabled = True
        Else
            TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Enabled = False
            TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Enabled = False
            TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_UA.Text = String.Empty
            TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_外皮設計値_HAC.Text = String.Empty

        End If
    End Sub

    Private Sub Enable一次エネ()
        Dim celndValue As String = ComboBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_計算_仕様.SelectedValue?.ToString()

        ' Same rule as Enable外皮性能, applied to the four primary-energy fields.
        If String.IsNullOrEmpty(celndValue) OrElse celndValue = "1" Then
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Enabled = True
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Enabled = True
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Enabled = True
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Enabled = True
        Else
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Enabled = False
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Enabled = False
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Enabled = False
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Enabled = False
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準一次エネルギー消費量.Text = String.Empty
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_設計一次エネルギー消費量.Text = String.Empty
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_その他一次エネルギー消費量.Text = String.Empty
            TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_BEI.Text = String.Empty
        End If
    End Sub
End Class
