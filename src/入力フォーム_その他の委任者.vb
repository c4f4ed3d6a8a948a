''' <summary>
''' Supplies one 入力フォーム_委任者 per index through the GetFormControl override, numbering each by its
''' index.
''' </summary>
Public Class 入力フォーム_その他の委任者

    Public Event_建築主の内容を一括反映 As Func(Of Entity.申請者)

    Protected Overrides Function GetFormControl(indexNumber As Integer) As JALMETRO.EntityMasterControl(Of Entity.委任状_委任者)

        Dim control = New 入力フォーム_委任者 With {.番号 = indexNumber}
        ' The index is appended to the label's existing text; for example, index 3 adds "3".
        control.Label_その他の委任者.Text &= CStr(indexNumber)

        Return control
    End Function

End Class

''' <summary>
''' 入力フォーム_その他の委任者の継承元クラスです。
''' </summary>
''' <remarks></remarks>
Public Class 入力フォーム_その他の委任者_Base
    Inherits JALMETRO.RequestInputIndexControl(Of JALMETRO.Entity.委任状_委任者)

End Class
