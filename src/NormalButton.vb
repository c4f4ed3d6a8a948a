''' <summary>標準ボタン</summary>
''' <remarks></remarks>
Public Class NormalButton
    Inherits Button

End Class
