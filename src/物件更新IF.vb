''' <summary>
''' Screens implementing this expose the property ID used for locking.
''' </summary>
Public Interface 物件更新IF

    ReadOnly Property 物件ID() As String

End Interface
