' Moves the cover-page data of an application between a 申請書_表紙 entity and this user control's
' input controls. SetValues loads an entity into the controls, stores the application, and shows
' or hides the change and plan-notification sections. GetValues reads the same controls back into
' a new entity. GetValues depends on _申請書, which only SetValues assigns, so SetValues must run
' first. The two link handlers only show a guidance popup.
Imports JALMETRO.Entity

Public Class 入力フォーム_表紙
    Inherits MasterUserControl

    ''' <summary>
    ''' Its 申請書種別 and 判定区分 decide which sections SetValues shows and which fields GetValues reads.
    ''' </summary>
    Private _申請書 As 申請書

    ''' <summary>
    ''' Returns a fresh entity each call, so fields of any section that is skipped keep whatever New
    ''' 申請書_表紙 gives them.
    ''' </summary>
    Public Function GetValues() As Entity.申請書_表紙
        Dim o As New 申請書_表紙
        With o
            .申請日 = JapaneseCalendarControl_申請日.GetValue
            .申請者 = 入力フォーム_申請者.GetValues()
            .設計者.建築士事務所名_事務所名 = TextBox_設計者_会社名.Text
            .設計者.氏名 = TextBox_設計者_氏名.Text
            ' At most one change section is copied, matching the kind. For 計画書, neither section is
            ' read.
            If _申請書.申請書種別 = GlobalConst.申請書種別.変更計画書 Then
                .計画変更_変更計画書.適合判定通知書番号 = TextBox_変更計画_適合判定通知書番号.Text
                .計画変更_変更計画書.適合判定通知書交付年月日 = JapaneseCalendarControl_変更計画_適合判定通知書交付年月日.GetValue
                .計画変更_変更計画書.適合判定通知書交付者_代表者名 = TextBox_変更計画_適合判定通知書交付者_代表者名.Text
                .計画変更_変更計画書.適合判定通知書交付者_機関名 = TextBox_変更計画_適合判定通知書交付者_機関名.Text
                .計画変更_変更計画書.計画変更の概要 = TextBox_変更計画_計画変更の概要.Text
            ElseIf _申請書.申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                .計画変更_軽微変更該当証明申請書.適合判定通知書番号 = TextBox_軽微変更_適合判定通知書番号.Text
                .計画変更_軽微変更該当証明申請書.適合判定通知書交付年月日 = JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日.GetValue
                .計画変更_軽微変更該当証明申請書.適合判定通知書交付者_代表者名 = TextBox_軽微変更_適合判定通知書交付者_代表者名.Text
                .計画変更_軽微変更該当証明申請書.適合判定通知書交付者_機関名 = TextBox_軽微変更_適合判定通知書交付者_機関名.Text
                .計画変更_軽微変更該当証明申請書.軽微な変更の概要 = TextBox_軽微変更_軽微な変更の概要.Text
            End If
            ' Uses the same two conditions as the Panel_計画通知 visibility rule in SetValues, so only
            ' a visible panel is read.
            If _申請書.判定区分 = GlobalConst.判定区分.計画通知 Then
                If _申請書.申請書種別 <> GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                    .計画通知.省エネ計画通知書番号 = TextBox_計画通知_省エネ計画通知書番号.Text
                    .計画通知.省エネ計画通知年月日 = JapaneseCalendarControl_計画通知_省エネ計画通知年月日.GetValue
                End If
            End If
        End With
        Return o
    End Function

    ''' <summary>
    ''' A Nothing 申請書 exits before anything is stored or shown, leaving the controls and _申請書 as
    ''' they were.
    ''' </summary>
    Public Sub SetValues(申請書 As 申請書, 表紙 As 申請書_表紙)
        If 申請書 Is Nothing Then Exit Sub
        _申請書 = 申請書

        With 表紙
            JapaneseCalendarControl_申請日.SetValue(.申請日)
            入力フォーム_申請者.申請書 = _申請書
            入力フォーム_申請者.SetValues(.申請者)
            ' Designer fields are loaded for every application kind.
            TextBox_設計者_会社名.Text = .設計者.建築士事務所名_事務所名
            TextBox_設計者_氏名.Text = .設計者.氏名
            ' Hides the change panel for 計画書. The two change kinds show it with only their own
            ' table. Any other kind leaves visibility as it was.
            If _申請書.申請書種別 = GlobalConst.申請書種別.計画書 Then
                FlowLayoutPanel_計画変更.Visible = False
            ElseIf _申請書.申請書種別 = GlobalConst.申請書種別.変更計画書 Then
                FlowLayoutPanel_計画変更.Visible = True
                TableLayoutPanel_変更計画.Visible = True
                TableLayoutPanel_軽微変更.Visible = False
                TextBox_変更計画_適合判定通知書番号.Text = .計画変更_変更計画書.適合判定通知書番号
                JapaneseCalendarControl_変更計画_適合判定通知書交付年月日.SetValue(.計画変更_変更計画書.適合判定通知書交付年月日)
                TextBox_変更計画_適合判定通知書交付者_代表者名.Text = .計画変更_変更計画書.適合判定通知書交付者_代表者名
                TextBox_変更計画_適合判定通知書交付者_機関名.Text = .計画変更_変更計画書.適合判定通知書交付者_機関名
                TextBox_変更計画_計画変更の概要.Text = .計画変更_変更計画書.計画変更の概要
            ElseIf _申請書.申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                FlowLayoutPanel_計画変更.Visible = True
                TableLayoutPanel_変更計画.Visible = False
                TableLayoutPanel_軽微変更.Visible = True
                ' The shared change heading text is set only in this branch.
                Label_計画変更.Text = "　軽微変更"
                TextBox_軽微変更_適合判定通知書番号.Text = .計画変更_軽微変更該当証明申請書.適合判定通知書番号
                JapaneseCalendarControl_軽微変更_適合判定通知書交付年月日.SetValue(.計画変更_軽微変更該当証明申請書.適合判定通知書交付年月日)
                TextBox_軽微変更_適合判定通知書交付者_代表者名.Text = .計画変更_軽微変更該当証明申請書.適合判定通知書交付者_代表者名
                TextBox_軽微変更_適合判定通知書交付者_機関名.Text = .計画変更_軽微変更該当証明申請書.適合判定通知書交付者_機関名
                TextBox_軽微変更_軽微な変更の概要.Text = .計画変更_軽微変更該当証明申請書.軽微な変更の概要
            End If
            ' For example, 計画通知 with 変更計画書 shows and fills the panel. 計画通知 with 軽微変更該当証明申請書, or
            ' any other category, hides it without clearing its text boxes.
            If _申請書.判定区分 = GlobalConst.判定区分.計画通知 Then
                If _申請書.申請書種別 <> GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                    Panel_計画通知.Visible = True
                    TextBox_計画通知_省エネ計画通知書番号.Text = .計画通知.省エネ計画通知書番号
                    JapaneseCalendarControl_計画通知_省エネ計画通知年月日.SetValue(.計画通知.省エネ計画通知年月日)
                Else
                    Panel_計画通知.Visible = False
                End If
            Else
                Panel_計画通知.Visible = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Handles the child form's Load event but does nothing.
    ''' </summary>
    Private Sub 入力フォーム_申請者_Load(sender As Object, e As EventArgs) Handles 入力フォーム_申請者.Load
    End Sub

    ''' <summary>
    ''' Shows a popup asking the user to correct the representative name, with the placeholder
    ''' filled by the issue-date label. Any exception goes to ErrorCatch.OnError with True.
    ''' </summary>
    Private Sub LinkLabel_変更計画_交付者について_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_変更計画_交付者について.LinkClicked
        Try
            メッセージポップアップダイアログ.GetInstance().ShowMessage(String.Format("下記の{0}で交付者が異なりますので代表者名の修正をお願いします。" & vbCrLf _
                                                                                        & "※2021年8月26日以前の場合、代表者名を「山田　太郎」", "適合判定通知書交付年月日"), Me)
        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the same message as the change-plan link, but the placeholder names the compliance
    ''' notice or minor-change certificate issue date.
    ''' </summary>
    Private Sub LinkLabel_軽微変更_交付者について_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_軽微変更_交付者について.LinkClicked
        Try
            メッセージポップアップダイアログ.GetInstance().ShowMessage(String.Format("下記の{0}で交付者が異なりますので代表者名の修正をお願いします。" & vbCrLf _
                                                                                        & "※2021年8月26日以前の場合、代表者名を「山田　太郎」", "適合判定通知書又は軽微変更該当証明書交付年月日"), Me)
        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub
End Class
