' Text box that highlights itself while focused, holds a fixed 9-point application font, counts
' its text in multibyte bytes, and can wrap multiline text. OnEnter saves the current background
' and applies FocusedBackColor; OnLeave restores the saved colour and, if the box is multiline
' with a nonzero MultiTextWidthB, rebuilds the text through TextSplit. TextSplit counts full-width
' characters as 2 and half-width as 1, using IsZenkaku. Disabling the control resets its
' background.
Imports System.Text
Imports System.ComponentModel

''' <summary>一般テキストボックス</summary>
Public Class NormalTextBox
    Inherits System.Windows.Forms.TextBox

#Region "プロパティ指定"
    ''' <summary>アクティブ時背景色</summary>
    <Category("Appearance"), Description("フォーカスがアクティブ時の背景色")> _
     Public Property FocusedBackColor() As Color
        Get
            Return _activeBackColor
        End Get
        Set(ByVal value As Color)
            _activeBackColor = value
        End Set
    End Property
    Private _activeBackColor As Color = GlobalConst.ActiveBackColor
#End Region

#Region "コンボボックス用データソースDataSource"

    ''' <summary>FONT(WinXP='MS UI Gothic 9pt,Win7=9.75pt'に合わせるとコントロール幅が変わるため)</summary>
    Public Overloads Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            ' The incoming font is ignored; every assignment, including the constructor's
            ' self-assignment, yields GlobalConst.ApplicationDefaultFont at 9 points.
            MyBase.Font = New Font(GlobalConst.ApplicationDefaultFont, 9.0!)
        End Set

    End Property


    ''' <summary>非アクティブ時背景色</summary>
    Private _unactiveBackColor As Color = GlobalConst.UnActiveBackColor


    ''' <summary>デフォルト時背景色</summary>
    ''' <remarks>クラスには公開しない</remarks>
    Private _defalutBackColor As Color
    ''' <summary>
    ''' Maximum line width in half-width units for wrapping; 0, the default, turns wrapping off.
    ''' </summary>
    Private _multiTextWidthB As Integer = 0

    Public Property MultiTextWidthB() As Integer
        Get
            Return _multiTextWidthB
        End Get
        Set(ByVal value As Integer)
            _multiTextWidthB = value
        End Set
    End Property

#End Region

    Public Sub New()
        'Win7=9.75pt、XP=9.0ptになるように
        Me.Font = Me.Font
    End Sub

#Region "イベント"
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        Try
            MyBase.OnEnter(e)
            ' The colour in effect before focus is saved, so OnLeave puts back whatever background
            ' was set rather than a fixed colour.
            Me._defalutBackColor = MyBase.BackColor
            MyBase.BackColor = Me.FocusedBackColor
            MyBase.SelectAll()

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    Protected Overrides Sub OnLeave(ByVal e As System.EventArgs)
        Try
            MyBase.OnLeave(e)
            ' Uses the colour saved by OnEnter, so it relies on OnEnter having run first.
            MyBase.BackColor = _defalutBackColor

            'Multiline（改行入力可)の場合
            If MyBase.Multiline = True Then
                Dim maxRowByte As Integer = 0

                Dim textBody As String = MyBase.Text

                ' The whole text is wrapped again on every leave; existing line breaks are kept,
                ' because TextSplit turns each CR pair back into CrLf.
                If Me._multiTextWidthB <> 0 Then
                    maxRowByte = Me._multiTextWidthB

                    MyBase.Text = Me.TextSplit(textBody, maxRowByte)
                End If

            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try


    End Sub

    Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        Try
            MyBase.OnEnabledChanged(e)

            If MyBase.Enabled = False Then
                ' When disabled, any focus colour is dropped and the background returns to its
                ' default.
                Me.ResetBackColor()
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

#End Region


    ''' <summary>取得文字列のバイト数（半角1,全角=2]</summary>
    Public Function LenB() As Integer
        Dim result As Integer = 0

        If Not Me Is Nothing AndAlso Me.Text <> String.Empty Then
            ' Counts bytes with GlobalConst.ApplicationMultibyteEncoding, whereas IsZenkaku below
            ' always uses Shift_JIS.
            result = GlobalConst.ApplicationMultibyteEncoding.GetByteCount(Me.Text)
        End If
        Return result

    End Function


    ''' <summary>複数行入力時、自動改行機能</summary>
    Private Function TextSplit(ByVal text As String, ByVal widthLength As Integer) As String
        Dim sb As StringBuilder
        Dim textString As String
        Dim cutLength As Integer
        Dim nextCutLength As Integer

        sb = New StringBuilder
        cutLength = 0

        ' Worked case with width 4 and text "abあい": a=1, b=2, あ=4, and the next full-width
        ' character would give 6, so CrLf goes after あ, giving "abあ" + CrLf + "い".
        For ii As Integer = 0 To text.Length - 1
            textString = text.Substring(ii, 1)

            ' A CR also consumes the character after it, which in CrLf text is the LF; the pair is
            ' written as CrLf and the width count restarts.
            If textString = vbCr Then
                cutLength = 0
                ii += 1
                textString = vbCrLf

            Else
                If Me.IsZenkaku(textString) = True Then
                    cutLength += 2
                Else
                    cutLength += 1
                End If
                '次の 一文字が全角の場合は2を、半角の場合は1をnextCutLengthの値とする。
                If text.Length > ii + 1 Then
                    Dim tmp As String

                    tmp = text.Substring(ii + 1, 1)
                    If Me.IsZenkaku(tmp) = True Then
                        nextCutLength = 2
                    Else
                        nextCutLength = 1
                    End If
                    '現在の位置に次の一文字分を加算したときに帳尻があれば、
                    '改行を追加する。
                    If cutLength + nextCutLength > widthLength Then
                        ' No break is added when the next character is a CR, because a line break
                        ' already follows; the count is still reset.
                        If text.Substring(ii + 1, 1) <> vbCr Then
                            textString += vbCrLf
                        End If
                        cutLength = 0
                    End If
                End If
            End If
            sb.Append(textString)
        Next ii
        Return sb.ToString()
    End Function

    Private Function IsZenkaku(ByVal strMoji As String) As Boolean
        ' A string counts as full-width when its Shift_JIS byte count is twice its length; for one
        ' character that means 2 bytes.
        If Encoding.GetEncoding("Shift_JIS").GetByteCount(strMoji) = strMoji.Length * 2 Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
