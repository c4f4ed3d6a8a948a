''' <summary>上下移動イベントを加えたテキストボックス</summary>
''' <remarks></remarks>
Public Class MultilineTextBox
    Inherits NormalTextBox

    ''' <summary>
    ''' Caret line (1-based) recorded after the last key or drag step; later handlers compare it
    ''' with the current line to choose between RowsMoveUp and RowsMoveDown.
    ''' </summary>
    Private _RowsPosition As Integer
    ''' <summary>
    ''' True from mouse down until mouse up, so OnMouseMove only reports line changes while
    ''' dragging.
    ''' </summary>
    Private _MouseDragMove As Boolean

    ''' <summary>上行移動イベント</summary>
    Public Event RowsMoveUp(ByVal rowIndex As Integer)
    ''' <summary>下行移動イベント</summary>
    Public Event RowsMoveDown(ByVal rowIndex As Integer)
    ''' <summary>マウスホイール</summary>
    Public Event MultilineWheel(ByVal e As System.Windows.Forms.MouseEventArgs)


    Public Sub New()
        MyBase.New()
        Me.Multiline = True
        _RowsPosition = CurrentLine()
        _MouseDragMove = False
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Up
                    ' Up raises RowsMoveUp when the start line is above the stored line or the
                    ' selection spans several lines; the event carries the selection's first line.
                    If _RowsPosition > Me.CurrentLine OrElse EndCurrentLine() <> CurrentLine() Then
                        RaiseEvent RowsMoveUp(CurrentLine())
                    End If
                Case Keys.Down
                    If _RowsPosition < Me.CurrentLine OrElse EndCurrentLine() <> CurrentLine() Then
                        RaiseEvent RowsMoveDown(EndCurrentLine())
                    End If
            End Select
            ' The stored line is refreshed after every key, whether or not an event was raised.
            _RowsPosition = CurrentLine()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            MyBase.OnKeyPress(e)
            ' Compares the stored line with the current line after the base key-press handling;
            ' the raised event carries the current line.
            If _RowsPosition > Me.CurrentLine Then
                RaiseEvent RowsMoveUp(CurrentLine())
            End If
            If _RowsPosition < Me.CurrentLine Then
                RaiseEvent RowsMoveDown(CurrentLine())
            End If
            _RowsPosition = CurrentLine()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            MyBase.OnMouseDown(e)
            _MouseDragMove = True
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal mevent As System.Windows.Forms.MouseEventArgs)
        Try
            MyBase.OnMouseUp(mevent)
            _MouseDragMove = False
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            MyBase.OnMouseMove(e)
            ' Only a drag whose selection covers more than one line is considered.
            If Me.CurrentLine <> EndCurrentLine() AndAlso _MouseDragMove = True Then
                If _RowsPosition > Me.CurrentLine Then
                    RaiseEvent RowsMoveUp(CurrentLine())
                ElseIf _RowsPosition < EndCurrentLine() AndAlso _RowsPosition <> 1 Then
                    RaiseEvent RowsMoveDown(EndCurrentLine())
                End If
                _RowsPosition = CurrentLine()
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>行数を返します</summary>
    ''' <returns>行数</returns>
    Public Function LineCount() As Integer
        ' Takes the line index of the last character position and adds one, so empty text counts
        ' as one line.
        Return Me.GetLineFromCharIndex(Me.TextLength) + 1
    End Function

    ''' <summary>開始行を返す</summary>
    ''' <returns>開始行</returns>
    Public Function CurrentLine() As Integer
        ' 1-based line of the selection start, which is the caret line when nothing is selected.
        Return Me.GetLineFromCharIndex(Me.SelectionStart) + 1
    End Function

    ''' <summary>行末を返す</summary>
    ''' <returns>行末</returns>
    Public Function EndCurrentLine() As Integer
        ' 1-based line of the selection end; it equals CurrentLine whenever the selection lies on
        ' one line.
        Return Me.GetLineFromCharIndex(Me.SelectionStart + Me.SelectionLength) + 1
    End Function

    ''' <summary>マウスホイールイベント通過時</summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnMouseWheel(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            MyBase.OnMouseWheel(e)
            ' Passes every wheel movement on to listeners after the base handling.
            RaiseEvent MultilineWheel(e)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
End Class
