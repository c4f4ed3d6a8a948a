' Groups the five pages of a plan document. The first four pages are single objects and the fifth
' is a list of dwelling units. Every page is created when its field is initialized, so
' read-through getters such as those in 申請書_計画書 find each page present unless a setter assigns
' Nothing.
Namespace Entity
Public Class 計画書
    Public Sub New()
    End Sub

    Private _第一面 As New 申請書_表紙
    Public Property 第一面() As 申請書_表紙
        Get
            Return _第一面
        End Get
        Set(ByVal value As 申請書_表紙)
            _第一面 = value
        End Set
    End Property

    Private _第二面 As New 計画書_第二面
    Public Property 第二面 As 計画書_第二面
        Get
            Return _第二面
        End Get
        Set(ByVal value As 計画書_第二面)
            _第二面 = value
        End Set
    End Property

    Private _第三面 As New 計画書_第三面
    Public Property 第三面 As 計画書_第三面
        Get
            Return _第三面
        End Get
        Set(ByVal value As 計画書_第三面)
            _第三面 = value
        End Set
    End Property

    Private _第四面 As New 計画書_第四面集約版
    Public Property 第四面() As 計画書_第四面集約版
        Get
            Return _第四面
        End Get
        Set(ByVal value As 計画書_第四面集約版)
            _第四面 = value
        End Set
    End Property

    ''' <summary>
    ''' The fifth page starts as an empty list, with one entry per dwelling unit.
    ''' </summary>
    Private _第五面 As New List(Of 計画書_住戸に関する事項)
    Public Property 第五面() As List(Of 計画書_住戸に関する事項)
        Get
            Return _第五面
        End Get
        Set(ByVal value As List(Of 計画書_住戸に関する事項))
            _第五面 = value
        End Set
    End Property

End Class
End Namespace
