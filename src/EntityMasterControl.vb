' Base user control for editing one entity type T. Its read and write methods return Nothing or do
' nothing here, so subclasses override them to move values between T, or lists of T, and their
' controls.
Public Partial Class EntityMasterControl(Of T As {Entity.IIndexable, New})
    Inherits MasterUserControl

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Overridable Function GetValues() As T
        Return Nothing
    End Function

    Public Overridable Function GetValuesList(ByVal bybal As System.Collections.Generic.List(Of T)) As System.Collections.Generic.List(Of T)
        Return Nothing
    End Function

    Public Overridable Sub SetValues(ByVal values As T)
    End Sub

    Public Overridable Sub SetValues(ByVal values As System.Collections.Generic.List(Of T))
    End Sub

End Class
