Namespace Entity
''' <summary>
''' 第一面 計画通知
''' </summary>
Public Class 計画通知
    ''' <summary> 省エネ計画通知書番号 </summary>
    Public Property 省エネ計画通知書番号 As String = String.Empty
    ''' <summary> 省エネ計画通知年月日 </summary>
    Public Property 省エネ計画通知年月日 As Date?
End Class
End Namespace
