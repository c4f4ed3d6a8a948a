' A user control, derived from MasterUserControl, that keeps a 申請書_計画書 entity and passes that
' entity's 計画書 to SetValues once at construction. When the control loads, it gives keyboard focus
' to the dwelling-count text box.
Partial Public Class 申請書作成画面_計画書_第六面
    Inherits MasterUserControl

    Friend WithEvents Panel_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号 As NormalRadioButton
    Friend WithEvents RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号 As NormalRadioButton
    Friend WithEvents Label_基準省令附則第4条の適用の有無_説明 As NormalLabel
    Friend WithEvents Label_基準省令附則第2条の適用の有無_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_説明 As NormalLabel
    Friend WithEvents Label__住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量_説明 As NormalLabel
    Friend WithEvents Label_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_説明 As NormalLabel
    Friend WithEvents Label_建築物の住戸の数_説明 As NormalLabel

    ''' <summary>
    ''' This is assigned only in the constructor, and SetValues reads it only there, so assigning a
    ''' different entity later does not by itself call SetValues again.
    ''' </summary>
    Public Property 申請書_計画書 As Entity.申請書_計画書


    Public Sub New()
        ' The parameterless form supplies a new, empty entity so that the control can be built
        ' without existing data.
        Me.New(New Entity.申請書_計画書())
    End Sub

    Public Sub New(ByVal entityData As Entity.申請書_計画書)
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.申請書_計画書 = entityData
        ' This must come after InitializeComponent, so the controls exist, and after the
        ' assignment, whose entity it reads; a Nothing entityData fails here.
        SetValues(Me.申請書_計画書.計画書)

    End Sub

    Private Sub 申請書作成画面_計画書_第六面_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Setting ActiveControl on load makes this text box the first control to receive
            ' keyboard input.
            Me.ActiveControl = Me.TextBox_建築物の住戸の数
        Catch ex As Exception
            ' The exception is passed to ErrorCatch.OnError and is not rethrown from this handler.
            ErrorCatch.OnError(ex, True)
            Exit Sub
        End Try
    End Sub

End Class
