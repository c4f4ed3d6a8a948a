Namespace Entity
''' <summary> 入力チェックを除外する（入力値としての意味を持たない）コントロール用の属性 </summary>
Public Class ExcludeInputCheckAttribute
    Inherits Attribute

End Class
End Namespace
