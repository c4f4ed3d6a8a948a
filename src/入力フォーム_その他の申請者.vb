''' <summary>
''' Builds one 入力フォーム_申請者 per index, passing on this control's 申請書 and hiding the child's bulk-apply
''' and add-other buttons. The child's label wording then depends on that 申請書.
''' </summary>
Public Class 入力フォーム_その他の申請者

    Public Event_建築主の内容を一括反映 As Func(Of Entity.申請者)

    ''' <summary>
    ''' 申請者の入力に判定区分として小規模合併か否かを使用します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 申請書 As Entity.申請書

    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.申請者)

        Dim control = New 入力フォーム_申請者 With {.番号 = indexNumber}
        control.申請書 = 申請書
        control.Button_建築主の内容を一括反映.Visible = False
        control.Button_その他の申請者を入力.Visible = False
        'ラベルの設定
        If 申請書 Is Nothing Then
            ' Without a 申請書, the child keeps its default label text.
            Return control
        End If
        If 申請書.判定区分 = GlobalConst.判定区分.計画通知 Then
            If 申請書.申請書種別 <> GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                control.Label_申請者.Text = "　その他の通知者官職" & CStr(indexNumber)
            Else
                control.Label_申請者.Text = "　その他の提出者又は申請者" & CStr(indexNumber)
            End If
        Else
            control.Label_申請者.Text = "　その他の提出者又は申請者" & CStr(indexNumber)
        End If

        Return control
    End Function
End Class

''' <summary>
''' その他の申請者の継承元クラス
''' </summary>
''' <remarks></remarks>
Public Class 入力フォーム_その他の申請者_Base
    Inherits RequestInputIndexControl(Of Entity.申請者)

End Class
