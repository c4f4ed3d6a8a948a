''' <summary>
''' Supplies one 入力フォーム_建築主 per index with this control's 種別. Each child's add-other button is
''' hidden, and its copy-from-representative button is shown and wired to the delegate held here.
''' </summary>
Public Class 入力フォーム_他の建築主

    Public Event_代表となる建築主の内容をコピー As Func(Of Entity.建築主)

    ''' <summary>
    ''' 建築主の種別を選択します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 種別 As 入力フォーム_建築主.Enum_種別

    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.建築主)
        Dim fo As New 入力フォーム_建築主
        fo.種別 = 種別
        fo.番号 = indexNumber
        Dim mesSyubetu As String = 種別.ToString
        fo.Label_建築主.Text = "　【1." & mesSyubetu & "】" & String.Format(" ({0})", indexNumber)
        fo.Button_他の建築主を入力.Visible = False

        fo.Button_代表となる建築主の内容をコピー.Visible = True
        fo.Event_代表となる建築主の内容をコピー = Event_代表となる建築主の内容をコピー
        Return fo
    End Function
End Class

''' <summary>
''' 入力フォーム_他の建築主の継承元クラスです。
''' </summary>
''' <remarks></remarks>
Public Class 入力フォーム_他の建築主_Base
    Inherits JALMETRO.RequestInputIndexControl(Of JALMETRO.Entity.建築主)

End Class
