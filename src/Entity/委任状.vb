' Models a letter of delegation: the delegated tasks, the building name and site lot, the
' delegate, one main delegator and a list of further delegators. The constructor creates each
' nested object and an empty list, so callers can set sub-properties at once without null checks.
' Any setter can still replace them with Nothing later.
Namespace Entity
''' <summary> 委任状 </summary>
Public Class 委任状
    ' 委任する業務
    Private _委任する業務 As 委任状_委任する業務
    Public Property 委任する業務() As 委任状_委任する業務
        Get
            Return _委任する業務
        End Get
        Set(ByVal value As 委任状_委任する業務)
            _委任する業務 = value
        End Set
    End Property
    ' 建築物の名称
    Private _建築物の名称 As String = String.Empty
    Public Property 建築物の名称() As String
        Get
            Return _建築物の名称
        End Get
        Set(ByVal value As String)
            _建築物の名称 = value
        End Set
    End Property
    ' 敷地の地名地番
    Private _敷地の地名地番 As String = String.Empty
    Public Property 敷地の地名地番() As String
        Get
            Return _敷地の地名地番
        End Get
        Set(ByVal value As String)
            _敷地の地名地番 = value
        End Set
    End Property
    ' 委任先
    Private _委任先 As 委任状_委任先
    Public Property 委任先() As 委任状_委任先
        Get
            Return _委任先
        End Get
        Set(ByVal value As 委任状_委任先)
            _委任先 = value
        End Set
    End Property
    ' 委任者
    Private _委任者 As 委任状_委任者
    Public Property 委任者() As 委任状_委任者
        Get
            Return _委任者
        End Get
        Set(ByVal value As 委任状_委任者)
            _委任者 = value
        End Set
    End Property
    ' その他の委任者
    Private _その他の委任者 As List(Of 委任状_委任者)
    Public Property その他の委任者() As List(Of 委任状_委任者)
        Get
            Return _その他の委任者
        End Get
        Set(ByVal value As List(Of 委任状_委任者))
            _その他の委任者 = value
        End Set
    End Property

    Public Sub New()
        Me._委任する業務 = New 委任状_委任する業務()
        Me._委任先 = New 委任状_委任先()
        Me._委任者 = New 委任状_委任者()
        ' Starts as an empty list rather than Nothing, so code can Add further delegators or loop
        ' over them on a new instance.
        Me._その他の委任者 = New List(Of 委任状_委任者)
    End Sub
End Class
End Namespace
