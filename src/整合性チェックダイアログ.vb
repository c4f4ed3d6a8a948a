' Shows a consistency check's error and warning text in two text boxes, filled through
' SetMessages, and closes on Escape.
Imports System.Text

Public Class 整合性チェックダイアログ

  Private Sub 整合性チェックダイアログ_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    Try
      ' Lets the form see Escape before the focused text box does, so the KeyDown handler can
      ' close it.
      KeyPreview = True

    Catch ex As Exception
      ErrorCatch.OnError(ex, True)
    End Try
  End Sub

  Private Sub 整合性チェックダイアログ_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
    If e.KeyData = Keys.Escape Then
      Me.Close()
    End If
  End Sub

  Public Sub SetMessages(ByVal errorMessages As StringBuilder, ByVal warningMessages As StringBuilder)

    ' Both boxes are cleared first, so a Nothing or empty builder leaves its box blank instead of
    ' keeping earlier text.
    Me.ErrorMessageTextBox.Text = String.Empty
    Me.WarningMessageTextBox.Text = String.Empty

    If Not errorMessages Is Nothing AndAlso errorMessages.Length > 0 Then
      Me.ErrorMessageTextBox.Text = errorMessages.ToString()
      Me.ErrorMessageTextBox.Focus()
      Me.ErrorMessageTextBox.Select(0, 0)
      Me.ErrorMessageTextBox.ScrollToCaret()
    End If

    ' When both kinds are present, the warning box takes focus last, and each box is scrolled to
    ' its top.
    If Not warningMessages Is Nothing AndAlso warningMessages.Length > 0 Then
      Me.WarningMessageTextBox.Text = warningMessages.ToString()
      Me.WarningMessageTextBox.Focus()
      Me.WarningMessageTextBox.Select(0, 0)
      Me.WarningMessageTextBox.ScrollToCaret()
    End If

  End Sub

End Class
