' Stores an application's basic information: a new flag, property and application IDs, the
' property name, a version string, the judgement category and application type codes, and the
' created and updated dates. The strings default to String.Empty. The two codes and the two dates
' are nullable, so Nothing marks a value that was never set. 申請書種別名 is derived from the two codes
' through GlobalConst rather than stored.
Namespace Entity
Public Class 申請書_基本情報

    Private _新規フラグ As Boolean
    Public Property 新規フラグ() As Boolean
        Get
            Return _新規フラグ
        End Get
        Set(ByVal value As Boolean)
            _新規フラグ = value
        End Set
    End Property

    Private _物件ID As String = String.Empty
    Public Property 物件ID() As String
        Get
            Return _物件ID
        End Get
        Set(ByVal value As String)
            _物件ID = value
        End Set
    End Property

    Private _物件名 As String = String.Empty
    Public Property 物件名() As String
        Get
            Return _物件名
        End Get
        Set(ByVal value As String)
            _物件名 = value
        End Set
    End Property

    Private _申請書ID As String = String.Empty
    Public Property 申請書ID() As String
        Get
            Return _申請書ID
        End Get
        Set(ByVal value As String)
            _申請書ID = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable so that "not chosen" is kept distinct from any real code. 申請書種別名 relies on this
    ''' distinction.
    ''' </summary>
    Private _判定区分 As Nullable(Of Integer)
    Public Property 判定区分() As Nullable(Of Integer)
        Get
            Return _判定区分
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _判定区分 = value
        End Set
    End Property

    Private _申請書種別 As Nullable(Of Integer)
    Public Property 申請書種別() As Nullable(Of Integer)
        Get
            Return _申請書種別
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _申請書種別 = value
        End Set
    End Property

    Private _バージョン As String = String.Empty
    Public Property バージョン() As String
        Get
            Return _バージョン
        End Get
        Set(ByVal value As String)
            _バージョン = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until a date is assigned. The class itself never sets either date.
    ''' </summary>
    Private _作成日 As Nullable(Of Date)
    Public Property 作成日() As Nullable(Of Date)
        Get
            Return _作成日
        End Get
        Set(ByVal value As Nullable(Of Date))
            _作成日 = value
        End Set
    End Property

    Private _更新日 As Nullable(Of Date)
    Public Property 更新日() As Nullable(Of Date)
        Get
            Return _更新日
        End Get
        Set(ByVal value As Nullable(Of Date))
            _更新日 = value
        End Set
    End Property

    ''' <summary>
    ''' Computed on every read, with no caching.
    ''' </summary>
    Public ReadOnly Property 申請書種別名 As String
        Get
            ' The lookup runs only when both codes are set. If either is Nothing, the result is
            ' String.Empty rather than a call with a missing value.
            If _判定区分 IsNot Nothing AndAlso _申請書種別 IsNot Nothing Then
                Return GlobalConst.Get申請書種別名(_判定区分.Value, _申請書種別.Value)
            Else
                Return String.Empty
            End If
        End Get
    End Property

End Class
End Namespace
