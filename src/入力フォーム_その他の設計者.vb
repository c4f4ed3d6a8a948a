''' <summary>
''' Builds one 入力フォーム_代理者_設計者 per index and passes on this control's 種別. Each child is labelled
''' "(その他の設計者n)" and shows its copy-from-representative button. Its agent-copy button and extra
''' input panel are hidden.
''' </summary>
Public Class 入力フォーム_その他の設計者

    Public Event_代表となる設計者の内容をコピー As Func(Of Entity.代理者_設計者)

    ''' <summary>
    ''' 代理者_設計者の種別を選択します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 種別 As 入力フォーム_代理者_設計者.Enum_種別

    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.代理者_設計者)

        Dim control As New 入力フォーム_代理者_設計者 With {.種別 = Me.種別, .番号 = indexNumber}

        control.Label_代理者_設計者.Text = "　" & "(その他の設計者" & CStr(indexNumber) & ")"
        control.Button_代表となる設計者の内容をコピー.Visible = True
        ' The delegate's current value is copied into the child at build time. It must be assigned
        ' before children are created, because reassigning the field later does not reach existing
        ' children.
        control.Event_代表となる設計者の内容をコピー = Event_代表となる設計者の内容をコピー
        '　不要なコントロールを非表示にしました。
        control.Button_代理者の内容を設計者にコピー.Visible = False
        control.OtherInputFlowLayoutPanel.Visible = False


        Return control
    End Function
End Class

''' <summary>
''' 入力フォーム_その他の設計者の継承元クラスです。
''' </summary>
''' <remarks></remarks>
Public Class 入力フォーム_その他の設計者_Base
    Inherits JALMETRO.RequestInputIndexControl(Of Entity.代理者_設計者)

End Class
