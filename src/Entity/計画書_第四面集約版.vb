Namespace Entity
''' <summary>
''' 第四面 (建築物のエネルギー消費性能に関する事項、集約版)
''' </summary>
Public Class 計画書_第四面集約版
    ''' <summary> 非住宅部分の用途 </summary>
    Public Property 非住宅部分の用途 As New 計画書_第五面_非住宅部分の用途
    ''' <summary> 建築物の住戸の数 </summary>
    Public Property 建築物の住戸の数 As Integer?
    ''' <summary> 建築物の床面積 </summary>
    Public Property 建築物の床面積 As New 計画書_第四面集約版_建築物の床面積
    ''' <summary> 建築物のエネルギー消費性能 </summary>
    Public Property 建築物のエネルギー消費性能 As New 計画書_第四面集約版_建築物のエネルギー消費性能
    ''' <summary> 備考 </summary>
    Public Property 備考 As New 計画書_第四面集約版_備考
End Class

''' <summary>
''' 第四面 建築物の床面積
''' </summary>
Public Class 計画書_第四面集約版_建築物の床面積
    ''' <summary> 新築_床面積 </summary>
    Public Property 新築_床面積 As Decimal?
    ''' <summary> 新築_開放部分を除いた部分の床面積 </summary>
    Public Property 新築_開放部分を除いた部分の床面積 As Decimal?
    ''' <summary> 新築_開放部分及び共用部分を除いた部分の床面積 </summary>
    Public Property 新築_開放部分及び共用部分を除いた部分の床面積 As Decimal?
    ''' <summary> 増築_全体_床面積 </summary>
    Public Property 増築_全体_床面積 As Decimal?
    ''' <summary> 増築_全体_開放部分を除いた部分の床面積 </summary>
    Public Property 増築_全体_開放部分を除いた部分の床面積 As Decimal?
    ''' <summary> 増築_全体_開放部分及び共用部分を除いた部分の床面積 </summary>
    Public Property 増築_全体_開放部分及び共用部分を除いた部分の床面積 As Decimal?
    ''' <summary> 増築_増築部分_床面積 </summary>
    Public Property 増築_増築部分_床面積 As Decimal?
    ''' <summary> 増築_増築部分_開放部分を除いた部分の床面積 </summary>
    Public Property 増築_増築部分_開放部分を除いた部分の床面積 As Decimal?
    ''' <summary> 増築_増築部分_開放部分及び共用部分を除いた部分の床面積 </summary>
    Public Property 増築_増築部分_開放部分及び共用部分を除いた部分の床面積 As Decimal?
    ''' <summary> 改築_全体_床面積 </summary>
    Public Property 改築_全体_床面積 As Decimal?
    ''' <summary> 改築_全体_開放部分を除いた部分の床面積 </summary>
    Public Property 改築_全体_開放部分を除いた部分の床面積 As Decimal?
    ''' <summary> 改築_全体_開放部分及び共用部分を除いた部分の床面積 </summary>
    Public Property 改築_全体_開放部分及び共用部分を除いた部分の床面積 As Decimal?
    ''' <summary> 改築_改築部分_床面積 </summary>
    Public Property 改築_改築部分_床面積 As Decimal?
    ''' <summary> 改築_改築部分_開放部分を除いた部分の床面積 </summary>
    Public Property 改築_改築部分_開放部分を除いた部分の床面積 As Decimal?
    ''' <summary> 改築_改築部分_開放部分及び共用部分を除いた部分の床面積 </summary>
    Public Property 改築_改築部分_開放部分及び共用部分を除いた部分の床面積 As Decimal?
End Class

''' <summary>
''' 第四面 建築物のエネルギー消費性能
''' </summary>
Public Class 計画書_第四面集約版_建築物のエネルギー消費性能
    ''' <summary> 建築物の用途 ("1":非住宅建築物, "2":複合建築物, "3":一戸建ての住宅, "4":共同住宅等) </summary>
    Public Property 建築物の用途 As String = String.Empty
    ''' <summary> 非住宅部分 </summary>
    Public Property 非住宅部分 As New 計画書_第四面集約版_非住宅部分
    ''' <summary> 住宅部分 外壁、窓等を通しての熱の損失の防止に関する事項 </summary>
    Public Property 住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項 As New 計画書_第四面集約版_住宅部分_外壁
    ''' <summary> 住宅部分 一次エネルギー消費量に関する事項 </summary>
    Public Property 住宅部分_一次エネルギー消費量に関する事項 As New 計画書_第四面集約版_住宅部分_一次
    ''' <summary> 一次エネルギー消費量集計表 </summary>
    Public Property 一次エネルギー消費量 As New 計画書_第四面集約版_一次エネルギー消費量
    ''' <summary> 外皮性能集計表 </summary>
    Public Property 外皮性能 As New 計画書_第四面集約版_外皮性能
End Class

''' <summary>
''' 第四面 非住宅部分
''' </summary>
Public Class 計画書_第四面集約版_非住宅部分
    ''' <summary> 適用した基準 </summary>
    Public Property 適用した基準 As String = String.Empty
    ''' <summary> モデル建物法 </summary>
    Public Property モデル建物法 As String = String.Empty
    ''' <summary> 国土交通大臣が認める方法及びその結果 </summary>
    Public Property 国土交通大臣が認める方法及びその結果 As String = String.Empty
End Class

''' <summary>
''' 第四面 住宅部分 外壁、窓等を通しての熱の損失の防止に関する事項
''' </summary>
Public Class 計画書_第四面集約版_住宅部分_外壁
    ''' <summary> 適用した基準 </summary>
    Public Property 適用した基準 As String = String.Empty
    ''' <summary> 国土交通大臣が認める方法及びその結果 </summary>
    Public Property 国土交通大臣が認める方法及びその結果 As String = String.Empty
End Class

''' <summary>
''' 第四面 住宅部分 一次エネルギー消費量に関する事項
''' </summary>
Public Class 計画書_第四面集約版_住宅部分_一次
    ''' <summary> 適用した基準 </summary>
    Public Property 適用した基準 As String = String.Empty
    ''' <summary> 基準省令第4条第3項に掲げる数値の区分等 </summary>
    Public Property 基準省令第4条第3項に掲げる数値の区分等 As String = String.Empty
    ''' <summary> 国土交通大臣が認める方法及びその結果 </summary>
    Public Property 国土交通大臣が認める方法及びその結果 As String = String.Empty
End Class

''' <summary>
''' 第四面 一次エネルギー消費量集計表
''' </summary>
Public Class 計画書_第四面集約版_一次エネルギー消費量
    ''' <summary> 住戸部分_設計一次エネルギー消費量 </summary>
    Public Property 住戸部分_設計一次エネルギー消費量 As Decimal?
    ''' <summary> 住戸部分_基準一次エネルギー消費量 </summary>
    Public Property 住戸部分_基準一次エネルギー消費量 As Decimal?
    ''' <summary> 住戸部分_BEI </summary>
    Public Property 住戸部分_BEI As Decimal?
    ''' <summary> 住戸部分合計_設計一次エネルギー消費量 </summary>
    Public Property 住戸部分合計_設計一次エネルギー消費量 As Decimal?
    ''' <summary> 住戸部分合計_基準一次エネルギー消費量 </summary>
    Public Property 住戸部分合計_基準一次エネルギー消費量 As Decimal?
    ''' <summary> 住戸部分合計_BEI </summary>
    Public Property 住戸部分合計_BEI As Decimal?
    ''' <summary> 住宅共用部_設計一次エネルギー消費量 </summary>
    Public Property 住宅共用部_設計一次エネルギー消費量 As Decimal?
    ''' <summary> 住宅共用部_基準一次エネルギー消費量 </summary>
    Public Property 住宅共用部_基準一次エネルギー消費量 As Decimal?
    ''' <summary> 非住宅部分_設計一次エネルギー消費量 </summary>
    Public Property 非住宅部分_設計一次エネルギー消費量 As Decimal?
    ''' <summary> 非住宅部分_基準一次エネルギー消費量 </summary>
    Public Property 非住宅部分_基準一次エネルギー消費量 As Decimal?
    ''' <summary> 非住宅部分_BEI </summary>
    Public Property 非住宅部分_BEI As Decimal?
    ''' <summary> 非住宅部分_BEI_基準値 </summary>
    Public Property 非住宅部分_BEI_基準値 As Decimal?
    ''' <summary> 合計_設計一次エネルギー消費量 </summary>
    Public Property 合計_設計一次エネルギー消費量 As Decimal?
    ''' <summary> 合計_基準一次エネルギー消費量 </summary>
    Public Property 合計_基準一次エネルギー消費量 As Decimal?
End Class

''' <summary>
''' 第四面 外皮性能集計表
''' </summary>
Public Class 計画書_第四面集約版_外皮性能
    ''' <summary> 外皮基準値_UA </summary>
    Public Property 外皮基準値_UA As Decimal?
    ''' <summary> 外皮基準値_HAC </summary>
    Public Property 外皮基準値_HAC As Decimal?
    ''' <summary> 外皮設計値_一戸建ての住宅_UA </summary>
    Public Property 外皮設計値_一戸建ての住宅_UA As Decimal?
    ''' <summary> 外皮設計値_一戸建ての住宅_HAC </summary>
    Public Property 外皮設計値_一戸建ての住宅_HAC As Decimal?
    ''' <summary> 外皮設計値_共同住宅等_UA_1 </summary>
    Public Property 外皮設計値_共同住宅等_UA_1 As Decimal?
    ''' <summary> 外皮設計値_共同住宅等_UA_2 </summary>
    Public Property 外皮設計値_共同住宅等_UA_2 As Decimal?
    ''' <summary> 外皮設計値_共同住宅等_HAC_1 </summary>
    Public Property 外皮設計値_共同住宅等_HAC_1 As Decimal?
    ''' <summary> 外皮設計値_共同住宅等_HAC_2 </summary>
    Public Property 外皮設計値_共同住宅等_HAC_2 As Decimal?
End Class

''' <summary>
''' 第四面 備考
''' </summary>
Public Class 計画書_第四面集約版_備考
    ''' <summary> 複合建築物における非住宅部分の床面積 </summary>
    Public Property 複合建築物における非住宅部分の床面積 As Decimal?
    ''' <summary> 上記床面積から開放部分を除いた床面積 </summary>
    Public Property 上記床面積から開放部分を除いた床面積 As Decimal?
    ''' <summary> 備考 </summary>
    Public Property 備考 As String = String.Empty
End Class
End Namespace
