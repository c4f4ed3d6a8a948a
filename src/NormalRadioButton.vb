''' <summary>
''' RadioButton that unchecks itself when Delete is released and CancelEnable is True, so a group
''' can return to having no selection; CancelEnable defaults to False, and errors in the handler go
''' to ErrorCatch.OnError.
''' </summary>
Public Class NormalRadioButton
    Inherits System.Windows.Forms.RadioButton

#Region "プロパティ指定"
    Public Property CancelEnable() As Boolean = False


#End Region


    Public Sub New()
        MyBase.New()

    End Sub

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'NormalRadioButton
        '
        Me.ResumeLayout(False)

    End Sub


    Private Sub NormalRadioButton_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Try
            If Me.CancelEnable = True AndAlso e.KeyCode = Keys.Delete Then
                Me.Checked = False
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)

        End Try

    End Sub


End Class
