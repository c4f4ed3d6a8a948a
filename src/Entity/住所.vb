Namespace Entity
''' <summary>
''' 郵便番号データの住所 (郵便番号から引いた、または住所から引いた一件).
''' </summary>
Public Class 住所
    ''' <summary> 郵便番号 (ハイフンなし7桁) </summary>
    Public Property 郵便番号 As String = String.Empty
    ''' <summary> 都道府県 </summary>
    Public Property 都道府県 As String = String.Empty
    ''' <summary> 市区郡 </summary>
    Public Property 市区郡 As String = String.Empty
    ''' <summary> 区町村 </summary>
    Public Property 区町村 As String = String.Empty
End Class
End Namespace
