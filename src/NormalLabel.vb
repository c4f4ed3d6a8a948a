' Label with preset style variants and helpers that read its text as numbers. Assigning Style sets
' the font, and for Title and Description also colours from GlobalConst, before the value is
' stored. GetIntegerValue and GetDecimalValue parse the current Text and return Nothing instead of
' throwing when it is empty or unparseable.
Imports System.ComponentModel

''' <summary>一般表示ラベル</summary>
''' <remarks>（主に商品一覧*で使用)</remarks>
Public Class NormalLabel
    Inherits System.Windows.Forms.Label

#Region "スタイル指定"
    ''' <summary>スタイル列挙値</summary>
    Public Enum EnumStyle
        ''' <summary>通常スタイル</summary>
        Normal

        ''' <summary>親用スタイル</summary>
        Parent

        ''' <summary>子用スタイル</summary>
        Child

        ''' <summary>タイトル用スタイル</summary>
        Title

        ''' <summary>補足説明用スタイル</summary>
        Description

    End Enum

    Private _Style As EnumStyle
    Public Property Style() As EnumStyle
        Get
            Return _Style
        End Get
        Set(ByVal value As EnumStyle)
            ' Normal has no case, and Parent and Child set only the font, so colours set by an
            ' earlier Title or Description remain after switching to one of these.
            Select Case value
                Case EnumStyle.Parent
                    Me.Font = New Font("MS UI Gothic", 9, FontStyle.Regular)


                Case EnumStyle.Child
                    Me.Font = New Font("MS UI Gothic", 9, FontStyle.Regular)


                Case EnumStyle.Title
                    Me.Font = New Font("MS UI Gothic", 9, FontStyle.Regular)
                    Me.ForeColor = GlobalConst.TitleLabelForeColor
                    Me.BackColor = GlobalConst.TitleLabelBackColor


                Case EnumStyle.Description
                    Me.Font = New Font("MS UI Gothic", 9, FontStyle.Regular)
                    Me.ForeColor = GlobalConst.DescriptionLabelForeColor

            End Select

            ' The style is stored after the visual changes, so the getter reports the last
            ' assigned value even for Normal.
            _Style = value
        End Set
    End Property
#End Region

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'NormalLabel
        '
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.ResumeLayout(False)

    End Sub

#Region "値取得メソッド"
    Public Function GetIntegerValue() As Integer?
        Dim val As Integer

        ' Empty text or text that Int32.TryParse rejects gives Nothing, e.g. "12" gives 12, while
        ' "12.5" or "" gives Nothing.
        If String.IsNullOrEmpty(Me.Text) = False AndAlso Int32.TryParse(Me.Text, val) = True Then
            Return val
        End If
        Return Nothing
    End Function

    Public Function GetDecimalValue() As Decimal?
        Dim val As Decimal

        ' Same rule as the integer helper, but with Decimal.TryParse, so "12.5" gives 12.5.
        If String.IsNullOrEmpty(Me.Text) = False AndAlso Decimal.TryParse(Me.Text, val) = True Then
            Return val
        End If
        Return Nothing
    End Function
#End Region

End Class
