' Records which tasks are delegated, as three nullable flags plus free text that describes the
' other task.
Namespace Entity
''' <summary> 委任する業務 </summary>
Public Class 委任状_委任する業務
    ' 計画書に関する手続きその他業務全て
    Private _計画書に関する手続きその他業務全て As Boolean?
    ''' <summary>
    ''' Each flag is nullable, so Nothing is a separate state from False; check HasValue before
    ''' reading Value.
    ''' </summary>
    Public Property 計画書に関する手続きその他業務全て() As Boolean?
        Get
            Return _計画書に関する手続きその他業務全て
        End Get
        Set(ByVal value As Boolean?)
            _計画書に関する手続きその他業務全て = value
        End Set
    End Property
    ' 軽微変更該当証明申請業務
    Private _軽微変更該当証明申請業務 As Boolean?
    Public Property 軽微変更該当証明申請業務() As Boolean?
        Get
            Return _軽微変更該当証明申請業務
        End Get
        Set(ByVal value As Boolean?)
            _軽微変更該当証明申請業務 = value
        End Set
    End Property
    ' その他
    Private _その他 As Boolean?
    Public Property その他() As Boolean?
        Get
            Return _その他
        End Get
        Set(ByVal value As Boolean?)
            _その他 = value
        End Set
    End Property
    ' その他 業務内容
    Private _その他_業務内容 As String = String.Empty
    ''' <summary>
    ''' Kept apart from the その他 flag; nothing here clears this text when the flag is False or
    ''' Nothing.
    ''' </summary>
    Public Property その他_業務内容() As String
        Get
            Return _その他_業務内容
        End Get
        Set(ByVal value As String)
            _その他_業務内容 = value
        End Set
    End Property

End Class
End Namespace
