''' <summary>
''' Phone number text box with the IME disabled and a 20-character limit.
''' </summary>
Public Class TelNumberTextBox
    Inherits NormalTextBox

    Public Sub New()
        InitializeComponent()

        Me.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MaxLength = 20
    End Sub

End Class
