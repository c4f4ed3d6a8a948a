' Recomputes which inputs on the fourth plan page can be used whenever the building's use, the
' construction type from the third page or an applied standard changes. InitControlEnabled first
' re-enables the whole building section and then opens the floor-area column for the current
' construction type. After that, a fixed sequence of rules only disables controls, so a later rule
' can narrow what an earlier step allowed but never widen it. Each control a rule disables also
' loses its text, checked state or combo selection, so an entry made under an earlier choice does
' not linger in a greyed-out field. Finally the method refills the envelope baselines and the
' aggregated figures from the plan model, then calls the two Sum_ routines.
Imports JALMETRO.Common
Partial Public Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

#Region "コントロールの有効、無効"

    ''' <summary>
    ''' コントロールの有効、無効
    ''' </summary>
    Private Sub InitControlEnabled(Optional sender As RadioButton = Nothing)

        ' When the method is called from a radio button, it does nothing for a button that has
        ' just been unchecked. With no sender, for example on an initial call, the rules always
        ' run. Switching within a group unchecks one button and checks another, so this check
        ' limits the rebuild to one pass for the newly checked button.
        If sender Is Nothing OrElse sender.Checked Then

            ' Layout stays suspended across the many Enabled and Text changes below and resumes at
            ' the end of this block. Any early exit added inside the block must still reach
            ' ResumeLayout.
            Me.SuspendLayout()

            '' Panel_一次エネルギー消費量集計表以外
            EnableAllControls(FlowLayoutPanel_建築物に関する事項)

            '' 計画書第三面の工事種別に対応する入力欄
            TextBox_建築物の床面積_新築_床面積.Enabled = False
            TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Enabled = False
            TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Enabled = False
            TextBox_建築物の床面積_増築_全体_床面積.Enabled = False
            TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Enabled = False
            TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Enabled = False
            TextBox_建築物の床面積_増築_増築部分_床面積.Enabled = False
            TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Enabled = False
            TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Enabled = False
            TextBox_建築物の床面積_改築_全体_床面積.Enabled = False
            TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Enabled = False
            TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Enabled = False
            TextBox_建築物の床面積_改築_改築部分_床面積.Enabled = False
            TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Enabled = False
            TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Enabled = False
            ' Every floor-area box was just disabled, so only the column for the construction type
            ' is turned back on. "1" enables three boxes, and "2" and "3" each enable six,
            ' covering the whole building and the extended or rebuilt part. Any other value,
            ' including an unset one, leaves all fifteen disabled. Texts are not cleared here, so
            ' values in the other columns remain but are greyed out.
            Select Case _申請書_計画書.計画書.第三面.工事種別
                Case "1" '' 新築
                    TextBox_建築物の床面積_新築_床面積.Enabled = True
                    TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Enabled = True
                    TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Enabled = True
                Case "2" '' 増築
                    TextBox_建築物の床面積_増築_全体_床面積.Enabled = True
                    TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Enabled = True
                    TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Enabled = True
                    TextBox_建築物の床面積_増築_増築部分_床面積.Enabled = True
                    TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Enabled = True
                    TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Enabled = True
                Case "3" '' 改築
                    TextBox_建築物の床面積_改築_全体_床面積.Enabled = True
                    TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Enabled = True
                    TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Enabled = True
                    TextBox_建築物の床面積_改築_改築部分_床面積.Enabled = True
                    TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Enabled = True
                    TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Enabled = True
            End Select

            '' 建築物の用途
            If RadioButton_建築物の用途_非住宅建築物.Checked Then
                ' This runs after the construction-type step, so it can re-disable the common-part
                ' columns that the Select just enabled. Example: type "2" with a non-residential
                ' building leaves four of the six extension boxes enabled, and the two common-part
                ' columns end disabled and emptied.
                Panel_建築物の住戸の数.Enabled = False
                TextBox_建築物の住戸の数.Text = String.Empty
                TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                ' Criterion 4 of the non-residential section is both disabled and unchecked here.
                ' As a result, the later criterion-4 step never fires for a non-residential
                ' building.
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Enabled = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Checked = False
                Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4.Enabled = False
                Label_建築物のエネルギー消費性能_住宅部分.Enabled = False
                ' The whole residential section is disabled and every criterion in it is
                ' unchecked, so none of the residential criterion steps further down can fire for
                ' this use.
                Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Checked = False
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty
                Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項.Enabled = False
                Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Checked = False
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty
                ' SelectedIndex -1 leaves the combo with no selection, so the SelectedValue test
                ' near the end of the method compares Nothing and is false.
                ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.SelectedIndex = -1
                '' Panel_一次エネルギー消費量集計表
                TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Text = String.Empty
                ' Disabling the whole envelope table also skips the baseline refill near the end,
                ' because that refill is gated on this panel's Enabled. The table's texts are
                ' therefore cleared here directly.
                TableLayoutPanel_外皮性能集計表.Enabled = False
                TextBox_外皮性能集計表_外皮基準値_UA.Text = String.Empty
                TextBox_外皮性能集計表_外皮基準値_HAC.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Text = String.Empty
                TextBox_備考_複合建築物における非住宅部分の床面積.Enabled = False
                TextBox_備考_上記床面積から開放部分を除いた床面積.Enabled = False
                TextBox_備考_複合建築物における非住宅部分の床面積.Text = String.Empty
                TextBox_備考_上記床面積から開放部分を除いた床面積.Text = String.Empty
            End If
            ' For a detached house, the non-residential use table is emptied, including its
            ' category labels. The dwelling count and common-part floor areas are cleared as in
            ' the non-residential case. The non-residential energy panel has all its criteria
            ' unchecked, so the later steps for non-residential criteria 2, 3 and 4 take their off
            ' branches.
            If RadioButton_建築物の用途_一戸建ての住宅.Checked Then
                '' 非住宅部分の用途
                TableLayoutPanel_非住宅部分の用途.Enabled = False
                Label_非住宅部分の用途_区分_1.Text = String.Empty
                Label_非住宅部分の用途_区分_2.Text = String.Empty
                Label_非住宅部分の用途_区分_3.Text = String.Empty
                TextBox_非住宅部分の用途_概要_1.Text = String.Empty
                TextBox_非住宅部分の用途_概要_2.Text = String.Empty
                TextBox_非住宅部分の用途_概要_3.Text = String.Empty
                Panel_建築物の住戸の数.Enabled = False
                TextBox_建築物の住戸の数.Text = String.Empty
                TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Enabled = False
                TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
                Panel_建築物のエネルギー消費性能_非住宅部分.Enabled = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Checked = False
                TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Text = String.Empty
                ' Envelope criteria 6 and 7 and primary-energy criterion 5 are unavailable here.
                ' Unchecking criteria 6 and 7 also keeps the steps for those criteria further down
                ' from running for a detached house.
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Checked = False
                Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Enabled = False
                ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Enabled = False
                ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.SelectedIndex = -1
                ' The summary rows for dwelling totals, housing common parts and the
                ' non-residential part are disabled and emptied, so the per-dwelling row is the
                ' only primary-energy row this block leaves open.
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Text = String.Empty
                ' Only the apartment-style envelope design values are blocked. The detached-house
                ' design values and the baselines stay usable.
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Enabled = False
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Enabled = False
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Enabled = False
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Enabled = False
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Text = String.Empty
                TextBox_備考_複合建築物における非住宅部分の床面積.Enabled = False
                TextBox_備考_上記床面積から開放部分を除いた床面積.Enabled = False
                TextBox_備考_複合建築物における非住宅部分の床面積.Text = String.Empty
                TextBox_備考_上記床面積から開放部分を除いた床面積.Text = String.Empty
            End If
            ' For apartments, the non-residential parts are handled as for a detached house, but
            ' the per-dwelling and totals rows swap roles. Here the per-dwelling row and the
            ' detached-house envelope values are disabled, while the totals and common-part rows
            ' stay open.
            If RadioButton_建築物の用途_共同住宅等.Checked Then
                '' 非住宅部分の用途
                TableLayoutPanel_非住宅部分の用途.Enabled = False
                Label_非住宅部分の用途_区分_1.Text = String.Empty
                Label_非住宅部分の用途_区分_2.Text = String.Empty
                Label_非住宅部分の用途_区分_3.Text = String.Empty
                TextBox_非住宅部分の用途_概要_1.Text = String.Empty
                TextBox_非住宅部分の用途_概要_2.Text = String.Empty
                TextBox_非住宅部分の用途_概要_3.Text = String.Empty
                Panel_建築物のエネルギー消費性能_非住宅部分.Enabled = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Checked = False
                TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Text = String.Empty
                ' Envelope criteria 5 and 7 and primary-energy criterion 5 are disabled and
                ' unchecked, while envelope criterion 6 stays available for apartments.
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Checked = False
                TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Enabled = False
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Enabled = False
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Text = String.Empty
                TextBox_備考_複合建築物における非住宅部分の床面積.Enabled = False
                TextBox_備考_上記床面積から開放部分を除いた床面積.Enabled = False
                TextBox_備考_複合建築物における非住宅部分の床面積.Text = String.Empty
                TextBox_備考_上記床面積から開放部分を除いた床面積.Text = String.Empty
            End If
            ' A mixed-use building keeps its non-residential parts. Like apartments, it loses
            ' envelope criterion 5, the per-dwelling row and the detached-house envelope values,
            ' while the totals and common-part rows remain.
            If RadioButton_建築物の用途_複合建築物.Checked Then
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Checked = False
                TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Enabled = False
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Enabled = False
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Text = String.Empty
            End If
            ' Non-residential criterion 2 is the only choice that keeps the model-building
            ' sub-panel. With it, the non-residential design and standard energy boxes are emptied
            ' while BEI and its reference value stay open. With any other criterion, or none, the
            ' sub-panel is disabled and both of its options are unchecked.
            If RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Checked Then
                TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Text = String.Empty
            Else
                Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法.Enabled = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Checked = False
                RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Checked = False
            End If
            ' The non-residential free-text result box stays open only under criterion 3.
            If Not RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Checked Then
                TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Enabled = False
                TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Text = String.Empty
            End If
            ' Criterion 4 closes the whole non-residential summary row and the two remark fields
            ' for mixed buildings. As noted above, this step cannot fire for a non-residential
            ' building.
            If RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Checked Then
                TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Enabled = False
                TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.Text = String.Empty
                TextBox_備考_複合建築物における非住宅部分の床面積.Enabled = False
                TextBox_備考_上記床面積から開放部分を除いた床面積.Enabled = False
                TextBox_備考_複合建築物における非住宅部分の床面積.Text = String.Empty
                TextBox_備考_上記床面積から開放部分を除いた床面積.Text = String.Empty
            End If
            ' Envelope criteria 2, 3 and 5 take the whole envelope table out of use. This also
            ' makes the baseline refill near the end skip.
            If RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Checked OrElse
             RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Checked OrElse
             RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Checked Then
                TableLayoutPanel_外皮性能集計表.Enabled = False
                TextBox_外皮性能集計表_外皮基準値_UA.Text = String.Empty
                TextBox_外皮性能集計表_外皮基準値_HAC.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Text = String.Empty
            End If
            ' The envelope free-text result box stays open only under envelope criterion 4.
            If Not RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Checked Then
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Enabled = False
                TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty
            End If
            ' Under envelope criterion 6, every primary-energy criterion is disabled and
            ' unchecked, so the primary-energy steps below find none checked. The dwelling totals
            ' row and the envelope table are also emptied.
            If RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Checked Then
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Enabled = False
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Checked = False
                RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Checked = False
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Text = String.Empty
                TableLayoutPanel_外皮性能集計表.Enabled = False
                TextBox_外皮性能集計表_外皮基準値_UA.Text = String.Empty
                TextBox_外皮性能集計表_外皮基準値_HAC.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Text = String.Empty
                TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Text = String.Empty
            End If

            ' Under envelope criterion 7, the category combo is disabled and reset, and the
            ' dwelling totals and common-part rows are emptied. Because SelectedIndex is -1
            ' afterward, the combo step below does not fire.
            If RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Checked Then
                Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Enabled = False
                ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.Enabled = False
                ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.SelectedIndex = -1
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Text = String.Empty
            End If

            ' Primary-energy criteria 2 and 3 empty both the per-dwelling row and the totals row,
            ' so neither row is refilled by the aggregation below.
            If RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Checked OrElse
             RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Checked Then
                TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Enabled = False
                TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分_BEI.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Text = String.Empty
            End If
            ' The primary-energy free-text result box stays open only under criterion 4. This also
            ' covers the envelope-criterion-6 case, where every primary-energy criterion was
            ' unchecked above.
            If Not RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Checked Then
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = False
                TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty
            End If

            ' The ?. operator turns a missing selection into Nothing, which never equals "2" here.
            ' A selection whose value is "2" empties the housing common-part row.
            If ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.SelectedValue?.ToString = "2" Then
                TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Enabled = False
                TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.Text = String.Empty
                TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.Text = String.Empty
            End If

            ' Whenever the envelope table is still enabled, the baselines are fetched again from
            ' the third page's region. The two model fields are passed to Get_エネルギー消費性能基準値, and
            ' whatever they hold afterward is shown. Set_外皮性能集計表_外皮基準値_ハイフン runs only after both
            ' boxes are written.
            If TableLayoutPanel_外皮性能集計表.Enabled Then
                申請書作成画面_計画書_第三面.Get_エネルギー消費性能基準値(_申請書_計画書.計画書.第三面.該当する地域の区分,
                                                                   _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_UA,
                                                                   _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_HAC)
                TextBox_外皮性能集計表_外皮基準値_UA.DecimalValue = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_UA
                TextBox_外皮性能集計表_外皮基準値_HAC.DecimalValue = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_HAC
                Set_外皮性能集計表_外皮基準値_ハイフン()
            End If

            ' The aggregated figures are read only when the fifth page has at least one entry.
            ' With none, these boxes keep whatever the rules above left in them. Calc_エネルギー消費性能
            ' runs on the whole plan before the fourth-page fields are read, so the copies below
            ' come from the current fifth-page data.
            If _申請書_計画書.計画書.第五面.Count > 0 Then
                申請書作成画面_計画書_第五面_集約版.Calc_エネルギー消費性能(_申請書_計画書.計画書)

                ' Each copy is gated on Enabled, so a row that was disabled and emptied above is
                ' not refilled. Example: an apartment building with primary-energy criterion 2 had
                ' its totals row disabled at that step, so its three total boxes stay empty even
                ' after Calc_エネルギー消費性能 runs.
                If TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.Enabled Then
                    TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.DecimalValue = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_設計一次エネルギー消費量
                End If
                If TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.Enabled Then
                    TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.DecimalValue = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_基準一次エネルギー消費量
                End If
                If TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.Enabled Then
                    TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.DecimalValue = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_BEI
                End If

                ' Only the apartment-style envelope design values are taken from the calculation,
                ' and the detached-house values are left as entered. For a detached house these
                ' four boxes were disabled earlier, so nothing is copied into them.
                If TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.Enabled Then
                    TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.DecimalValue = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_1
                End If
                If TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.Enabled Then
                    TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.DecimalValue = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_2
                End If
                If TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.Enabled Then
                    TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.DecimalValue = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_1
                End If
                If TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.Enabled Then
                    TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.DecimalValue = _申請書_計画書.計画書.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_2
                End If

            End If

            ' Both Sum_ calls come after every clear and refill above, so whatever they read from
            ' this page is already in its final state for this pass.
            Sum_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量()

            Sum_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量()

            ' This pairs with the SuspendLayout at the start of the block, so the page is laid out
            ' once after all the changes.
            Me.ResumeLayout()

        End If

    End Sub

#End Region

End Class
