Namespace Entity
''' <summary>
''' 第三面 (建築物及びその敷地に関する事項)
''' </summary>
Public Class 計画書_第三面
    ''' <summary> 地名地番 </summary>
    Public Property 地名地番 As New 計画書_第三面_地名地番
    ''' <summary> 建築物の用途 ("1"～"4") </summary>
    Public Property 建築物の用途 As String = String.Empty
    ''' <summary> 工事種別 ("1":新築, "2":増築, "3":改築) </summary>
    Public Property 工事種別 As String = String.Empty
    ''' <summary> 構造 </summary>
    Public Property 構造 As New 計画書_第三面_構造
    ''' <summary> 該当する地域の区分 </summary>
    Public Property 該当する地域の区分 As String = String.Empty
    ''' <summary> 建築面積 </summary>
    Public Property 建築面積 As Decimal?
    ''' <summary> 延べ面積 </summary>
    Public Property 延べ面積 As Decimal?
    ''' <summary> 敷地面積 </summary>
    Public Property 敷地面積 As Decimal?
    ''' <summary> 建築物の階数 </summary>
    Public Property 建築物の階数 As New 計画書_第三面_建築物の階数
    ''' <summary> 工事着手予定年月日 </summary>
    Public Property 工事着手予定年月日 As Date?
    ''' <summary> 工事完了予定年月日 </summary>
    Public Property 工事完了予定年月日 As Date?
    ''' <summary> 備考 </summary>
    Public Property 備考 As String = String.Empty
End Class

''' <summary>
''' 第三面 地名地番
''' </summary>
Public Class 計画書_第三面_地名地番
    ''' <summary> 郵便番号 </summary>
    Public Property 郵便番号 As String = String.Empty
    ''' <summary> 都道府県 </summary>
    Public Property 都道府県 As String = String.Empty
    ''' <summary> 市区郡 </summary>
    Public Property 市区郡 As String = String.Empty
    ''' <summary> 区町村 </summary>
    Public Property 区町村 As String = String.Empty
    ''' <summary> 番地 </summary>
    Public Property 番地 As String = String.Empty
End Class

''' <summary>
''' 第三面 構造
''' </summary>
Public Class 計画書_第三面_構造
    ''' <summary> 主要 </summary>
    Public Property 主要 As String = String.Empty
    ''' <summary> 一部 </summary>
    Public Property 一部 As String = String.Empty
End Class

''' <summary>
''' 第三面 建築物の階数
''' </summary>
Public Class 計画書_第三面_建築物の階数
    ''' <summary> 地上 </summary>
    Public Property 地上 As Integer?
    ''' <summary> 地下 </summary>
    Public Property 地下 As Integer?
End Class
End Namespace
