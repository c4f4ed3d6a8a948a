' Holds the plan-change section of an application. It carries the conformity judgement notice
' number, its issue date, the issuing body's name and representative, and a summary of the change.
' The text fields start as String.Empty and the issue date is nullable. The fields mirror
' 計画変更_軽微変更該当証明申請書, except that the last field is the change summary.
Namespace Entity
Public Class 計画変更_変更計画書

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
    ''' Nothing until an issue date is entered, which keeps it distinct from any real date.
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

    Private _計画変更の概要 As String = String.Empty
    Public Property 計画変更の概要() As String
        Get
            Return _計画変更の概要
        End Get
        Set(ByVal value As String)
            _計画変更の概要 = value
        End Set
    End Property

End Class
End Namespace
