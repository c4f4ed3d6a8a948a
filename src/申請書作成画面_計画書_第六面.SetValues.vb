' Copies a 計画書 entity's sixth-page data onto this screen's controls, and calls Save_住宅部分に関する事項
' when focus leaves the 住宅部分に関する事項 tab page. SetValues works block by block: it first disables and
' clears every control in a block, then enables and fills only those that match a selection code
' read from the entity. 第三面.工事種別 drives two blocks, the floor-area text boxes and the 附則第4条 radio
' pair with its date control. The two energy-performance Select Case blocks decide which radio
' button is checked and which detail fields are shown. Because each block resets its own controls,
' loading a second entity leaves no values from the first one behind.
Partial Public Class 申請書作成画面_計画書_第六面
    Inherits MasterUserControl

#Region "フィールド"
#End Region

#Region "プロパティ"

#End Region

#Region "メソッド"
    ''' <summary>
    ''' 画面項目へ設定
    ''' </summary>
    Private Sub SetValues(entity As Entity.計画書)

        Me.TextBox_建築物の住戸の数.IntegerValue = entity.第六面.建築物の住戸の数

        ' All ten floor-area boxes are disabled and emptied before the Select Case, so only the
        ' boxes for the current 工事種別 end up enabled and filled. Without this reset, figures from a
        ' previously loaded plan of another type would stay on screen.
        Me.TextBox_住宅部分の床面積_新築_床面積.Enabled = False
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Enabled = False
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Enabled = False
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Enabled = False
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Enabled = False
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Enabled = False

        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Enabled = False
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Enabled = False
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.Enabled = False
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Enabled = False
        Me.TextBox_住宅部分の床面積_新築_床面積.Text = String.Empty
        Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Text = String.Empty
        Me.TextBox_住宅部分の床面積_増築_全体_床面積.Text = String.Empty
        Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Text = String.Empty
        Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Text = String.Empty
        Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Text = String.Empty
        Me.TextBox_住宅部分の床面積_改築_全体_床面積.Text = String.Empty
        Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Text = String.Empty
        Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.Text = String.Empty
        Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Text = String.Empty
        ' 工事種別 is compared as a string code. For example, "2" enables and fills the four 増築 boxes
        ' while the 新築 and 改築 boxes stay blank and disabled. A value other than "1", "2" or "3",
        ' an empty string included, matches no Case and leaves all ten boxes disabled and empty.
        Select Case entity.第三面.工事種別
            Case "1"
                '新築
                Me.TextBox_住宅部分の床面積_新築_床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_新築_床面積.DecimalValue = entity.第六面.住宅部分の床面積.新築_床面積
                Me.TextBox_住宅部分の床面積_新築_開放部分を除いた部分の床面積.DecimalValue = entity.第六面.住宅部分の床面積.新築_開放部分を除いた部分の床面積

            Case "2"
                '増築
                Me.TextBox_住宅部分の床面積_増築_全体_床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_増築_全体_床面積.DecimalValue = entity.第六面.住宅部分の床面積.増築_全体_床面積
                Me.TextBox_住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalValue = entity.第六面.住宅部分の床面積.増築_全体_開放部分を除いた部分の床面積
                Me.TextBox_住宅部分の床面積_増築_増築部分_床面積.DecimalValue = entity.第六面.住宅部分の床面積.増築_増築部分_床面積
                Me.TextBox_住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalValue = entity.第六面.住宅部分の床面積.増築_増築部分_開放部分を除いた部分の床面積

            Case "3"
                '改築
                Me.TextBox_住宅部分の床面積_改築_全体_床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Enabled = True
                Me.TextBox_住宅部分の床面積_改築_全体_床面積.DecimalValue = entity.第六面.住宅部分の床面積.改築_全体_床面積
                Me.TextBox_住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalValue = entity.第六面.住宅部分の床面積.改築_全体_開放部分を除いた部分の床面積
                Me.TextBox_住宅部分の床面積_改築_改築部分_床面積.DecimalValue = entity.第六面.住宅部分の床面積.改築_改築部分_床面積
                Me.TextBox_住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalValue = entity.第六面.住宅部分の床面積.改築_改築部分_開放部分を除いた部分の床面積

        End Select
        ' Both buttons are unchecked first, so the Select Case decides alone which one ends up
        ' checked. True checks 有 and False checks 無.
        Me.RadioButton_基準省令附則第2条の適用の有無_有.Checked = False
        Me.RadioButton_基準省令附則第2条の適用の有無_無.Checked = False
        Select Case entity.第六面.基準省令附則第2条の適用の有無.適用の有無
            Case True
                Me.RadioButton_基準省令附則第2条の適用の有無_有.Checked = True
            Case False
                Me.RadioButton_基準省令附則第2条の適用の有無_無.Checked = True
        End Select
        ' 有 is re-enabled on every load because the 新築 branch below disables it. Without this
        ' line, loading a 新築 plan and then a 増築 plan would leave 有 unusable.
        Me.RadioButton_基準省令附則第4条の適用の有無_有.Enabled = True
        Me.RadioButton_基準省令附則第4条の適用の有無_有.Checked = False
        Me.RadioButton_基準省令附則第4条の適用の有無_無.Checked = False
        ' The completion-date control starts disabled and blank. Only the True branch for a type
        ' other than 新築 enables it and fills it.
        Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.Enabled = False
        Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.SetValue(Nothing)
        ' This reads the same 工事種別 code as the floor-area block. For 新築 the stored 適用の有無 is
        ' ignored: 有 is disabled and 無 is forced on, and the date control stays disabled and
        ' empty.
        If entity.第三面.工事種別 = "1" Then
            '新築
            Me.RadioButton_基準省令附則第4条の適用の有無_有.Enabled = False
            Me.RadioButton_基準省令附則第4条の適用の有無_無.Checked = True
        Else
            ' This branch covers every 工事種別 other than "1", including unknown codes. Here the
            ' stored flag decides between 有 with its completion date and 無.
            Select Case entity.第六面.基準省令附則第4条の適用の有無.適用の有無
                Case True
                    Me.RadioButton_基準省令附則第4条の適用の有無_有.Checked = True
                    Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.Enabled = True
                    Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.SetValue(entity.第六面.基準省令附則第4条の適用の有無.竣工年月日)
                Case False
                    Me.RadioButton_基準省令附則第4条の適用の有無_無.Checked = True
                    Me.JapaneseCalendarControl_基準省令附則第4条の適用の有無_竣工年月日.Enabled = False
            End Select

        End If

        ' All five heat-loss radio buttons are cleared so a choice from an earlier load cannot
        ' remain. The free-text box is disabled and blanked because only code "6" uses it.
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Checked = False

        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty

        ' The codes map many to one: "1" and "2" both check the イ(1) button, and "3" and "4" both
        ' check イ(2). The screen therefore shows the same state for "1" and "2". A code outside
        ' "1" to "7" leaves all five buttons unchecked.
        Select Case entity.第六面.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.外壁_窓等を通しての熱の損失の防止に関する事項_選択
            Case "1", "2"
                '同項第2号イ_1_の基準
                Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_の基準.Checked = True
            Case "3", "4"
                '同項第2号イ_2_の基準
                Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_の基準.Checked = True
            Case "5"
                '同項第2号イ_3_の基準
                Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Checked = True
            Case "6"
                '国土交通大臣が認める方法及びその結果
                Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Checked = True
                ' The text box is enabled and filled only for code "6", so the free text appears
                ' only next to its own radio button.
                Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Enabled = True
                Me.TextBox_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = entity.第六面.住宅部分のエネルギー消費性能.外壁_窓等を通しての熱の損失の防止に関する事項.国土交通大臣が認める方法及びその結果
            Case "7"
                '基準省令附則第4条第1項の規定による適用除外
                Me.RadioButton_住宅部分のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令附則第4条第1項の規定による適用除外.Checked = True
        End Select

        ' Same reset pattern for primary energy. The four main buttons are cleared here, and the
        ' sub-controls under ロ(1), the sub-controls under ロ(2) and the free-text box are disabled
        ' and cleared below. Together this ensures that only the branch selected by the Select
        ' Case shows data.
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Enabled = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Enabled = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Enabled = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Enabled = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = False

        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Checked = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Text = String.Empty
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Text = String.Empty
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Text = String.Empty

        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Checked = False
        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Checked = False
        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Text = String.Empty

        Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty

        ' "1" enables the ロ(1) group with its numeric category and three figures, and "2" enables
        ' the ロ(2) group with its category and BEI only. "3" checks its button and enables nothing
        ' else, and "4" enables the free-text box. Any other code leaves everything unchecked and
        ' disabled.
        Select Case entity.第六面.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択
            Case "1"
                '同項第2号ロ_1_の基準
                Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Checked = True
                Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Enabled = True
                Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Enabled = True
                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Enabled = True
                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Enabled = True
                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Enabled = True

                ' The one entity field 基準省令第4条第3項に掲げる数値の区分 is read here and again in the "2"
                ' branch, but each branch writes it to its own radio pair. A value other than "1"
                ' or "2" leaves both buttons of the pair unchecked.
                Select Case entity.第六面.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準省令第4条第3項に掲げる数値の区分
                    Case "1"
                        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Checked = True
                    Case "2"
                        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Checked = True
                End Select

                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.DecimalValue = entity.第六面.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量
                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.DecimalValue = entity.第六面.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量
                ' BEI is a single entity property. It is shown in this box for selection "1", or
                ' in the ロ(2) box for selection "2", and never in both.
                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.DecimalValue = entity.第六面.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI
            Case "2"
                '同項第2号ロ_2_の基準
                Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Checked = True
                Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Enabled = True
                Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Enabled = True
                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.Enabled = True

                Select Case entity.第六面.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準省令第4条第3項に掲げる数値の区分
                    Case "1"
                        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第1号.Checked = True
                    Case "2"
                        Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_基準省令第4条第3項に掲げる数値の区分_第2号.Checked = True
                End Select

                ' Only BEI is filled for ロ(2). The standard and design consumption values are not
                ' shown for this selection.
                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI.DecimalValue = entity.第六面.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI
            Case "3"
                '同項第2号ロ_3_の基準
                Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Checked = True
            Case "4"
                '国土交通大臣が認める方法及びその結果
                Me.RadioButton_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Checked = True
                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = True
                ' This mirrors heat-loss code "6": the free text is enabled and shown only when
                ' its own radio button is the selected one.
                Me.TextBox_住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = entity.第六面.住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果
        End Select

        ' 備考 is copied unconditionally, whatever codes were selected above.
        Me.TextBox_備考.Text = entity.第六面.備考

    End Sub

    ''' <summary>
    ''' Whenever focus leaves this tab page, its section is saved through Save_住宅部分に関する事項. Any
    ''' exception is handed to ErrorCatch.OnError with True instead of escaping the Leave event
    ''' handler.
    ''' </summary>
    Private Sub TabPage_住宅部分に関する事項_Leave(sender As Object, e As EventArgs) Handles TabPage_住宅部分に関する事項.Leave
        Try
            Me.Save_住宅部分に関する事項()
        Catch ex As Exception
            Call ErrorCatch.OnError(ex, True)
        End Try
    End Sub
#End Region

End Class
