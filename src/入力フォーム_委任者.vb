''' <summary>
''' Maps the form's date, address and name controls to and from an Entity.委任状_委任者 record, with 番号
''' held in a property rather than a control.
''' </summary>
Public Class 入力フォーム_委任者

    Property 番号 As Integer?

    Public Overrides Function GetValues() As Entity.委任状_委任者
        Return New Entity.委任状_委任者() _
            With {
                .番号 = 番号,
                .日付 = JapaneseCalendarControl_日付.GetValue(),
                .住所 = TextBox_住所.Text,
                .氏名 = TextBox_氏名.Text
}
    End Function

    ''' <summary>
    ''' 番号 is not taken from the entity here, so GetValues returns whatever the property was last
    ''' set to.
    ''' </summary>
    Public Overrides Sub SetValues(entity As Entity.委任状_委任者)
        With entity
            JapaneseCalendarControl_日付.SetValue(.日付)
            TextBox_住所.Text = .住所
            TextBox_氏名.Text = .氏名
        End With
    End Sub
End Class

Public Class 入力フォーム_委任者_Base
    Inherits EntityMasterControl(Of Entity.委任状_委任者)

End Class
