' Holds the delegate's name, company name and address as plain strings. Each starts as
' String.Empty and is stored exactly as set, with no validation or trimming.
Namespace Entity
''' <summary> 委任先 </summary>
Public Class 委任状_委任先
    ' 氏名
    Private _氏名 As String = String.Empty
    Public Property 氏名() As String
        Get
            Return _氏名
        End Get
        Set(ByVal value As String)
            _氏名 = value
        End Set
    End Property
    ' 会社名
    Private _会社名 As String = String.Empty
    Public Property 会社名() As String
        Get
            Return _会社名
        End Get
        Set(ByVal value As String)
            _会社名 = value
        End Set
    End Property
    ' 住所
    Private _住所 As String = String.Empty
    Public Property 住所() As String
        Get
            Return _住所
        End Get
        Set(ByVal value As String)
            _住所 = value
        End Set
    End Property

End Class
End Namespace
