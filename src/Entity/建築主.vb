' Holds one building owner's record: company and personal names with their readings, postal code,
' a four-part address and a phone number. Every text property starts as String.Empty, and 番号 is a
' nullable index number required by IIndexable.
Namespace Entity
Public Class 建築主
    Implements IIndexable

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The only member with no default. It stays Nothing until a caller assigns it.
    ''' </summary>
    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号
    Public Property 会社名のフリガナ() As String = String.Empty
    Public Property 氏名のフリガナ() As String = String.Empty
    Public Property 会社名() As String = String.Empty
    Public Property 氏名() As String = String.Empty
    Public Property 郵便番号() As String = String.Empty
    Public Property 住所_都道府県() As String = String.Empty
    Public Property 住所_市区郡() As String = String.Empty
    Public Property 住所_区町村() As String = String.Empty
    Public Property 住所_番地() As String = String.Empty
    Public Property 電話番号() As String = String.Empty
    ''' <summary>
    ''' Returns True only when all ten text properties are Nothing or empty. 番号 is not checked, so a
    ''' record that has only a number still counts as empty.
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        Return (
            String.IsNullOrEmpty(氏名) AndAlso _
            String.IsNullOrEmpty(会社名) AndAlso _
            String.IsNullOrEmpty(氏名のフリガナ) AndAlso _
            String.IsNullOrEmpty(会社名のフリガナ) AndAlso _
            String.IsNullOrEmpty(郵便番号) AndAlso _
            String.IsNullOrEmpty(住所_都道府県) AndAlso _
            String.IsNullOrEmpty(住所_市区郡) AndAlso _
            String.IsNullOrEmpty(住所_区町村) AndAlso _
            String.IsNullOrEmpty(住所_番地) AndAlso _
            String.IsNullOrEmpty(電話番号))
    End Function

End Class

End Namespace
