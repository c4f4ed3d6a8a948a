' Holds the criteria for a property search: a flag, the property, owner, agent and designer names,
' and the first two address parts. Each value is a plain backing field behind a get/set property.
' None of the fields has an initializer, so the strings start as Nothing rather than String.Empty,
' and 検索フラグ starts as False. Code that reads these values must allow for Nothing.
Namespace Entity
Public Class 物件検索条件

    Private _検索フラグ As Boolean
    Public Property 検索フラグ() As Boolean
        Get
            Return _検索フラグ
        End Get
        Set(ByVal value As Boolean)
            _検索フラグ = value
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

    Private _建築主名 As String
    Public Property 建築主名() As String
        Get
            Return _建築主名
        End Get
        Set(ByVal value As String)
            _建築主名 = value
        End Set
    End Property

    Private _代理者名 As String
    Public Property 代理者名() As String
        Get
            Return _代理者名
        End Get
        Set(ByVal value As String)
            _代理者名 = value
        End Set
    End Property

    Private _設計者名 As String
    Public Property 設計者名() As String
        Get
            Return _設計者名
        End Get
        Set(ByVal value As String)
            _設計者名 = value
        End Set
    End Property

    ''' <summary>
    ''' Only the prefecture and city-level address parts are available as criteria here.
    ''' </summary>
    Private _住所_都道府県 As String
    Public Property 住所_都道府県() As String
        Get
            Return _住所_都道府県
        End Get
        Set(ByVal value As String)
            _住所_都道府県 = value
        End Set
    End Property

    Private _住所_市区郡 As String
    Public Property 住所_市区郡() As String
        Get
            Return _住所_市区郡
        End Get
        Set(ByVal value As String)
            _住所_市区郡 = value
        End Set
    End Property

End Class
End Namespace
