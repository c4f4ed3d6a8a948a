' Main window that shows one screen at a time. The screen sits either directly in MainPanel or,
' while the menu selection screen is showing, inside that screen's own MainPanel. Every switch
' goes through ChangePanelControl. It can first ask before unsaved input is thrown away, then
' releases the property lock held by the outgoing screen, disposes the old controls, docks the new
' screen and takes a lock for it through IndexFileController. Closing the form runs the same
' unsaved-input check and lock release. Menu items open dialogs, a help PDF beside the executable,
' and a release-note URL from configuration when online.
Imports System.Configuration
Imports System.Runtime.InteropServices

Public Class メインメニュー

#Region "内部変数"
    ''' <summary>
    ''' Stored only for other code to get and set; nothing in this form reads it.
    ''' </summary>
    Private _物件検索条件 As Entity.物件検索条件
#End Region

#Region "プロパティ"
    Public Property 物件検索条件() As Entity.物件検索条件
        Get
            Return _物件検索条件
        End Get
        Set(ByVal value As Entity.物件検索条件)
            _物件検索条件 = value
        End Set
    End Property
#End Region

#Region "イベント"
    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    Private Sub メインメニュー_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = GlobalConst.ApplicationName

            ' Start on the menu selection screen; inputCheck defaults to False, so there is
            ' nothing to confirm at startup.
            Dim screen As New メニュー選択画面
            Me.ChangeMainPanel(screen)

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    Private Sub メインメニュー_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' When the application is closed through Application.Exit, the unsaved-input prompt
            ' and the lock release are both skipped.
            If e.CloseReason = CloseReason.ApplicationExitCall Then
                Exit Sub
            End If

            ' When the menu selection screen is showing, this is the screen inside its panel
            ' rather than the menu screen itself.
            Dim control = Me.GetInputControl()

            '変更チェック
            If Me.InputChangeCheck(control) Then
                ' Cancelling the close keeps the window open after the user answers No to
                ' discarding changes.
                e.Cancel = True
                Exit Sub
            End If

            ' Only property-editing screens hold a lock, so only those are unlocked on close.
            If TypeOf control Is 物件更新IF Then
                Dim id As String = DirectCast(control, 物件更新IF).物件ID
                Dim controller As New IndexFileController()

                controller.Unlock物件(id, False)
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub EndMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndMenuItem.Click
        Try
            '誤操作を防ぐため、ここでは変更チェックをしない
            Me.Close()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub OptionMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionMenuItem.Click
        Try
            ' Shown modally, so SavedDataPath can be read as soon as the user closes the dialog.
            Dim dialog As New オプションダイアログ(オプションダイアログ.CallType.Normal)
            dialog.ShowDialog(Me)

            'DBフォルダを変更したならメニュー選択画面に遷移する(DBがないのに入力できてしまうため)
            If dialog.SavedDataPath Then
                ' Switching back to the menu uses no input check, so any unsaved input on the
                ' current screen is dropped without a prompt, though its lock is still released.
                Dim screen As New メニュー選択画面
                Me.ChangeMainPanel(screen)
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub NewFileMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewFileMenuItem.Click
        Try
            Me.NewRequestOpen()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    Private Sub VersionInfoMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionInfoMenuItem.Click
        Try
            Dim handle As New バージョン情報ダイアログ
            handle.ShowDialog()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Try
            ' The PDF is looked up next to the application path. The inner Try turns any failure
            ' to launch it into a warning instead of the general error handler.
            Dim pdfPath As String = System.IO.Path.Combine(AppSettings.GetAppPath(), "省エネ計画書作成ツール.pdf")
            Try
                CommonTools.StartProcess(pdfPath)
            Catch ex As Exception
                MessageBox.Show("PDFファイルを開くことができません。", "ヘルプ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub ReleaseNoteMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleaseNoteMenuItem.Click
        Const targetDisplayName As String = "修正履歴"
        Dim flags As Integer
        Try
            ' InternetGetConnectedState returns False when Windows reports no connection, so the
            ' browser is never started offline.
            If Not InternetGetConnectedState(flags, 0) Then
                MessageBox.Show(String.Format("インターネットに接続していないため、{0}を表示できません。", targetDisplayName), "ヘルプ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' The release-note address is read from the ReleaseNoteDownloadUrl application
                ' setting.
                CommonTools.StartProcess(ConfigurationManager.AppSettings("ReleaseNoteDownloadUrl"))
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Win32 entry point from wininet.dll; dwReserved is passed as 0.
    ''' </summary>
    <DllImport("wininet.dll", EntryPoint:="InternetGetConnectedState")> _
    Private Shared Function InternetGetConnectedState(ByRef lpdwFlags As Integer, ByVal dwReserved As Integer) As Boolean
    End Function
#End Region

#Region "パネル遷移処理"
    ''' <summary>
    ''' 物件新規作成画面を表示する。
    ''' </summary>
    ''' <param ID="物件ID">物件ID</param>
    Sub NewRequestOpen(Optional ByVal 物件ID As String = "")
        '変更があれば遷移しない
        If Me.InputChangeCheck Then Exit Sub

        ' An empty 物件ID means a new property; a non-empty one adds a document to an existing
        ' property.
        Dim dialog As New 申請書新規作成ダイアログ(物件ID)

        ' While the dialog is open, the matching menu entry is highlighted; on cancel, the else
        ' branch clears it.
        If TypeOf Me.MainPanel.Controls(0) Is メニュー選択画面 Then
            DirectCast(Me.MainPanel.Controls(0), メニュー選択画面).SetActiveMenuColor(dialog)
        End If

        dialog.ShowDialog()
        ' The result is taken before Close. Nothing means the user cancelled.
        Dim 物件申請書作成 As Entity.物件申請書作成 = dialog.物件申請書作成
        dialog.Close() : dialog = Nothing
        If 物件申請書作成 IsNot Nothing Then

            '物件IDの発行
            If 物件ID = String.Empty Then
                物件ID = DateTime.Now.ToString("yyyyMMddHHmmss") '物件ID採番
            End If


            '申請書_基本情報の作成
            Dim 申請書_基本情報 As Entity.申請書_基本情報
            ' Both IDs use the same 14-digit second-precision format. For a new property created
            ' within one second, the property ID and the document ID come out as the same string.
            Dim 申請書ID As String = DateTime.Now.ToString("yyyyMMddHHmmss") '申請書ID採番
            申請書_基本情報 = New Entity.申請書_基本情報 With {.新規フラグ = True, _
                                                                   .物件ID = 物件ID, _
                                                                   .物件名 = 物件申請書作成.物件名, _
                                                                   .申請書ID = 申請書ID, _
                                                                   .判定区分 = CommonTools.ValInt(物件申請書作成.判定区分), _
                                                                   .申請書種別 = CommonTools.ValInt(物件申請書作成.申請書種別), _
                                                                   .バージョン = GlobalConst.ApplicationVersion}
            ' Creation and update dates stay empty until the document is first saved elsewhere.
            With 申請書_基本情報
                .作成日 = Nothing
                .更新日 = Nothing
            End With


            '申請書作成画面に遷移する
            Me.ChangeMainPanel(申請書_基本情報)
        Else

            If TypeOf Me.MainPanel.Controls(0) Is メニュー選択画面 Then
                DirectCast(Me.MainPanel.Controls(0), メニュー選択画面).SetActiveMenuColor(Nothing)
            End If
        End If

    End Sub

    ''' <summary>
    ''' メインパネルを変更する。
    ''' </summary>
    ''' <param ID="control">変更後のコントロール</param>
    ''' <param ID="inputCheck">入力中のデータがある場合に確認を行うか</param>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Design", "CA1062:外部から呼び出された場合に有効な引数をもつ public メソッドを検証します", MessageId:="0")> _
    Public Sub ChangeMainPanel(ByVal control As Control, Optional ByVal inputCheck As Boolean = False)
        ' Public entry point for every main-panel switch; callers choose whether unsaved input is
        ' confirmed first.
        ChangePanelControl(Me.MainPanel, control, inputCheck)
    End Sub

    Public Sub ChangeMainPanel(ByVal 基本情報 As Entity.申請書_基本情報)
        ' Only types 1, 2 and 3 open the plan screen. Any other value, including Nothing, matches
        ' no case and leaves the current screen in place.
        Select Case 基本情報.申請書種別

        '申請書_計画書から開いた場合
            Case 1, 2, 3

                Me.ChangeMainPanel(New 申請書作成画面_計画書(基本情報))

        End Select
    End Sub

    ''' <summary>
    ''' メニューパネルを変更する。
    ''' </summary>
    ''' <param ID="control">変更後のコントロール</param>
    ''' <param ID="inputCheck">入力中のデータがある場合に確認を行うか</param>
    Public Sub ChangeMenuPanel(ByVal control As Control, Optional ByVal inputCheck As Boolean = False)
        ' Replaces the screen inside the menu selection screen when it is showing, otherwise the
        ' main panel's content.
        ChangePanelControl(Me.GetInputControlPanel(), control, inputCheck)
    End Sub

    ''' <summary>
    ''' パネルを変更する
    ''' </summary>
    ''' <param ID="panel">変更するパネル</param>
    ''' <param ID="control">変更後のコントロール</param>
    ''' <param ID="inputCheck">入力中のデータがある場合に確認を行うか</param>
    Private Sub ChangePanelControl(ByVal panel As Panel, _
                                   ByVal control As Control, _
                                   Optional ByVal inputCheck As Boolean = False)

        ' Returning here leaves both the screen and its lock untouched.
        If inputCheck AndAlso Me.InputChangeCheck Then
            Exit Sub
        End If

        'ロック状態を解除
        Me.LockChange(Me.GetInputControl, False)

        For Each ctl As Control In panel.Controls
            '遷移
            panel.Controls.Remove(ctl)
            ctl.Dispose()
        Next
        ' The new screen fills the panel, so the panel never shows more than one screen.
        panel.Controls.Add(control)
        control.Dock = DockStyle.Fill

        'ロック状態にセット
        Me.LockChange(control, True)
    End Sub

    ''' <summary>
    ''' 入力されていたコントロールを持つパネルを取得する
    ''' </summary>
    Private Function GetInputControlPanel() As Panel
        ' The nested panel is used only when the menu selection screen is the first control. An
        ' empty MainPanel falls back to MainPanel itself.
        If (Me.MainPanel.Controls.Count > 0) AndAlso (TypeOf Me.MainPanel.Controls(0) Is メニュー選択画面) Then
            Return DirectCast(Me.MainPanel.Controls(0), メニュー選択画面).MainPanel
        Else
            Return Me.MainPanel
        End If
    End Function
    ''' <summary>
    ''' 入力されていたコントロールを取得する
    ''' </summary>
    Private Function GetInputControl() As Control
        ' The input screen is assumed to be the panel's first control; an empty panel yields
        ' Nothing.
        If Me.GetInputControlPanel.Controls.Count > 0 Then
            Return Me.GetInputControlPanel.Controls(0)
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' 入力中のものがあるかどうか
    ''' </summary>
    Private Function InputChangeCheck() As Boolean
        Return Me.InputChangeCheck(Me.GetInputControl)
    End Function

    ''' <summary>
    ''' 入力中のものがあるかどうか
    ''' </summary>
    Private Function InputChangeCheck(ByVal control As Control) As Boolean
        ' Only MasterUserControl exposes InputInfo, so other screens and an empty panel never
        ' block a switch.
        If control Is Nothing OrElse Not TypeOf control Is MasterUserControl Then
            Return False
        End If

        '入力チェック
        If DirectCast(control, MasterUserControl).InputInfo Then
            ' Button2 (No) is the default, so pressing Enter keeps the data. True means "stop the
            ' switch or close".
            If MessageBox.Show("変更された情報があります。保存せずに破棄しますか？", _
                               "変更確認", _
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question, _
                               MessageBoxDefaultButton.Button2) _
                = Windows.Forms.DialogResult.No Then
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' ロック状態を変更する
    ''' </summary>
    ''' <param ID="lock">ロックを設定するならtrue</param>
    Public Sub LockChange(ByVal [lock] As Boolean)
        ' Acts on whichever screen is currently in the input panel.
        LockChange(Me.GetInputControl, [lock])
    End Sub

    ''' <summary>
    ''' ロック状態を変更する
    ''' </summary>
    ''' <param ID="control">ロック解除するコントロール</param>
    ''' <param ID="lock">ロックを設定するならtrue</param>
    Public Sub LockChange(ByVal control As Control, ByVal [lock] As Boolean)
        ' Screens without a 物件ID cannot hold a property lock, so they are ignored.
        If control Is Nothing OrElse Not TypeOf control Is 物件更新IF Then
            Exit Sub
        End If

        ' A new controller is created on each call; the form keeps no lock state of its own.
        Dim controller As New IndexFileController()
        Dim id As String = DirectCast(control, 物件更新IF).物件ID

        If [lock] Then
            controller.Lock物件(id)
        Else
            controller.Unlock物件(id, False)
        End If
    End Sub

#End Region

End Class
