' Holds one applicant's address, company name and name, each defaulting to String.Empty, with a
' nullable index number. IsEmpty is True when all three text fields are Nothing or empty; 番号 is
' ignored.
Namespace Entity
Public Class 申請者
    Implements IIndexable

    Public Sub New()
    End Sub

    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号
    Public Property 住所() As String = String.Empty
    Public Property 会社名() As String = String.Empty
    Public Property 氏名() As String = String.Empty

    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        Return (String.IsNullOrEmpty(住所) AndAlso _
            String.IsNullOrEmpty(会社名) AndAlso _
            String.IsNullOrEmpty(氏名))
    End Function
End Class
End Namespace
