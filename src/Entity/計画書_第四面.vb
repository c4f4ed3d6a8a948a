Namespace Entity
''' <summary>
''' 第四面
''' </summary>
Public Class 計画書_第四面
    ''' <summary>
    ''' 付近見取図
    ''' </summary>
    Public Property 付近見取図 As New 見取図_配置図
    ''' <summary>
    ''' 配置図
    ''' </summary>
    Public Property 配置図 As New 見取図_配置図
End Class
End Namespace
