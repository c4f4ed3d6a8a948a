' Contract for an application document as the main menu uses it. Only the basic information and
' the power-of-attorney parts can be replaced; every other member is read-only. Type, judgement
' category and dates are nullable, so callers must expect Nothing. メインメニュー.ChangeMainPanel opens a
' document screen only when 申請書種別 is 1, 2 or 3.
Namespace Entity
Public Interface 申請書
    Property 基本情報 As 申請書_基本情報
    Property 委任状 As 委任状
    ReadOnly Property 物件ID() As String
    ReadOnly Property 物件名() As String
    ReadOnly Property 申請書ID() As String
    ReadOnly Property 判定区分() As System.Nullable(Of Integer)
    ReadOnly Property 申請書種別() As System.Nullable(Of Integer)
    ReadOnly Property 申請書種別名() As String
    ReadOnly Property 申請日() As System.Nullable(Of DateTime)
    ReadOnly Property 建築主名() As String
    ReadOnly Property 代理者名() As String
    ReadOnly Property 設計者名() As String
    ReadOnly Property 地名地番_都道府県() As String
    ReadOnly Property 地名地番_市区郡() As String
    ReadOnly Property 地名地番_区町村() As String
    ReadOnly Property 地名地番_番地() As String
    ReadOnly Property 備考() As String
    ReadOnly Property 作成日() As System.Nullable(Of DateTime)
    ReadOnly Property 更新日() As System.Nullable(Of DateTime)
End Interface

End Namespace
