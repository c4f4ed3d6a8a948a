''' <summary>
''' Edits one 申請者 entity through three text boxes. GetValues and SetValues convert between that
''' entity and the boxes, while 番号 is carried separately through its own property. Assigning 申請書
''' switches the labels and the button caption between the 通知者官職 wording and the 提出者又は申請者 wording.
''' The two buttons only raise events, so the containing form does the copying and the entry of
''' further applicants.
''' </summary>
Public Class 入力フォーム_申請者
    Inherits 入力フォーム_申請者_Base

    Private _申請書 As Entity.申請書

    Public Property 番号 As Integer?

    Public Overrides Function GetValues() As Entity.申請者
        ' 番号 is taken from the property, not from a box, so callers set it beforehand or it stays
        ' Nothing.
        Return New Entity.申請者 With
                {
                    .番号 = 番号,
                    .住所 = TextBox_住所.Text,
                    .会社名 = TextBox_会社名.Text,
                    .氏名 = TextBox_氏名.Text}
    End Function

    Public Overrides Sub SetValues(values As Entity.申請者)
        With values
            TextBox_住所.Text = .住所
            TextBox_会社名.Text = .会社名
            TextBox_氏名.Text = .氏名
        End With
    End Sub

    Public Event Event_建築主の内容を一括反映 As Action
    Public Event Event_その他の申請者を入力 As Action

    Public Property 申請書 As Entity.申請書
        Get
            Return Me._申請書
        End Get
        Set(value As Entity.申請書)
            Me._申請書 = value
            If Me._申請書 IsNot Nothing Then
                ' Only a 計画通知 that is not a 軽微変更該当証明申請書 takes this branch. For any other 判定区分 or
                ' 申請書種別, the else branch applies.
                If Me._申請書.判定区分 = GlobalConst.判定区分.計画通知 AndAlso
                    Me._申請書.申請書種別 <> GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                    Me.Label_申請者.Text = "　通知者官職"
                    Me.Label_会社名.Text = "官職名"
                    Me.Button_その他の申請者を入力.Text = "「その他の通知者官職」を入力"

                    ' A height of zero collapses the first panel row for 計画通知 documents.
                    Me.TableLayoutPanel_申請者.RowStyles(0).Height = 0
                Else
                    Me.Label_申請者.Text = "　提出者又は申請者"
                    Me.Label_会社名.Text = "会社名"
                    Me.Button_その他の申請者を入力.Text = "「その他の提出者又は申請者」を入力"
                End If
            End If
        End Set
    End Property

    Private Sub Button_建築主の内容を一括反映_Click(sender As Object, e As EventArgs) Handles Button_建築主の内容を一括反映.Click
        ' Exceptions thrown by subscribers are caught here and passed to ErrorCatch.OnError rather
        ' than escaping the click handler.
        Try
            RaiseEvent Event_建築主の内容を一括反映()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_その他の申請者を入力_Click(sender As Object, e As EventArgs) Handles Button_その他の申請者を入力.Click
        Try
            RaiseEvent Event_その他の申請者を入力()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
End Class

Public Class 入力フォーム_申請者_Base
    Inherits EntityMasterControl(Of Entity.申請者)

End Class
