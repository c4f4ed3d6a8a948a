''' <summary>
''' CheckBox subclass that adds no members of its own.
''' </summary>
Public Class NormalCheckBox
    Inherits CheckBox

End Class
