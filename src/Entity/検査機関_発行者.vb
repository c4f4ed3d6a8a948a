Namespace Entity
Public Class 検査機関_発行者
    Public Property IsDefault As Boolean
    Public Property 就任日 As Date?
    Public Property 退任日 As Date?
    Public Property 役職 As String
    Public Property 姓 As String
    Public Property 名 As String

    Public ReadOnly Property 発行者名 As String
        Get
            ' Joins title, surname and given name with full-width spaces, two after the title and
            ' one between names; Nothing parts print empty.
            Return String.Format("{0}　　{1}　{2}", 役職, 姓, 名)
        End Get
    End Property
End Class
End Namespace
