Namespace Entity
''' <summary>
''' 第二面 (建築主等の概要)
''' </summary>
Public Class 計画書_第二面
    ''' <summary> 建築主 </summary>
    Public Property 建築主 As New 建築主
    ''' <summary> 代理者 </summary>
    Public Property 代理者 As New 代理者_設計者
    ''' <summary> 設計者 </summary>
    Public Property 設計者 As New 代理者_設計者
    ''' <summary> 確認の申請 </summary>
    Public Property 確認の申請 As New 計画書_第二面_確認の申請
    ''' <summary> 備考 </summary>
    Public Property 備考 As New 計画書_第二面_備考
    ''' <summary> その他の建築主 </summary>
    Public Property その他の建築主 As New List(Of 建築主)
    ''' <summary> その他の設計者 </summary>
    Public Property その他の設計者 As New List(Of 代理者_設計者)
End Class

''' <summary>
''' 第二面 確認の申請
''' </summary>
Public Class 計画書_第二面_確認の申請
    ''' <summary> 確認の申請 ("1":申請済, "2":未申請) </summary>
    Public Property 確認の申請 As String = String.Empty
    ''' <summary> 当機関に申請 </summary>
    Public Property 当機関に申請 As Boolean?
    ''' <summary> 選択機関 </summary>
    Public Property 選択機関 As String = String.Empty
    ''' <summary> 判定機関 </summary>
    Public Property 判定機関 As String = String.Empty
End Class

''' <summary>
''' 第二面 備考
''' </summary>
Public Class 計画書_第二面_備考
    ''' <summary> 建築物の名称 </summary>
    Public Property 建築物の名称 As String = String.Empty
    ''' <summary> 備考 </summary>
    Public Property 備考 As String = String.Empty
End Class
End Namespace
