' Holds a unit's heat-loss entries: a calculation or specification string, starting as
' String.Empty, and two nullable Decimal values, UA and HAC. Nothing marks a value that was not
' entered. The class is Serializable so it can be serialized inside its owning unit.
Namespace Entity
<Serializable()> _
Public Class 計画書_住戸に関する事項_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項
    Public Sub New()
    End Sub

    Private _計算_仕様 As String = String.Empty
    Public Property 計算_仕様() As String
        Get
            Return _計算_仕様
        End Get
        Set(ByVal value As String)
            _計算_仕様 = value
        End Set
    End Property

    Private _外皮設計値_UA As Nullable(Of Decimal)
    Public Property 外皮設計値_UA() As Nullable(Of Decimal)
        Get
            Return _外皮設計値_UA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            _外皮設計値_UA = value
        End Set
    End Property


    Private _外皮設計値_HAC As Nullable(Of Decimal)
    Public Property 外皮設計値_HAC() As Nullable(Of Decimal)
        Get
            Return _外皮設計値_HAC
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            _外皮設計値_HAC = value
        End Set
    End Property
End Class
End Namespace
