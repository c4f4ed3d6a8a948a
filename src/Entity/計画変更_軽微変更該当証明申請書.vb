' Holds the section for a certificate that a change is minor. It carries the same four conformity
' judgement notice fields as 計画変更_変更計画書, plus a summary of the minor change. The text fields start
' as String.Empty and only the issue date is nullable, so an unset date is Nothing rather than a
' default Date.
Namespace Entity
Public Class 計画変更_軽微変更該当証明申請書
    Private _適合判定通知書番号 As String = String.Empty
    Public Property 適合判定通知書番号() As String
        Get
            Return _適合判定通知書番号
        End Get
        Set(ByVal value As String)
            _適合判定通知書番号 = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable, so a missing issue date is Nothing rather than Date.MinValue.
    ''' </summary>
    Private _適合判定通知書交付年月日 As Nullable(Of Date)
    Public Property 適合判定通知書交付年月日() As Nullable(Of Date)
        Get
            Return _適合判定通知書交付年月日
        End Get
        Set(ByVal value As Nullable(Of Date))
            _適合判定通知書交付年月日 = value
        End Set
    End Property

    Private _適合判定通知書交付者_機関名 As String = String.Empty
    Public Property 適合判定通知書交付者_機関名() As String
        Get
            Return _適合判定通知書交付者_機関名
        End Get
        Set(ByVal value As String)
            _適合判定通知書交付者_機関名 = value
        End Set
    End Property

    Private _適合判定通知書交付者_代表者名 As String = String.Empty
    Public Property 適合判定通知書交付者_代表者名() As String
        Get
            Return _適合判定通知書交付者_代表者名
        End Get
        Set(ByVal value As String)
            _適合判定通知書交付者_代表者名 = value
        End Set
    End Property

    Private _軽微な変更の概要 As String = String.Empty
    Public Property 軽微な変更の概要() As String
        Get
            Return _軽微な変更の概要
        End Get
        Set(ByVal value As String)
            _軽微な変更の概要 = value
        End Set
    End Property

End Class
End Namespace
