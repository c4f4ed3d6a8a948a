' Contract for entities that carry an optional number and can report being empty.
Namespace Entity
Public Interface IIndexable

    Property 番号() As System.Nullable(Of Integer)

    Function IsEmpty() As Boolean
End Interface
End Namespace
