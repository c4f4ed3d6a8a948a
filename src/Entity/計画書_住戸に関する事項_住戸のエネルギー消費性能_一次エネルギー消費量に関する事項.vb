' Holds a unit's primary energy consumption entries: a calculation or specification string and
' four nullable Decimals, named design, standard and other consumption and BEI. The string starts
' as String.Empty. Each number is Nothing until set, which lets IsEmpty on the owning unit tell a
' blank entry from 0. The class is Serializable so it can be serialized inside its owning unit.
Namespace Entity
<Serializable()> _
Public Class 計画書_住戸に関する事項_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項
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

    ''' <summary>
    ''' Decimal avoids binary rounding of the entered figures, and Nothing means no value has been
    ''' entered.
    ''' </summary>
    Private _設計一次エネルギー消費量 As Nullable(Of Decimal)
    Public Property 設計一次エネルギー消費量() As Nullable(Of Decimal)
        Get
            Return _設計一次エネルギー消費量
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            _設計一次エネルギー消費量 = value
        End Set
    End Property

    Private _基準一次エネルギー消費量 As Nullable(Of Decimal)
    Public Property 基準一次エネルギー消費量() As Nullable(Of Decimal)
        Get
            Return _基準一次エネルギー消費量
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            _基準一次エネルギー消費量 = value
        End Set
    End Property

    Private _その他一次エネルギー消費量 As Nullable(Of Decimal)
    Public Property その他一次エネルギー消費量() As Nullable(Of Decimal)
        Get
            Return _その他一次エネルギー消費量
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            _その他一次エネルギー消費量 = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as entered. The class does not compute it from the other three consumption values.
    ''' </summary>
    Private _BEI As Nullable(Of Decimal)
    Public Property BEI() As Nullable(Of Decimal)
        Get
            Return _BEI
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            _BEI = value
        End Set
    End Property

End Class
End Namespace
