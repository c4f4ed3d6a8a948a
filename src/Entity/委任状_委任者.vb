' Holds one delegator entry: a nullable index number from IIndexable plus a nullable date, an
' address and a name. IsEmpty reports whether the entry carries any content.
Namespace Entity
''' <summary> 委任者 </summary>
Public Class 委任状_委任者
    Implements IIndexable
    ' 番号
    Private _番号 As Integer?
    Public Property 番号() As Integer? Implements IIndexable.番号
        Get
            Return _番号
        End Get
        Set(ByVal value As Integer?)
            _番号 = value
        End Set
    End Property
    ' 日付
    Private _日付 As Date?
    Public Property 日付() As Date?
        Get
            Return _日付
        End Get
        Set(ByVal value As Date?)
            _日付 = value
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

    ''' <summary> 空かどうか </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' True only when the date has no value and both the name and the address are Nothing or
        ' empty. 番号 is ignored, so an entry with a number but no other data still counts as empty.
        Return (Not Me.日付.HasValue AndAlso String.IsNullOrEmpty(Me.氏名) AndAlso String.IsNullOrEmpty(Me.住所))
    End Function
End Class
End Namespace
