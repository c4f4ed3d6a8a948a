' Holds one agent or designer entry: qualification, architect office registration, office address,
' phone number and the design documents prepared. All text fields start as String.Empty, and there
' is a nullable index number from IIndexable. IsEmpty reports whether every text field is Nothing
' or empty, and it ignores the index number. 会社名 has no field of its own; it is a second name for
' the office name, so both properties read and write one value.
Namespace Entity
''' <summary> 代理者・設計者 </summary>
Public Class 代理者_設計者
    Implements IIndexable
    ' 番号
    Private _番号 As Integer?
    ''' <summary>
    ''' Nothing until assigned, and IsEmpty never looks at it, so an entry that has a number but no
    ''' text still counts as empty.
    ''' </summary>
    Public Property 番号() As Integer? Implements IIndexable.番号
        Get
            Return _番号
        End Get
        Set(ByVal value As Integer?)
            _番号 = value
        End Set
    End Property
    ' 資格_種別
    Private _資格_種別 As String = String.Empty
    Public Property 資格_種別() As String
        Get
            Return _資格_種別
        End Get
        Set(ByVal value As String)
            ' The setters here store Nothing as given, which replaces the String.Empty default;
            ' IsEmpty treats Nothing and empty the same way.
            _資格_種別 = value
        End Set
    End Property
    ' 資格_登録先
    Private _資格_登録先 As String = String.Empty
    Public Property 資格_登録先() As String
        Get
            Return _資格_登録先
        End Get
        Set(ByVal value As String)
            _資格_登録先 = value
        End Set
    End Property
    ' 資格_登録番号
    Private _資格_登録番号 As String = String.Empty
    Public Property 資格_登録番号() As String
        Get
            Return _資格_登録番号
        End Get
        Set(ByVal value As String)
            _資格_登録番号 = value
        End Set
    End Property
    ' 氏名
    Private _氏名 As String = String.Empty
    Public Property 氏名() As String
        Get
            Return _氏名
        End Get
        Set(ByVal value As String)
            _氏名 = value
        End Set
    End Property
    ' 建築士事務所名_種別
    Private _建築士事務所名_種別 As String = String.Empty
    Public Property 建築士事務所名_種別() As String
        Get
            Return _建築士事務所名_種別
        End Get
        Set(ByVal value As String)
            _建築士事務所名_種別 = value
        End Set
    End Property
    ' 建築士事務所名_登録先
    Private _建築士事務所名_登録先 As String = String.Empty
    Public Property 建築士事務所名_登録先() As String
        Get
            Return _建築士事務所名_登録先
        End Get
        Set(ByVal value As String)
            _建築士事務所名_登録先 = value
        End Set
    End Property
    ' 建築士事務所名_登録番号
    Private _建築士事務所名_登録番号 As String = String.Empty
    Public Property 建築士事務所名_登録番号() As String
        Get
            Return _建築士事務所名_登録番号
        End Get
        Set(ByVal value As String)
            _建築士事務所名_登録番号 = value
        End Set
    End Property
    ' 建築士事務所名_事務所名
    Private _建築士事務所名_事務所名 As String = String.Empty
    ''' <summary>
    ''' 会社名 below reads and writes this same backing field.
    ''' </summary>
    Public Property 建築士事務所名_事務所名() As String
        Get
            Return _建築士事務所名_事務所名
        End Get
        Set(ByVal value As String)
            _建築士事務所名_事務所名 = value
        End Set
    End Property
    ' 会社名
    Public Property 会社名() As String
        Get
            ' Returns the office-name field, so 会社名 and 建築士事務所名_事務所名 always return the same text.
            Return _建築士事務所名_事務所名
        End Get
        Set(ByVal value As String)
            ' Writing here also overwrites 建築士事務所名_事務所名. For example, setting 会社名 to a value and
            ' then reading 建築士事務所名_事務所名 returns that same value.
            _建築士事務所名_事務所名 = value
        End Set
    End Property
    ' 郵便番号
    Private _郵便番号 As String = String.Empty
    Public Property 郵便番号() As String
        Get
            Return _郵便番号
        End Get
        Set(ByVal value As String)
            _郵便番号 = value
        End Set
    End Property
    ' 所在地_都道府県
    Private _所在地_都道府県 As String = String.Empty
    Public Property 所在地_都道府県() As String
        Get
            Return _所在地_都道府県
        End Get
        Set(ByVal value As String)
            _所在地_都道府県 = value
        End Set
    End Property
    ' 所在地_市区郡
    Private _所在地_市区郡 As String = String.Empty
    Public Property 所在地_市区郡() As String
        Get
            Return _所在地_市区郡
        End Get
        Set(ByVal value As String)
            _所在地_市区郡 = value
        End Set
    End Property
    ' 所在地_区町村
    Private _所在地_区町村 As String = String.Empty
    Public Property 所在地_区町村() As String
        Get
            Return _所在地_区町村
        End Get
        Set(ByVal value As String)
            _所在地_区町村 = value
        End Set
    End Property
    ' 所在地_番地
    Private _所在地_番地 As String = String.Empty
    Public Property 所在地_番地() As String
        Get
            Return _所在地_番地
        End Get
        Set(ByVal value As String)
            _所在地_番地 = value
        End Set
    End Property
    ' 電話番号
    Private _電話番号 As String = String.Empty
    Public Property 電話番号() As String
        Get
            Return _電話番号
        End Get
        Set(ByVal value As String)
            _電話番号 = value
        End Set
    End Property
    ' 作成した設計図書
    Private _作成した設計図書 As String = String.Empty
    Public Property 作成した設計図書() As String
        Get
            Return _作成した設計図書
        End Get
        Set(ByVal value As String)
            _作成した設計図書 = value
        End Set
    End Property

    ''' <summary> 空かどうか </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' True only when all fifteen text properties are Nothing or empty; a single space counts
        ' as content. 会社名 reads the office-name field, so the 建築士事務所名_事務所名 check covers it. The
        ' AndAlso chain stops at the first field that is filled.
        Return (String.IsNullOrEmpty(Me.氏名) AndAlso String.IsNullOrEmpty(Me.資格_種別) AndAlso String.IsNullOrEmpty(Me.資格_登録先) AndAlso String.IsNullOrEmpty(Me.資格_登録番号) AndAlso _
                String.IsNullOrEmpty(Me.建築士事務所名_種別) AndAlso String.IsNullOrEmpty(Me.建築士事務所名_登録先) AndAlso String.IsNullOrEmpty(Me.建築士事務所名_登録番号) AndAlso String.IsNullOrEmpty(Me.建築士事務所名_事務所名) AndAlso _
                String.IsNullOrEmpty(Me.郵便番号) AndAlso String.IsNullOrEmpty(Me.所在地_都道府県) AndAlso String.IsNullOrEmpty(Me.所在地_市区郡) AndAlso String.IsNullOrEmpty(Me.所在地_区町村) AndAlso String.IsNullOrEmpty(Me.所在地_番地) AndAlso String.IsNullOrEmpty(Me.電話番号) AndAlso _
                String.IsNullOrEmpty(Me.作成した設計図書))
    End Function
End Class
End Namespace
