' Models the first page of an application. It holds the application date, the main applicant, any
' extra applicants, the designer, and the plan-notification and plan-change sections. Every
' section object is created when its field is initialized. A new page therefore has no Nothing
' sections unless a setter later assigns Nothing. Setters replace the whole reference.
Namespace Entity
Public Class 申請書_表紙
    Public Sub New()
    End Sub

    Private _申請日 As Nullable(Of Date)
    Public Property 申請日() As Nullable(Of Date)
        Get
            Return _申請日
        End Get
        Set(ByVal value As Nullable(Of Date))
            _申請日 = value
        End Set
    End Property

    ''' <summary>
    ''' Created eagerly so that callers can set fields on it without constructing it first.
    ''' </summary>
    Private _申請者 As New 申請者
    Public Property 申請者 As 申請者
        Get
            Return _申請者
        End Get
        Set(ByVal value As 申請者)
            _申請者 = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as an empty list, never Nothing. Extra applicants are added here, in addition to the
    ''' single main 申請者.
    ''' </summary>
    Private _その他の申請者 As New List(Of 申請者)
    Public Property その他の申請者 As List(Of 申請者)
        Get
            Return _その他の申請者
        End Get
        Set(ByVal value As List(Of 申請者))
            _その他の申請者 = value
        End Set
    End Property

    Private _設計者 As New 代理者_設計者
    Public Property 設計者 As 代理者_設計者
        Get
            Return _設計者
        End Get
        Set(ByVal value As 代理者_設計者)
            _設計者 = value
        End Set
    End Property

    Private _計画通知 As New 計画通知
    Public Property 計画通知 As 計画通知
        Get
            Return _計画通知
        End Get
        Set(ByVal value As 計画通知)
            _計画通知 = value
        End Set
    End Property

    ''' <summary>
    ''' Both plan-change sections exist on every page, whichever application type applies. The type
    ''' code in 申請書_基本情報 decides which one matters.
    ''' </summary>
    Private _計画変更_変更計画書 As New 計画変更_変更計画書
    Public Property 計画変更_変更計画書() As 計画変更_変更計画書
        Get
            Return _計画変更_変更計画書
        End Get
        Set(ByVal value As 計画変更_変更計画書)
            _計画変更_変更計画書 = value
        End Set
    End Property

    Private _計画変更_軽微変更該当証明申請書 As New 計画変更_軽微変更該当証明申請書
    Public Property 計画変更_軽微変更該当証明申請書() As 計画変更_軽微変更該当証明申請書
        Get
            Return _計画変更_軽微変更該当証明申請書
        End Get
        Set(ByVal value As 計画変更_軽微変更該当証明申請書)
            _計画変更_軽微変更該当証明申請書 = value
        End Set
    End Property

End Class
End Namespace
