Namespace Entity
''' <summary>  
''' 第六面 
''' </summary>
Public Class 計画書_第六面
    ''' <summary> 建築物の住戸の数 </summary>
    Public Property 建築物の住戸の数 As Integer?
    ''' <summary> 住宅部分の床面積 </summary>
    Public Property 住宅部分の床面積 As New 計画書_第六面_住宅部分の床面積

    ''' <summary> 基準省令附則第2条の適用の有無 </summary>
    Public Property 基準省令附則第2条の適用の有無 As New 計画書_第六面_基準省令附則第2条の適用の有無

    ''' <summary> 基準省令附則第4条の適用の有無 </summary>
    Public Property 基準省令附則第4条の適用の有無 As New 計画書_第六面_基準省令附則第4条の適用の有無

    ''' <summary> 住宅部分のエネルギー消費性能 </summary>
    Public Property 住宅部分のエネルギー消費性能 As New 計画書_第六面_住宅部分のエネルギー消費性能
    ''' <summary> 備考 </summary>
    Public Property 備考 As String = String.Empty

End Class

#Region "第六面項目"
''' <summary> 
''' 第六面住宅部分の床面積
''' </summary>
Public Class 計画書_第六面_住宅部分の床面積
    ''' <summary> 新築_床面積 </summary>
    Public Property 新築_床面積 As Decimal?
    ''' <summary> 新築_開放部分を除いた部分の床面積 </summary>
    Public Property 新築_開放部分を除いた部分の床面積 As Decimal?

    ''' <summary> 増築_全体_床面積 </summary>
    Public Property 増築_全体_床面積 As Decimal?
    ''' <summary> 増築_全体_開放部分を除いた部分の床面積 </summary>
    Public Property 増築_全体_開放部分を除いた部分の床面積 As Decimal?
    ''' <summary> 増築_増築部分_床面積 </summary>
    Public Property 増築_増築部分_床面積 As Decimal?
    ''' <summary> 増築_増築部分_開放部分を除いた部分の床面積 </summary>
    Public Property 増築_増築部分_開放部分を除いた部分の床面積 As Decimal?
    ''' <summary> 改築_全体_床面積 </summary>
    Public Property 改築_全体_床面積 As Decimal?
    ''' <summary> 改築_全体_開放部分を除いた部分の床面積 </summary>
    Public Property 改築_全体_開放部分を除いた部分の床面積 As Decimal?
    ''' <summary> 改築_改築部分_床面積 </summary>
    Public Property 改築_改築部分_床面積 As Decimal?
    ''' <summary> 改築_改築部分_開放部分を除いた部分の床面積 </summary>
    Public Property 改築_改築部分_開放部分を除いた部分の床面積 As Decimal?
End Class
''' <summary> 
''' 第六面基準省令附則第2条の適用の有無 
''' </summary>
Public Class 計画書_第六面_基準省令附則第2条の適用の有無
    ''' <summary> 適用の有無 </summary>
    Public Property 適用の有無 As Boolean?
End Class
''' <summary> 
''' 第六面基準省令附則第4条の適用の有無 
''' </summary>
Public Class 計画書_第六面_基準省令附則第4条の適用の有無
    ''' <summary> 適用の有無 </summary>
    Public Property 適用の有無 As Boolean?
    ''' <summary> 竣工年月日 </summary>
    Public Property 竣工年月日 As Date?
End Class


''' <summary> 
''' 第六面住宅部分のエネルギー消費性能
''' </summary>
Public Class 計画書_第六面_住宅部分のエネルギー消費性能
    ''' <summary> 外壁、窓等を通しての熱の損失の防止に関する事項 </summary>
    Public Property 外壁_窓等を通しての熱の損失の防止に関する事項 As New 計画書_第六面_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
    ''' <summary> 一次エネルギー消費量に関する事項 </summary>
    Public Property 一次エネルギー消費量に関する事項 As New 計画書_第六面_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項

    ''' <summary>
    ''' Accepts the older single field and forwards into the nested selection. No getter exists, so
    ''' the nested object holds the only copy. Unlike the other obsolete setters, this one
    ''' translates codes instead of copying them.
    ''' </summary>
    <Obsolete("バージョン1.0.0.7 以前の旧項目")>
    <ExcludeInputCheck>
    Public WriteOnly Property 住宅部分のエネルギー消費性能 As String
        Set(value As String)
            ' Only codes "1" and "3" are mapped, and an older "3" is stored as "4". Any other
            ' value, including "2", an empty string or Nothing, matches no case and leaves the
            ' current selection untouched, which on a fresh object is String.Empty.
            Select Case value
                Case "1"
                    _一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = "1"
                Case "3"
                    ' Changing this target code changes how every older value of "3" is read.
                    _一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = "4"
            End Select
        End Set
    End Property

    <Obsolete("バージョン1.0.0.7 以前の旧項目")>
    <ExcludeInputCheck>
    Public WriteOnly Property 基準一次エネルギー消費量 As Decimal?
        Set(value As Decimal?)
            ' Writes the auto-property's backing field directly. Assigning a new object to
            ' 一次エネルギー消費量に関する事項 afterwards discards everything these setters forwarded.
            _一次エネルギー消費量に関する事項.基準一次エネルギー消費量 = value
        End Set
    End Property

    <Obsolete("バージョン1.0.0.7 以前の旧項目")>
    <ExcludeInputCheck>
    Public WriteOnly Property 設計一次エネルギー消費量 As Decimal?
        Set(value As Decimal?)
            ' A Nothing value overwrites a figure already set through the newer field.
            _一次エネルギー消費量に関する事項.設計一次エネルギー消費量 = value
        End Set
    End Property

    <Obsolete("バージョン1.0.0.7 以前の旧項目")>
    <ExcludeInputCheck>
    Public WriteOnly Property BEI As Decimal?
        Set(value As Decimal?)
            ' Stored as given; BEI is not derived here from the two consumption figures.
            _一次エネルギー消費量に関する事項.BEI = value
        End Set
    End Property

    <Obsolete("バージョン1.0.0.7 以前の旧項目")>
    <ExcludeInputCheck>
    Public WriteOnly Property 国土交通大臣が認める方法及びその結果 As String
        Set(value As String)
            ' No obsolete setter fills 基準省令第4条第3項に掲げる数値の区分 or the 外壁_窓等 section. Data given only
            ' through the older fields leaves those at their defaults.
            _一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果 = value
        End Set
    End Property

End Class

''' <summary> 
''' 第六面住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
''' </summary>
Public Class 計画書_第六面_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
    ''' <summary> 外壁、窓等を通しての熱の損失の防止に関する事項_選択 </summary>
    Public Property 外壁_窓等を通しての熱の損失の防止に関する事項_選択 As String = String.Empty
    ''' <summary> 住棟単位外皮平均熱貫流率 </summary>
    Public Property 住棟単位外皮平均熱貫流率 As Decimal?
    ''' <summary> 住棟単位外皮平均熱貫流率_基準値 </summary>
    Public Property 住棟単位外皮平均熱貫流率_基準値 As Decimal?
    ''' <summary> 住棟単位冷房期平均日射熱取得率 </summary>
    Public Property 住棟単位冷房期平均日射熱取得率 As Decimal?
    ''' <summary> 住棟単位冷房期平均日射熱取得率_基準値 </summary>
    Public Property 住棟単位冷房期平均日射熱取得率_基準値 As Decimal?
    ''' <summary> 国土交通大臣が認める方法及びその結果 </summary>
    Public Property 国土交通大臣が認める方法及びその結果 As String = String.Empty

End Class

''' <summary> 
''' 第六面住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項
''' </summary>
Public Class 計画書_第六面_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項
    ''' <summary> 一次エネルギー消費量に関する事項_選択 </summary>
    Public Property 一次エネルギー消費量に関する事項_選択 As String = String.Empty
    ''' <summary> 基準省令第4条第3項に掲げる数値の区分 </summary>
    Public Property 基準省令第4条第3項に掲げる数値の区分 As String = String.Empty
    ''' <summary> 基準一次エネルギー消費量 </summary>
    Public Property 基準一次エネルギー消費量 As Decimal?
    ''' <summary> 設計一次エネルギー消費量 </summary>
    Public Property 設計一次エネルギー消費量 As Decimal?
    ''' <summary> BEI </summary>
    Public Property BEI As Decimal?
    ''' <summary> 国土交通大臣が認める方法及びその結果 </summary>
    Public Property 国土交通大臣が認める方法及びその結果 As String = String.Empty
End Class


#End Region
End Namespace
