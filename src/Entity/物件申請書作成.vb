' Carries the choices made when a property's application is created: a new-property flag, the
' property ID and name, and two Integer codes for the judgement category and the application type.
' These codes are plain Integers that default to 0, unlike the nullable codes in 申請書_基本情報.
Namespace Entity
Public Class 物件申請書作成

    ''' <summary>
    ''' Backs the property 新規フラグ, even though the two names differ.
    ''' </summary>
    Private _新規物件フラグ As Boolean
    Public Property 新規フラグ() As Boolean
        Get
            Return _新規物件フラグ
        End Get
        Set(ByVal value As Boolean)
            _新規物件フラグ = value
        End Set
    End Property

    Private _物件ID As String
    Public Property 物件ID() As String
        Get
            Return _物件ID
        End Get
        Set(ByVal value As String)
            _物件ID = value
        End Set
    End Property

    Private _物件名 As String
    Public Property 物件名() As String
        Get
            Return _物件名
        End Get
        Set(ByVal value As String)
            _物件名 = value
        End Set
    End Property

    ''' <summary>
    ''' A non-nullable code, so an unset value reads as 0 and cannot be told apart from an explicit
    ''' 0.
    ''' </summary>
    Private _判定区分 As Integer
    Public Property 判定区分() As Integer
        Get
            Return _判定区分
        End Get
        Set(ByVal value As Integer)
            _判定区分 = value
        End Set
    End Property

    Private _申請書種別 As Integer
    Public Property 申請書種別() As Integer
        Get
            Return _申請書種別
        End Get
        Set(ByVal value As Integer)
            _申請書種別 = value
        End Set
    End Property

End Class
End Namespace
