''' <summary>
''' グローバル定数クラス
''' </summary>
Public Class GlobalConst
    ''' <summary>申請書種別</summary>
    Enum 申請書種別 As Integer
        ''' <summary>計画書</summary>
        計画書 = 1
        ''' <summary>変更計画書</summary>
        変更計画書 = 2
        ''' <summary>軽微変更該当証明申請書</summary>
        軽微変更該当証明申請書 = 3
    End Enum
    ''' <summary>判定区分</summary>
    Enum 判定区分 As Integer
        ''' <summary>通常</summary>
        通常 = 1
        ''' <summary>計画通知</summary>
        計画通知 = 2
    End Enum
    '''<summary>判定区分 (表紙_申請者の見出し)</summary>
    Enum JudgeType As Integer
        '''<summary>通常</summary>
        申請 = 判定区分.通常
        '''<summary>計画通知</summary>
        届出 = 判定区分.計画通知
    End Enum
    '''<summary>申請書種別 (表紙_申請者の見出し)</summary>
    Enum RequestType As Integer
        '''<summary>計画書</summary>
        雇用 = 申請書種別.計画書
        '''<summary>変更計画書</summary>
        喪失 = 申請書種別.変更計画書
        '''<summary>軽微変更該当証明申請書</summary>
        賃金 = 申請書種別.軽微変更該当証明申請書
    End Enum
    ''' <summary>
    ''' No values are given, so by Visual Basic default 建築主 is 0 and 代理者_設計者 is 1, unlike the other
    ''' enums here, which start at 1.
    ''' </summary>
    Enum マスタ種別
        建築主
        代理者_設計者
    End Enum

    ''' <summary>共通===============================================================================</summary>
    Public Const AppFolderName As String = "JALMETRO"
    ''' <summary>
    ''' These hold bare folder and file names with no directory separators, so callers must combine
    ''' them with a base folder before use.
    ''' </summary>
    Public Const DataFileFolderName As String = "DataFiles"
    Public Const TemplateFileFolderName As String = "Templates"
    Public Const AttachmentFileFolderName As String = "Attachments"
    Public Const LogFileFolderName As String = "Logs"
    Public Const UserConfigFileName As String = "config.xml"
    Public Const FileName_申請書インデックス As String = "申請書インデックス.xml"
    Public Const FileName_郵便番号データ As String = "郵便番号データ.xml"
    Public Const FileName_マスタデータ_建築主 As String = "マスタデータ_建築主.xml"
    Public Const FileName_マスタデータ_代理者_設計者 As String = "マスタデータ_代理者_設計者.xml"
    ''' <summary>
    ''' The name on disk is the string value, which differs from the constant's name; go by the
    ''' string when looking for the file.
    ''' </summary>
    Public Const FileName_マスタデータ_建築主_建築確認 As String = "マスタデータ_建築主_設置者_築造主.xml"
    Public Const FileName_マスタデータ_代理者_設計者_建築確認 As String = "マスタデータ_代理者_設計者_工事監理者.xml"
    Public Const FileName_選択リスト As String = "選択リスト.xml"
    Public Const FileName_元号マスタ As String = "元号マスタ.xml"
    Public Const FileName_検査機関 As String = "検査機関.xml"
    Public Shared ReadOnly ApplicationName As String = "省エネ計画書作成ツール"
    ''' <summary>
    ''' Read from the assembly's version info when GlobalConst is first used, so it always matches
    ''' the built executable.
    ''' </summary>
    Public Shared ReadOnly ApplicationVersion As String = My.Application.Info.Version.ToString
    ''' <summary>
    ''' Shared field initializers run in textual order, so this must stay below ApplicationVersion;
    ''' moved above it, the format would receive Nothing and yield just "Program Version : ".
    ''' </summary>
    Public Shared ReadOnly ApplicationVersionForReport As String = String.Format("Program Version : {0}", ApplicationVersion)
    Public Shared ReadOnly ApplicationDefalutEncoding As Text.Encoding = Text.Encoding.UTF8
    ''' <summary>
    ''' If Encoding.GetEncoding cannot supply Shift_JIS it throws, and because this runs in the
    ''' shared initializer, any later access to GlobalConst would fail with a
    ''' TypeInitializationException.
    ''' </summary>
    Public Shared ReadOnly ApplicationZipEncoding As Text.Encoding = Text.Encoding.GetEncoding("Shift_JIS")
    Public Shared ReadOnly ApplicationMultibyteEncoding As Text.Encoding = Text.Encoding.GetEncoding("Shift_JIS")
    Public Shared ReadOnly ApplicationDefaultFont As String = "ＭＳ ゴシック"
    Public Shared ReadOnly PostalSearchMaxSize As Integer = 100

    ''' <summary>テンプレートファイル名===============================================================================</summary>
    Public Shared ReadOnly FileName_住戸単位の別紙 As String = "住戸単位の別紙.xltx"
    Public Shared ReadOnly FileName_設計内容説明書_住宅 As String = "設計内容説明書_住宅.xltx"
    Public Shared ReadOnly FileName_設計内容説明書_非住宅建築物_通常版 As String = "設計内容説明書_非住宅建築物_通常版.xltx"
    ''' <summary>
    ''' Unlike the other templates, this one is an .xltm, the macro-enabled template format, so its
    ''' extension must be kept when the file is replaced.
    ''' </summary>
    Public Shared ReadOnly FileName_設計内容説明書_非住宅建築物_詳細版 As String = "設計内容説明書_非住宅建築物_詳細版.xltm"
    Public Shared ReadOnly FileName_取下げ届 As String = "取下げ届.xltx"

    ''' <summary>画面：色定数===============================================================================</summary>
    ''' <summary>非選択時コントロール背景色</summary>
    Public Shared ReadOnly UnActiveBackColor As Color = Color.White
    ''' <summary>選択時コントロール背景色</summary>
    Public Shared ReadOnly ActiveBackColor As Color = Color.PaleTurquoise
    ''' <summary>読み取り専用コントロール背景色</summary>
    Public Shared ReadOnly ReadOnlyBackColor As Color = Color.LightYellow
    ''' <summary>非選択時メニューボタン背景色</summary>
    Public Shared ReadOnly MenuUnActiveBackColor As Color = Color.White
    ''' <summary>選択時メニューボタン背景色</summary>
    Public Shared ReadOnly MenuActiveBackColor As Color = Color.MediumAquamarine
    ''' <summary>非選択時ボタン背景色</summary>
    Public Shared ReadOnly ButtonUnActiveBackColor As Color = Color.White
    ''' <summary>選択時ボタン背景色</summary>
    Public Shared ReadOnly ButtonActiveBackColor As Color = Color.MediumAquamarine

#Region "グリッドコントロールのセル背景色"
    ''' <summary>セルのデフォルト背景色</summary>
    Public Shared ReadOnly DefaultCellBackColor As Color = Color.White
    ''' <summary>変更のあったセルの背景色</summary>
    Public Shared ReadOnly UpdateCellBackColor As Color = Color.LightPink
    ''' <summary>変更のあったセルのテキスト色</summary>
    Public Shared ReadOnly UpdateCellForeColor As Color = System.Drawing.SystemColors.ControlText
    ''' <summary>削除対象のセルの背景色</summary>
    Public Shared ReadOnly DeleteCellBackColor As Color = Color.DarkGray
    ''' <summary>警告対象セル背景色</summary>
    Public Shared ReadOnly WarningCellBackColor As Color = Color.Violet
    ''' <summary>ヘッダー背景色</summary>
    Public Shared ReadOnly GridHeaderBackColor As Color = Color.LightSteelBlue
    ''' <summary>選択状態のセル背景色</summary>
    Public Shared ReadOnly SelectionCellBackColor As Color = Color.PaleTurquoise
    ''' <summary>選択状態のセルテキスト色</summary>
    Public Shared ReadOnly SelectionCellForeColor As Color = System.Drawing.SystemColors.ControlText

#End Region

    ''' <summary>時間加算数字色</summary>
    Public Shared ReadOnly NumberAddColor As Color = Color.Black
    ''' <summary>時間減算数字色</summary>
    Public Shared ReadOnly NumberSubtractColor As Color = Color.Red

    ''' <summary>
    ''' Foreground and background pair for title labels: white text on a green background.
    ''' </summary>
    Public Shared ReadOnly TitleLabelForeColor As Color = Color.White
    Public Shared ReadOnly TitleLabelBackColor As Color = Color.MediumSeaGreen

    Public Shared ReadOnly DescriptionLabelForeColor As Color = Color.Blue

    ''' <summary>
    ''' 引数に渡された物件詳細データの判定区分を返します。
    ''' </summary>
    ''' <param name="value">判定区分値</param>
    ''' <returns>判定区分</returns>
    Public Shared Function Get判定区分(value As Object) As Integer

        ' When ValIntNullable yields Nothing, the value falls back to 通常 (1); any non-null number
        ' passes through unchanged, so 5 is returned as 5 and callers still have to handle
        ' undefined values.
        Dim result = ValIntNullable(value)
        If result Is Nothing Then
            result = 判定区分.通常
        End If

        Return result

    End Function

    ''' <summary>
    ''' 引数に渡された物件詳細データの申請書種別から、申請書種別名を返します。
    ''' </summary>
    ''' <param name="申請書種別">申請書種別値</param>
    ''' <returns>申請書種別名</returns>
    Public Shared Function Get申請書種別名(ByVal 判定区分 As Integer, ByVal 申請書種別 As Integer) As String
        ' Mapping has two levels: the 判定区分 picks the wording, then the 申請書種別 picks the name. For
        ' example, 計画通知 (2) with 計画書 (1) gives "計画通知書", and 通常 (1) with 変更計画書 (2) gives "変更計画書".
        ' 軽微変更該当証明申請書 has the same name under both, and any unknown pair returns an empty string
        ' rather than throwing.
        Select Case 判定区分
            ' 通常の場合.
            Case GlobalConst.判定区分.通常
                Select Case 申請書種別
                    Case GlobalConst.申請書種別.計画書
                        Return "計画書"
                    Case GlobalConst.申請書種別.変更計画書
                        Return "変更計画書"
                    Case GlobalConst.申請書種別.軽微変更該当証明申請書
                        Return "軽微変更該当証明申請書"
                    Case Else
                        ' 未定義の種別の場合.
                        Return String.Empty
                End Select
            ' 計画通知の場合.
            Case GlobalConst.判定区分.計画通知
                Select Case 申請書種別
                    Case GlobalConst.申請書種別.計画書
                        Return "計画通知書"
                    Case GlobalConst.申請書種別.変更計画書
                        Return "計画変更通知書"
                    Case GlobalConst.申請書種別.軽微変更該当証明申請書
                        Return "軽微変更該当証明申請書"
                    Case Else
                        ' 未定義の種別の場合.
                        Return String.Empty
                End Select
            Case Else
                ' 未定義の判定区分の場合.
                Return String.Empty
        End Select

    End Function


End Class
