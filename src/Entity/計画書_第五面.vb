Namespace Entity
''' <summary>  
''' 第五面 
''' </summary>
Public Class 計画書_第五面
    ''' <summary> 非住宅部分の用途 </summary>
    Public Property 非住宅部分の用途 As New 計画書_第五面_非住宅部分の用途
    ''' <summary> 非住宅部分の床面積 </summary>
    Public Property 非住宅部分の床面積 As New 計画書_第五面_非住宅部分の床面積
    ''' <summary> 基準省令附則第3条の適用の有無 </summary>
    Public Property 基準省令附則第3条の適用の有無 As New 計画書_第五面_基準省令附則第3条の適用の有無
    ''' <summary> 非住宅部分のエネルギー消費性能 </summary>
    Public Property 非住宅部分のエネルギー消費性能 As New 計画書_第五面_非住宅部分のエネルギー消費性能
    ''' <summary> 備考 </summary>
    Public Property 備考 As String = String.Empty
End Class
#Region "第五面項目"

''' <summary>  
''' 第五面非住宅部分の用途
''' </summary>
Public Class 計画書_第五面_非住宅部分の用途
    ''' <summary> 区分1 </summary>
    Public Property 区分1 As String = String.Empty
    ''' <summary> 概要1 </summary>
    Public Property 概要1 As String = String.Empty
    ''' <summary> 区分2 </summary>
    Public Property 区分2 As String = String.Empty
    ''' <summary> 概要2 </summary>
    Public Property 概要2 As String = String.Empty
    ''' <summary> 区分3 </summary>
    Public Property 区分3 As String = String.Empty
    ''' <summary> 概要3 </summary>
    Public Property 概要3 As String = String.Empty
    ''' <summary> 区分4 </summary>
    Public Property 区分4 As String = String.Empty
    ''' <summary> 概要4 </summary>
    Public Property 概要4 As String = String.Empty
    ''' <summary> 区分5 </summary>
    Public Property 区分5 As String = String.Empty
    ''' <summary> 概要5 </summary>
    Public Property 概要5 As String = String.Empty
End Class

''' <summary>  
''' 第五面非住宅部分の床面積
''' </summary>
Public Class 計画書_第五面_非住宅部分の床面積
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
''' 第五面基準省令附則第3条の適用の有無 
''' </summary>
Public Class 計画書_第五面_基準省令附則第3条の適用の有無
    ''' <summary> 適用の有無 </summary>
    Public Property 適用の有無 As String = String.Empty

    ''' <summary> 竣工年月日 </summary>
    Public Property 竣工年月日 As Date?
End Class

''' <summary> 
''' 第五面非住宅部分のエネルギー消費性能 
''' </summary>
Public Class 計画書_第五面_非住宅部分のエネルギー消費性能
    ''' <summary> 一次エネルギー消費量に関する事項 </summary>
    Public Property 一次エネルギー消費量に関する事項 As New 計画書_第五面_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項

    ''' <summary>
    ''' Lets data in the older flat layout still load by forwarding into the nested 一次エネルギー消費量に関する事項
    ''' object. With no getter, nothing can be read back under this name, so the nested object holds
    ''' the only copy.
    ''' </summary>
    <Obsolete("バージョン1.0.0.7 以前の旧項目")>
    <ExcludeInputCheck>
    Public WriteOnly Property 非住宅部分のエネルギー消費性能 As String
        Set(value As String)
            ' The selection is copied unchanged, unlike the residential side, which translates
            ' codes. A Nothing here replaces the String.Empty default with Nothing.
            _一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = value
        End Set
    End Property

    <Obsolete("バージョン1.0.0.7 以前の旧項目")>
    <ExcludeInputCheck>
    Public WriteOnly Property 基準一次エネルギー消費量 As Decimal?
        Set(value As Decimal?)
            ' Writes the auto-property's backing field directly. If 一次エネルギー消費量に関する事項 is later
            ' given a new object, everything these setters forwarded is lost, so that object must
            ' be assigned before them or not at all.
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
            _一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果 = value
        End Set
    End Property
End Class

''' <summary> 
''' 第五面非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項 
''' </summary>
Public Class 計画書_第五面_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項
    ''' <summary> 一次エネルギー消費量に関する事項_選択 </summary>
    Public Property 一次エネルギー消費量に関する事項_選択 As String = String.Empty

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
