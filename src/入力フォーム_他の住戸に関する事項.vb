''' <summary>
''' Supplies one 入力フォーム_住戸に関する事項 per index, each given the same 申請書_計画書. Saving is overridden to
''' merge each child's values into the inherited entity list, keyed by 番号.
''' </summary>
Public Class 入力フォーム_他の住戸に関する事項

    ''' <summary>
    ''' 計画書内容を関連付けるために計画書を設定して下さい。
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 申請書_計画書 As Entity.申請書_計画書

    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.計画書_住戸に関する事項)
        Return New 入力フォーム_住戸に関する事項 With {.番号 = indexNumber, .申請書_計画書 = 申請書_計画書}
    End Function

    Protected Overrides Sub SaveCurrentFormValues()

        ' Every control in InputFlowLayoutPanel is expected to be a 入力フォーム_住戸に関する事項.
        For Each fo As 入力フォーム_住戸に関する事項 In InputFlowLayoutPanel.Controls
            Dim value = fo.GetValues
            ' An entry matches only when both sides have a 番号, so a value without one is always
            ' appended. A matching entry is removed and the new value added at the end; for
            ' example, saving 番号 2 over the list 1,2,3 gives 1,3,2.
            Dim old = _entityList.Find(Function(p) If(p.番号.HasValue AndAlso value.番号.HasValue, p.番号.Value = value.番号.Value, False))
            If old IsNot Nothing Then
                _entityList.Remove(old)
            End If
            _entityList.Add(value)
        Next

        SetButtonStyle()
    End Sub
End Class

''' <summary>
''' 入力フォーム_他の住戸に関する事項の継承元クラスです。
''' </summary>
''' <remarks></remarks>
Public Class 入力フォーム_他の住戸に関する事項_Base
    Inherits JALMETRO.RequestInputIndexControl(Of JALMETRO.Entity.計画書_住戸に関する事項)

End Class
