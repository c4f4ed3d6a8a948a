' Describes one dwelling unit on the fifth page of the plan document: type name, unit number,
' floor, private floor area, a deletion flag, and a nested energy-performance record. The class is
' marked Serializable, and its nested energy types are marked too, so the whole unit can be
' serialized. IsEmpty follows the nested record into both of its sections, so it depends on the
' constructor creating that record.
Namespace Entity
<Serializable()> _
Public Class 計画書_住戸に関する事項
    Implements IIndexable

    Public Sub New()
        ' Created here because IsEmpty reads through this object without a null check. Assigning
        ' Nothing through the setter would make IsEmpty throw.
        _住戸のエネルギー消費性能 = New 計画書_住戸に関する事項_住戸のエネルギー消費性能
    End Sub

    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号

    Private _タイプ名 As String = String.Empty
    Public Property タイプ名() As String
        Get
            Return _タイプ名
        End Get
        Set(ByVal value As String)
            _タイプ名 = value
        End Set
    End Property

    Private _住戸の番号 As String = String.Empty
    Public Property 住戸の番号() As String
        Get
            Return _住戸の番号
        End Get
        Set(ByVal value As String)
            _住戸の番号 = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable numbers use Nothing to mean "not entered", which IsEmpty relies on. A value of 0
    ''' counts as entered.
    ''' </summary>
    Private _住戸の存する階 As Nullable(Of Integer)
    Public Property 住戸の存する階() As Nullable(Of Integer)
        Get
            Return _住戸の存する階
        End Get
        Set(ByVal value As Nullable(Of Integer))
            _住戸の存する階 = value
        End Set
    End Property

    Private _専用部分の床面積 As Nullable(Of Decimal)
    Public Property 専用部分の床面積() As Nullable(Of Decimal)
        Get
            Return _専用部分の床面積
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            _専用部分の床面積 = value
        End Set
    End Property

    Private _住戸のエネルギー消費性能 As 計画書_住戸に関する事項_住戸のエネルギー消費性能
    Public Property 住戸のエネルギー消費性能() As 計画書_住戸に関する事項_住戸のエネルギー消費性能
        Get
            Return _住戸のエネルギー消費性能
        End Get
        Set(ByVal value As 計画書_住戸に関する事項_住戸のエネルギー消費性能)
            _住戸のエネルギー消費性能 = value
        End Set
    End Property

    ''' <summary>
    ''' A three-state flag: Nothing, True or False. IsEmpty does not consider it.
    ''' </summary>
    Private _削除フラグ As Nullable(Of Boolean)
    Public Property 削除フラグ() As Nullable(Of Boolean)
        Get
            Return _削除フラグ
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            _削除フラグ = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True only when all twelve input values are unset. These are the four unit fields,
    ''' three heat-loss values and five primary-energy values, with strings checked for Nothing or
    ''' empty and numbers for Nothing. 番号 and 削除フラグ are ignored. For example, a unit whose only
    ''' value is a BEI of 0 is not empty.
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        Return _
            (
                String.IsNullOrEmpty(タイプ名) AndAlso _
                String.IsNullOrEmpty(住戸の番号) AndAlso _
                住戸の存する階 Is Nothing AndAlso _
                専用部分の床面積 Is Nothing AndAlso _
                String.IsNullOrEmpty(住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.計算_仕様) AndAlso _
                住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_UA Is Nothing AndAlso _
                住戸のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外皮設計値_HAC Is Nothing AndAlso _
                String.IsNullOrEmpty(住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.計算_仕様) AndAlso _
                住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量 Is Nothing AndAlso _
                住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量 Is Nothing AndAlso _
                住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.その他一次エネルギー消費量 Is Nothing AndAlso _
                住戸のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI Is Nothing)

    End Function
End Class
End Namespace
