''' <summary>数値入力テキストボックス</summary>
Public Class NumberTextBox
    Inherits NormalTextBox

#Region "プロパティ指定"
    ''' <summary>整数値([値取得不可]の場合、nullを返す)</summary>
    ''' <value>整数値</value>
    ''' <returns>整数</returns>
    ''' <remarks>整数値取得プロパティ</remarks>
    Public Property IntegerValue() As Integer?
        Get
            ' Non-numeric or empty text gives Nothing, and so does a fractional value, e.g. "12.5"
            ' gives Nothing while "12.0" gives 12. A whole number outside the Int32 range makes
            ' Convert.ToInt32 throw, and that exception is not caught here.
            If String.IsNullOrEmpty(Me.Text) = False AndAlso IsNumeric(Me.Text) = True Then
                Dim decimalText As Decimal = Convert.ToDecimal(Me.Text)
                If decimalText <> Decimal.Truncate(decimalText) Then
                    Return Nothing
                End If
                Return Convert.ToInt32(decimalText)
            Else
                Return Nothing
            End If

        End Get
        Set(ByVal value As Integer?)
            ' Nothing clears the box; a value is written with ToString and then goes through
            ' OnTextChanged for colouring.
            If value.HasValue Then
                Me.Text = value.Value.ToString
            Else
                Me.Text = String.Empty
            End If
        End Set
    End Property

    ''' <summary>小数対応版数値([値取得不可]の場合、nullを返す)</summary>
    ''' <value>数値値（小数,整数)</value>
    ''' <returns>小数,整数1</returns>
    ''' <remarks>小数（少数）対応版数値取得プロパティ</remarks>
    Public Property DecimalValue() As Decimal?
        Get
            If String.IsNullOrEmpty(Me.Text) = False AndAlso IsNumeric(Me.Text) = True Then
                ' Numeric text yields a value only when CommonTools.ByteCount of the text equals
                ' its character count; otherwise the result is Nothing.
                If CommonTools.ByteCount(Me.Text) = Me.Text.Length Then
                    Return Convert.ToDecimal(Me.Text)
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If

        End Get
        Set(ByVal value As Decimal?)
            If value.HasValue Then
                Me.Text = value.Value.ToString
            Else
                Me.Text = String.Empty
            End If
        End Set
    End Property

    ''' <summary>
    ''' Used by OnLeave both for rounding down and as the format precision, e.g. 2 gives format
    ''' "F2", so 1.5 is shown as "1.50".
    ''' </summary>
    Private _decimalDigit As Integer
    ''' <summary>小数点以下桁数</summary>
    ''' <value>小数点以下桁数初期値</value>
    ''' <returns>小数点以下桁数</returns>
    ''' <remarks>小数点以下桁数プロパティ</remarks>
    Public Property DecimalDigit() As Integer
        Get
            Return _decimalDigit
        End Get
        Set(ByVal value As Integer)
            _decimalDigit = value
        End Set
    End Property

    Private _minusPermit As Boolean = True
    ''' <summary>マイナス値入力許可</summary>
    ''' <value>マイナス値入力許可初期値</value>
    ''' <returns>マイナス値入力許可</returns>
    ''' <remarks>マイナス値入力許可プロパティ</remarks>
    Public Property MinusPermit() As Boolean
        Get
            Return _minusPermit
        End Get
        Set(ByVal value As Boolean)
            _minusPermit = value
        End Set
    End Property

    ''' <summary>
    ''' When True, OnLeave passes the formatted text through CommonTools.TrimDecimalEndZero after
    ''' the "F" formatting.
    ''' </summary>
    Private _trimDecimalEndZero As Boolean = False
    ''' <summary>末尾の０は取り除く</summary>
    ''' <value>末尾の０は取り除くフラグ</value>
    ''' <returns>末尾の０は取り除くフラグ</returns>
    ''' <remarks>末尾の０は取り除くプロパティ</remarks>
    Public Property TrimDecimalEndZero() As Boolean
        Get
            Return _trimDecimalEndZero
        End Get
        Set(ByVal value As Boolean)
            _trimDecimalEndZero = value
        End Set
    End Property
#End Region

    Public Sub New()
        ' このコードはデザイナで必要です。
        MyBase.New()

        ' デフォルトでは右揃え
        MyBase.TextAlign = HorizontalAlignment.Right
    End Sub

#Region "イベント"

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            MyBase.OnKeyPress(e)

            Dim ctrlKeyOn As Boolean = False

            'マイナス値入力が許可されていない場合にマイナス値は入力させない　且つ　入力値をマイナス値にできないようにする
            If Me._minusPermit = False AndAlso e.KeyChar = "-"c Then
                e.Handled = True
                Exit Sub
            End If

            'マイナスを押下した場合符号(+⇔-)を逆転
            If e.KeyChar = "-"c Then
                ' "-" is never typed as a character: the current value from CommonTools.ValDecimal
                ' is negated and written back. The key itself is then rejected by the filter
                ' below, unless Ctrl is held.
                Me.Text = (CommonTools.ValDecimal(Me.Text.ToString) * -1).ToString
            End If

            'CTRL押下の判定
            If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                ctrlKeyOn = True
            End If

            ' Characters compare by code, so only "0" to "9" skip this branch; backspace and "."
            ' are also let through.
            If e.KeyChar < "0"c OrElse e.KeyChar > "9"c Then
                '0-9及びBackSpace及び.以外は入力させない+入力不許可
                If e.KeyChar <> vbBack AndAlso e.KeyChar <> "."c AndAlso ctrlKeyOn = False Then
                    e.Handled = True
                End If

            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        Try
            MyBase.OnTextChanged(e)

            'テキスト内容値でテキストの色選択
            If CommonTools.ValDecimal(Me.Text.ToString) >= 0 Then
                Me.ForeColor = GlobalConst.NumberAddColor
            Else
                Me.ForeColor = GlobalConst.NumberSubtractColor
            End If

        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As System.EventArgs)
        Try
            If IsNumeric(Me.Text) = True Then
                ' Formatting runs before MyBase.OnLeave, so the inherited colour restore and
                ' wrapping, and any Leave handlers, see the normalised text. Numeric text is
                ' rounded down by CommonTools.ToRoundDown to DecimalDigit places and formatted
                ' with "F" and that digit count.
                Me.Text = CommonTools.ToRoundDown(CommonTools.ValDecimal(Me.Text), Me.DecimalDigit).ToString("F" & Me.DecimalDigit.ToString)

                '末尾の0を取り除く
                If Me._trimDecimalEndZero = True Then
                    Me.Text = CommonTools.TrimDecimalEndZero(Me.Text)
                End If
            Else
                ' Text that IsNumeric rejects, including pasted non-numbers, is cleared when focus
                ' leaves.
                Me.Text = String.Empty
            End If

            MyBase.OnLeave(e)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub
#End Region
End Class
