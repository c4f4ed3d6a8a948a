' A user control that shows one plan-document entity, kept in a backing field. The constructor
' stores the entity, binds the combo box list and clears its selection, fills the controls from
' the entity's 計画書 through SetValues, and then applies the enabled state. On Load, focus goes to
' the first enabled TextBox found in tab order inside FlowLayoutPanel_建築物に関する事項.
Partial Public Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

#Region " プロパティインターフェース "

    ' Entity
    ''' <summary>
    ''' The setter only stores the entity. Assigning it after construction does not reload the
    ''' controls.
    ''' </summary>
    Public Property 申請書_計画書() As JALMETRO.Entity.申請書_計画書
        Get
            Return _申請書_計画書
        End Get
        Set(ByVal value As JALMETRO.Entity.申請書_計画書)
            _申請書_計画書 = value
        End Set
    End Property

#End Region

#Region " コンストラクタ "

    Public Sub New()
        ' Delegates with a newly created entity, so the same setup steps run as in the
        ' entity-taking constructor.
        Me.New(New JALMETRO.Entity.申請書_計画書())
    End Sub

    Public Sub New(ByVal entity As JALMETRO.Entity.申請書_計画書)

        MyBase.New()
        'この呼び出しはデザイナで必要です。
        InitializeComponent()
        '初期化処理を以下に追加します。

        '申請書_計画書
        Me.申請書_計画書 = entity

        '建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.SetListDataSource("基準省令第4条第3項に掲げる数値の区分等", True)
        ' Leaves no item selected after binding, before SetValues fills in the values.
        Me.ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.SelectedIndex = -1

        '値セット
        SetValues(Me.申請書_計画書.計画書)

        'Enabled制御
        Me.InitControlEnabled(Nothing)

    End Sub

    ''' <summary>
    ''' 起動時設定
    ''' </summary>
    Private Sub 申請書作成画面_計画書_第四面_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            '最初のタブオーダー指定のコントロールにフォーカスを設定
            Me.ActiveControl = FindFirstActiveControl(Me.FlowLayoutPanel_建築物に関する事項)

        Catch ex As Exception

            ' A failure while setting focus goes to ErrorCatch.OnError instead of interrupting the
            ' load.
            Call ErrorCatch.OnError(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' 最初のタブオーダーのコントロールを取得
    ''' </summary>
    Private Function FindFirstActiveControl(ByVal container As Control) As Control

        ' The search is depth-first by ascending TabIndex, so a TextBox nested in a lower-TabIndex
        ' container wins over a later direct TextBox.
        For Each childControl In container.Controls.Cast(Of Control).OrderBy(Function(x) x.TabIndex)

            If (TypeOf childControl Is TextBox AndAlso childControl.Enabled) Then
                Return childControl
            ElseIf (0 < childControl.Controls.Count) Then
                Dim ctl = FindFirstActiveControl(childControl)
                If Not ctl Is Nothing Then Return ctl
            End If

        Next

        ' When no enabled TextBox exists, Nothing is returned and ActiveControl is set to Nothing.
        Return Nothing

    End Function

#End Region

End Class
