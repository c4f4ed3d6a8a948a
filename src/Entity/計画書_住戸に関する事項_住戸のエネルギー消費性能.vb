' Holds a dwelling unit's energy performance as two sections: heat loss through walls and windows,
' and primary energy consumption. The constructor creates both, so chained reads such as those in
' 計画書_住戸に関する事項.IsEmpty work on a new instance. The class is Serializable so it can be serialized
' inside its owning unit.
Namespace Entity
<Serializable()> _
Public Class 計画書_住戸に関する事項_住戸のエネルギー消費性能
    Public Sub New()
        _外壁_窓等を通しての熱の損失の防止に関する事項 = New 計画書_住戸に関する事項_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
        _一次エネルギー消費量に関する事項 = New 計画書_住戸に関する事項_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項
    End Sub

    Private _外壁_窓等を通しての熱の損失の防止に関する事項 As 計画書_住戸に関する事項_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
    Public Property 外壁_窓等を通しての熱の損失の防止に関する事項() As 計画書_住戸に関する事項_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
        Get
            Return _外壁_窓等を通しての熱の損失の防止に関する事項
        End Get
        Set(ByVal value As 計画書_住戸に関する事項_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項)
            _外壁_窓等を通しての熱の損失の防止に関する事項 = value
        End Set
    End Property

    Private _一次エネルギー消費量に関する事項 As 計画書_住戸に関する事項_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項
    Public Property 一次エネルギー消費量に関する事項() As 計画書_住戸に関する事項_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項
        Get
            Return _一次エネルギー消費量に関する事項
        End Get
        Set(ByVal value As 計画書_住戸に関する事項_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項)
            _一次エネルギー消費量に関する事項 = value
        End Set
    End Property

End Class
End Namespace
