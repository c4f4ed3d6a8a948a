' Describes one era by its name and its first and last dates. The dates are stored as given, with
' no check that the start comes before the end.
Namespace Entity
''' <summary> 元号 </summary>
Public Class 元号
    ' 名称
    Private _名称 As String
    Public Property 名称() As String
        Get
            Return _名称
        End Get
        Set(ByVal value As String)
            _名称 = value
        End Set
    End Property
    ' 開始年月日
    Private _開始年月日 As Date
    Public Property 開始年月日() As Date
        Get
            Return _開始年月日
        End Get
        Set(ByVal value As Date)
            _開始年月日 = value
        End Set
    End Property
    ' 終了年月日
    Private _終了年月日 As Date
    Public Property 終了年月日() As Date
        Get
            Return _終了年月日
        End Get
        Set(ByVal value As Date)
            _終了年月日 = value
        End Set
    End Property

    ''' <summary>
    ''' Leaves 名称 as Nothing and both dates at the default Date value until they are set.
    ''' </summary>
    Public Sub New()
    End Sub
    Public Sub New(ByVal Name As String, ByVal StartDate As Date, ByVal EndDate As Date)
        _名称 = Name
        _開始年月日 = StartDate
        _終了年月日 = EndDate
    End Sub
End Class
End Namespace
