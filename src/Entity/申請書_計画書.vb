' Implements the 申請書 interface for a plan application by combining three parts: basic information,
' the plan pages and a letter of authority. The interface getters hold no data of their own. Each
' one reads through to 基本情報 for IDs, codes and dates, or to a page of 計画書 for the date, names and
' location. The constructor creates all three parts, so the getters work on a new instance.
' Assigning Nothing to 基本情報 or 計画書 makes the getters that read through them throw
' NullReferenceException. The integer constants copy the GlobalConst enum values for comparison
' against 判定区分 and 申請書種別.
Imports JALMETRO.Entity

Namespace Entity
Public Class 申請書_計画書
    Implements 申請書

    ''' <summary>判定区分・申請書種別の値 (GlobalConst.判定区分 / GlobalConst.申請書種別)</summary>
    Public Const 判定区分_計画書 As Integer = GlobalConst.判定区分.通常
    Public Const 判定区分_通知書 As Integer = GlobalConst.判定区分.計画通知
    Public Const 申請書種別_計画書 As Integer = GlobalConst.申請書種別.計画書
    Public Const 申請書種別_変更計画書 As Integer = GlobalConst.申請書種別.変更計画書
    Public Const 申請書種別_軽微変更該当証明申請書 As Integer = GlobalConst.申請書種別.軽微変更該当証明申請書

    Public Sub New()
        _基本情報 = New 申請書_基本情報
        _計画書 = New 計画書
        _委任状 = New 委任状
    End Sub

    Private _基本情報 As 申請書_基本情報
    Public Property 基本情報() As 申請書_基本情報 Implements 申請書.基本情報
        Get
            Return _基本情報
        End Get
        Set(ByVal value As 申請書_基本情報)
            _基本情報 = value
        End Set
    End Property

    Private _計画書 As 計画書
    Public Property 計画書() As 計画書
        Get
            Return _計画書
        End Get
        Set(ByVal value As 計画書)
            _計画書 = value
        End Set
    End Property

    ''' <summary>
    ''' Protected, and 申請日 below is Overridable, so a derived class can supply its own letter of
    ''' authority and application date.
    ''' </summary>
    Protected _委任状 As 委任状
    Public Property 委任状() As 委任状 Implements 申請書.委任状
        Get
            Return _委任状
        End Get
        Set(ByVal value As 委任状)
            _委任状 = value
        End Set
    End Property

    Public ReadOnly Property 物件ID As String Implements 申請書.物件ID
        Get
            Return _基本情報.物件ID
        End Get
    End Property

    Public ReadOnly Property 物件名 As String Implements 申請書.物件名
        Get
            Return _基本情報.物件名
        End Get
    End Property

    Public ReadOnly Property 申請書ID As String Implements 申請書.申請書ID
        Get
            Return _基本情報.申請書ID
        End Get
    End Property

    Public ReadOnly Property 判定区分 As Nullable(Of Integer) Implements 申請書.判定区分
        Get
            Return _基本情報.判定区分
        End Get
    End Property

    Public ReadOnly Property 申請書種別 As Nullable(Of Integer) Implements 申請書.申請書種別
        Get
            Return _基本情報.申請書種別
        End Get
    End Property

    Public ReadOnly Property 申請書種別名 As String Implements 申請書.申請書種別名
        Get
            Return _基本情報.申請書種別名
        End Get
    End Property

    ''' <summary>
    ''' Taken from the first page (申請書_表紙) of the plan document.
    ''' </summary>
    Public Overridable ReadOnly Property 申請日 As Nullable(Of Date) Implements 申請書.申請日
        Get
            Return _計画書.第一面.申請日
        End Get
    End Property

    ''' <summary>
    ''' Only the owner's personal name is returned; the company name is not included.
    ''' </summary>
    Public ReadOnly Property 建築主名 As String Implements 申請書.建築主名
        Get
            Return _計画書.第二面.建築主.氏名
        End Get
    End Property

    Public ReadOnly Property 代理者名 As String Implements 申請書.代理者名
        Get
            Return _計画書.第二面.代理者.氏名
        End Get
    End Property

    Public ReadOnly Property 設計者名 As String Implements 申請書.設計者名
        Get
            Return _計画書.第二面.設計者.氏名
        End Get
    End Property

    Public ReadOnly Property 地名地番_都道府県 As String Implements 申請書.地名地番_都道府県
        Get
            ' The four 地名地番 getters read the location parts from the third page of the plan
            ' document.
            Return _計画書.第三面.地名地番.都道府県
        End Get
    End Property

    Public ReadOnly Property 地名地番_市区郡 As String Implements 申請書.地名地番_市区郡
        Get
            Return _計画書.第三面.地名地番.市区郡
        End Get
    End Property

    Public ReadOnly Property 地名地番_区町村 As String Implements 申請書.地名地番_区町村
        Get
            Return _計画書.第三面.地名地番.区町村
        End Get
    End Property

    Public ReadOnly Property 地名地番_番地 As String Implements 申請書.地名地番_番地
        Get
            Return _計画書.第三面.地名地番.番地
        End Get
    End Property

    ''' <summary>
    ''' This application type has no remarks, so the value is always String.Empty.
    ''' </summary>
    Public ReadOnly Property 備考 As String Implements 申請書.備考
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property 作成日 As Nullable(Of Date) Implements 申請書.作成日
        Get
            Return _基本情報.作成日
        End Get
    End Property

    Public ReadOnly Property 更新日 As Nullable(Of Date) Implements 申請書.更新日
        Get
            Return _基本情報.更新日
        End Get
    End Property

End Class
End Namespace
