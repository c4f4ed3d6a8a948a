' Keeps the summary tables on this screen consistent while the user edits them. Leaving a design
' or reference energy input recomputes that column's total. Leaving either envelope reference
' value puts a dash into its partner when the partner is blank. The listed read-only text boxes
' get the read-only background when they become enabled. EnableAllControls walks the control tree
' to enable a control and everything nested inside it.
Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

    ''' <summary>
    ''' コントロールを有効化します。
    ''' </summary>
    ''' <param name="control">コントロール</param>
    Private Sub EnableAllControls(control As Control)
        ' The parent is enabled before its children, and the recursion goes depth-first, so every
        ' nested container and its contents end up enabled.
        control.Enabled = True
        For Each c As Control In control.Controls
            EnableAllControls(c)
        Next
    End Sub


#Region "Leaveイベント"
    ''' <summary>
    ''' One handler serves all three design inputs, and it recalculates the total from every field
    ''' rather than only from the one just left.
    ''' </summary>
    Private Sub TextBox_一次エネルギー消費量集計表_設計一次エネルギー消費量_Leave(sender As Object, e As EventArgs) Handles TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Leave, TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Leave, TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Leave
        Sum_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量()
    End Sub
    ''' <summary>
    ''' This follows the same pattern as the design handler, but for the reference column.
    ''' </summary>
    Private Sub TextBox_一次エネルギー消費量集計表_基準一次エネルギー消費量_Leave(sender As Object, e As EventArgs) Handles TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Leave, TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Leave, TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Leave
        Sum_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量()
    End Sub
#End Region

#Region "Sum_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量"
    ''' <summary>
    ''' 一次エネルギー消費量の合計（設計）
    ''' </summary>
    Private Sub Sum_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量()
        ' Blank fields count as zero through GetValueOrDefault, so inputs of 100, blank, 20 and 5
        ' give 125. The unit subtotal box is also added into this sum.
        Dim 合計a As Decimal = _
            TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.DecimalValue.GetValueOrDefault() + _
            TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.DecimalValue.GetValueOrDefault() + _
            TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.DecimalValue.GetValueOrDefault() + _
            TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.DecimalValue.GetValueOrDefault()

        ' A total of zero or less clears the box instead of showing 0, so when every input is
        ' blank the total is left empty.
        If 合計a > 0 Then
            Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.DecimalValue = 合計a
        Else
            Me.TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.DecimalValue = Nothing
        End If
    End Sub
#End Region
#Region "Sum_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量"
    ''' <summary>
    ''' 一次エネルギー消費量の合計（基準）
    ''' </summary>
    Private Sub Sum_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量()
        ' This mirrors the design sum: with every field blank the sum is 0, and the total box
        ' below is cleared.
        Dim 合計a As Decimal = _
            TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.DecimalValue.GetValueOrDefault() + _
            TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.DecimalValue.GetValueOrDefault() + _
            TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.DecimalValue.GetValueOrDefault() + _
            TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.DecimalValue.GetValueOrDefault()

        If 合計a > 0 Then
            Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.DecimalValue = 合計a
        Else
            Me.TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.DecimalValue = Nothing
        End If
    End Sub
#End Region

#Region "ReadOnlyTextBox_EnabledChanged"
    ''' <summary>
    ''' ReadOnlyとなっているTextBoxをEnableの変更に連動させる
    ''' </summary>
    Private Sub ReadOnlyTextBox_EnabledChanged(sender As Object, e As EventArgs) Handles _
        TextBox_外皮性能集計表_外皮基準値_HAC.EnabledChanged, _
        TextBox_外皮性能集計表_外皮基準値_UA.EnabledChanged, _
        TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.EnabledChanged, _
        TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.EnabledChanged, _
        TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.EnabledChanged, _
        TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.EnabledChanged, _
        TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.EnabledChanged, _
        TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.EnabledChanged, _
        TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.EnabledChanged, _
        TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.EnabledChanged, _
        TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.EnabledChanged
        Dim txt As TextBox = DirectCast(sender, TextBox)
        ' The read-only colour is applied only to a box that is both read-only and enabled;
        ' otherwise the handler leaves the colour unchanged.
        If txt IsNot Nothing AndAlso txt.ReadOnly AndAlso txt.Enabled Then
            txt.BackColor = GlobalConst.ReadOnlyBackColor
        End If
    End Sub
#End Region

#Region "外皮性能集計表_外皮基準値_Leave"
    ''' <summary>
    ''' (1) 外皮性能計算結果
    ''' </summary>
    Private Sub TextBox_外皮性能集計表_外皮基準値_Leave(sender As Object, e As EventArgs) Handles _
    TextBox_外皮性能集計表_外皮基準値_HAC.Leave, TextBox_外皮性能集計表_外皮基準値_UA.Leave
        Set_外皮性能集計表_外皮基準値_ハイフン()

    End Sub
    ''' <summary>
    ''' 外皮性能集計表_外皮基準値 にハイフンを設定する
    ''' </summary>
    Private Sub Set_外皮性能集計表_外皮基準値_ハイフン()

        ' The two checks run in order. Once UA receives the dash it is no longer empty, so the
        ' second check leaves HAC alone. If both boxes are empty, neither is filled.
        If String.IsNullOrEmpty(Me.TextBox_外皮性能集計表_外皮基準値_UA.Text) AndAlso
            Not String.IsNullOrEmpty(Me.TextBox_外皮性能集計表_外皮基準値_HAC.Text) Then
            ' The dash text includes a trailing space, and after this assignment the box is
            ' non-empty, so later emptiness checks treat it as filled.
            Me.TextBox_外皮性能集計表_外皮基準値_UA.Text = "― " 'ハイフン記号
        End If

        If String.IsNullOrEmpty(Me.TextBox_外皮性能集計表_外皮基準値_HAC.Text) AndAlso
            Not String.IsNullOrEmpty(Me.TextBox_外皮性能集計表_外皮基準値_UA.Text) Then
            Me.TextBox_外皮性能集計表_外皮基準値_HAC.Text = "― " 'ハイフン記号
        End If


    End Sub
#End Region

End Class
