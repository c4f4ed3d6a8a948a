''' <summary>日付型ピッカー</summary>
''' <remarks>チェック無（null）の場合、ピッカー横にチェックボックスが表示される
''' チェック無（null)の場合、Value値には★DBNull.Valueを返す</remarks>
Public Class NormalDateTimePicker
    Inherits System.Windows.Forms.DateTimePicker

    ''' <summary>値保持プロパティ 
    ''' </summary>
    ''' <value>値 (チェック無の場合に代入された場合はDBNull)</value>
    Public Overloads Property Value() As Object
        Get
            ' When the checkbox is unchecked the getter hides the picker's date and returns
            ' DBNull.Value, so callers must handle DBNull as well as Date.
            If Me.Checked = True Then
                Return MyBase.Value

            Else
                ' チェックOFFの時、nullを返す
                Return DBNull.Value

            End If


        End Get
        Set(ByVal value As Object)
            Try

                ' DBNull only unchecks the box and leaves the stored date untouched; any other
                ' value is converted with Convert.ToDateTime and checks the box.
                If Convert.IsDBNull(value) Then
                    Me.Checked = False

                Else
                    MyBase.Value = Convert.ToDateTime(value)
                    Me.Checked = True

                End If
            Catch ex As Exception
                ' The same conversion is attempted again here outside any Try, so an exception
                ' from it reaches the caller.
                MyBase.Value = Convert.ToDateTime(value)
                Me.Checked = True

            End Try


        End Set

    End Property


    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            MyBase.OnKeyDown(e)
            ' Delete toggles Checked after the base handler has run, so it clears a value or
            ' brings the hidden date back.
            If e.KeyCode = Keys.Delete Then
                If Me.Checked = True Then
                    Me.Checked = False

                Else
                    Me.Checked = True

                End If
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)

        End Try

    End Sub


End Class
