' Masked text box that highlights itself while focused, holds a fixed 9-point application font,
' and reports an untouched mask as an empty string. On entry it applies FocusedBackColor and
' selects all text; on leaving it applies the inactive colour from GlobalConst. The Leave handler
' runs inside MyBase.OnLeave, before that colour is applied, and converts wide characters to
' narrow when the mask contains a "0" placeholder. The Text getter compares the base text with a
' blank pattern built from Mask.
Imports System.ComponentModel

''' <summary>一般テキストボックス</summary>
Public Class NormalMaskedTextBox
    Inherits System.Windows.Forms.MaskedTextBox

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
            ' The incoming font is ignored: any assignment becomes
            ' GlobalConst.ApplicationDefaultFont at 9 points.
            MyBase.Font = New Font(GlobalConst.ApplicationDefaultFont, 9.0!)
        End Set

    End Property


    ''' <summary>非アクティブ時背景色</summary>
    Private _unactiveBackColor As Color = GlobalConst.UnActiveBackColor
#End Region

    Public Sub New()
        MyBase.New()

        'Win7=9.75pt、XP=9.0ptになるように、(見てくれを統一するため）
        Me.Font = Me.Font
    End Sub

#Region "イベント"
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        Try
            MyBase.OnEnter(e)
            ' FocusedBackColor starts as GlobalConst.ActiveBackColor unless the designer or caller
            ' changes it.
            Me.BackColor = FocusedBackColor
            Me.Focus()
            Me.SelectAll()


        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub

    Protected Overrides Sub OnLeave(ByVal e As System.EventArgs)
        Try
            MyBase.OnLeave(e)
            Me.BackColor = _unactiveBackColor
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try


    End Sub

    ''' <summary>データ未入力の場合空文字を返す</summary>
    ''' <returns>テキスト</returns>
    Public Overrides Property Text() As String
        Get
            ' Builds the text an unfilled mask would show: every digit in Mask becomes a space and
            ' trailing spaces are then removed, e.g. mask "000-0000" becomes "   -    " and then "
            ' -".
            Dim empty As String = MyBase.Mask
            empty = empty.Replace("0", " ")
            empty = empty.Replace("1", " ")
            empty = empty.Replace("2", " ")
            empty = empty.Replace("3", " ")
            empty = empty.Replace("4", " ")
            empty = empty.Replace("5", " ")
            empty = empty.Replace("6", " ")
            empty = empty.Replace("7", " ")
            empty = empty.Replace("8", " ")
            empty = empty.Replace("9", " ")
            ' A mask made only of digits shrinks to "" and the loop stops there, because "" does
            ' not end with a space.
            Do Until empty.EndsWith(" ") = False
                empty = empty.Remove(empty.Length - 1, 1)
            Loop

            ' 未入力時は空文字を返す
            If MyBase.Text = empty Then
                ' Only an exact match with the blank pattern counts as empty; any partial input is
                ' returned as the base text.
                Return String.Empty
            Else
                Return MyBase.Text
            End If

        End Get
        Set(ByVal value As String)
            MyBase.Text = value
        End Set
    End Property


    Private Sub NormalMaskedTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Try
            ' Narrowing runs only for masks with a "0"; the result goes back through the Text
            ' setter.
            If Me.Mask.IndexOf("0") >= 0 Then
                Me.Text = StrConv(Me.Text, VbStrConv.Narrow)
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub
#End Region
End Class
