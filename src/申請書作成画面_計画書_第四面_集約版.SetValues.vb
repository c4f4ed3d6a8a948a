' Loads the fourth-page values of a plan entity into this user control's labels, text boxes, radio
' buttons and combo box, and saves the building section when its tab loses focus. SetValues
' handles each option group the same way: it first resets the group's controls to unchecked or
' empty, then turns on only the controls that match the coded value stored in the plan. Because of
' that reset, calling SetValues again with a different plan leaves no selections or method texts
' from the previous plan in those groups. The floor areas depend on the construction type stored
' on the plan's third page, not on its fourth page.
Imports JALMETRO.Utility

Partial Public Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl


    ''' <summary>
    ''' Expects plan, its 第三面 and 第四面 parts and the nested energy-performance objects to be
    ''' non-null, because every member is reached through them without any check.
    ''' </summary>
    Private Sub SetValues(plan As Entity.計画書)
        With Me
            ' The three usage categories are written to labels and so are only displayed, while
            ' their descriptions go to text boxes.
            .Label_非住宅部分の用途_区分_1.Text = plan.第四面.非住宅部分の用途.区分1
            .Label_非住宅部分の用途_区分_2.Text = plan.第四面.非住宅部分の用途.区分2
            .Label_非住宅部分の用途_区分_3.Text = plan.第四面.非住宅部分の用途.区分3
            .TextBox_非住宅部分の用途_概要_1.Text = plan.第四面.非住宅部分の用途.概要1
            .TextBox_非住宅部分の用途_概要_2.Text = plan.第四面.非住宅部分の用途.概要2
            .TextBox_非住宅部分の用途_概要_3.Text = plan.第四面.非住宅部分の用途.概要3

            .TextBox_建築物の住戸の数.IntegerValue = plan.第四面.建築物の住戸の数


            ' All fifteen floor-area boxes are blanked first, so the boxes of the two construction
            ' types not selected below stay empty instead of keeping values from an earlier plan.
            .TextBox_建築物の床面積_新築_床面積.Text = String.Empty
            .TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.Text = String.Empty
            .TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
            .TextBox_建築物の床面積_増築_全体_床面積.Text = String.Empty
            .TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.Text = String.Empty
            .TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
            .TextBox_建築物の床面積_増築_増築部分_床面積.Text = String.Empty
            .TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.Text = String.Empty
            .TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
            .TextBox_建築物の床面積_改築_全体_床面積.Text = String.Empty
            .TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.Text = String.Empty
            .TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty
            .TextBox_建築物の床面積_改築_改築部分_床面積.Text = String.Empty
            .TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.Text = String.Empty
            .TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.Text = String.Empty

            ' Codes "1", "2" and "3" fill the new-build, extension and rebuild boxes respectively.
            ' For example, with "2" the six extension boxes (whole building and extended part,
            ' three areas each) receive values, and the new-build and rebuild boxes keep the empty
            ' text set above. There is no Case Else, so any other code leaves all fifteen boxes
            ' empty.
            Select Case plan.第三面.工事種別
                Case "1" '新築
                    .TextBox_建築物の床面積_新築_床面積.DecimalValue = plan.第四面.建築物の床面積.新築_床面積
                    .TextBox_建築物の床面積_新築_開放部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.新築_開放部分を除いた部分の床面積
                    .TextBox_建築物の床面積_新築_開放部分及び共用部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.新築_開放部分及び共用部分を除いた部分の床面積

                Case "2" '増築
                    .TextBox_建築物の床面積_増築_全体_床面積.DecimalValue = plan.第四面.建築物の床面積.増築_全体_床面積
                    .TextBox_建築物の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.増築_全体_開放部分を除いた部分の床面積
                    .TextBox_建築物の床面積_増築_全体_開放部分及び共用部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.増築_全体_開放部分及び共用部分を除いた部分の床面積
                    .TextBox_建築物の床面積_増築_増築部分_床面積.DecimalValue = plan.第四面.建築物の床面積.増築_増築部分_床面積
                    .TextBox_建築物の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.増築_増築部分_開放部分を除いた部分の床面積
                    .TextBox_建築物の床面積_増築_増築部分_開放部分及び共用部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.増築_増築部分_開放部分及び共用部分を除いた部分の床面積

                Case "3" '改築
                    .TextBox_建築物の床面積_改築_全体_床面積.DecimalValue = plan.第四面.建築物の床面積.改築_全体_床面積
                    .TextBox_建築物の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.改築_全体_開放部分を除いた部分の床面積
                    .TextBox_建築物の床面積_改築_全体_開放部分及び共用部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.改築_全体_開放部分及び共用部分を除いた部分の床面積
                    .TextBox_建築物の床面積_改築_改築部分_床面積.DecimalValue = plan.第四面.建築物の床面積.改築_改築部分_床面積
                    .TextBox_建築物の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.改築_改築部分_開放部分を除いた部分の床面積
                    .TextBox_建築物の床面積_改築_改築部分_開放部分及び共用部分を除いた部分の床面積.DecimalValue = plan.第四面.建築物の床面積.改築_改築部分_開放部分及び共用部分を除いた部分の床面積

            End Select


            ' All four usage buttons are cleared first, so an unrecognised usage code ends with no
            ' button selected.
            .RadioButton_建築物の用途_非住宅建築物.Checked = False
            .RadioButton_建築物の用途_複合建築物.Checked = False
            .RadioButton_建築物の用途_一戸建ての住宅.Checked = False
            .RadioButton_建築物の用途_共同住宅等.Checked = False

            ' Codes "1" to "4" select the non-residential, mixed-use, detached-house and
            ' apartment-type buttons in that order, and any other value selects nothing.
            Select Case plan.第四面.建築物のエネルギー消費性能.建築物の用途
                Case "1"
                    .RadioButton_建築物の用途_非住宅建築物.Checked = True
                Case "2"
                    .RadioButton_建築物の用途_複合建築物.Checked = True
                Case "3"
                    .RadioButton_建築物の用途_一戸建ての住宅.Checked = True
                Case "4"
                    .RadioButton_建築物の用途_共同住宅等.Checked = True
            End Select

            ' The six non-residential buttons and the text box for the minister-approved method
            ' are reset together, because the standard chosen below decides which of them get
            ' filled.
            .RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Checked = False
            .RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Checked = False
            .RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Checked = False
            .RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Checked = False
            .RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Checked = False
            .RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Checked = False
            .TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Text = String.Empty
            ' Only standard "2" reads the model-building-method code, and only standard "3" copies
            ' the minister-approved method text. For example, standard "2" with model code "1"
            ' checks 適用した基準_2 and モデル建物法_1 and leaves the text empty. Standard "1" or "4" leaves
            ' both model buttons clear even if the plan stores a model code.
            Select Case plan.第四面.建築物のエネルギー消費性能.非住宅部分.適用した基準
                Case "1"
                    .RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_1.Checked = True
                Case "2"
                    .RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_2.Checked = True
                    ' A model code other than "1" or "2" leaves both model buttons unchecked while
                    ' 適用した基準_2 stays checked.
                    Select Case plan.第四面.建築物のエネルギー消費性能.非住宅部分.モデル建物法
                        Case "1"
                            .RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1.Checked = True
                        Case "2"
                            .RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_2.Checked = True
                    End Select
                Case "3"
                    .RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_3.Checked = True
                    .TextBox_建築物のエネルギー消費性能_非住宅部分_国土交通大臣が認める方法及びその結果.Text = plan.第四面.建築物のエネルギー消費性能.非住宅部分.国土交通大臣が認める方法及びその結果
                Case "4"
                    .RadioButton_建築物のエネルギー消費性能_非住宅部分_適用した基準_4.Checked = True
            End Select

            ' The envelope heat-loss item has seven standards, and all of them are cleared
            ' together with the item's method text before one is set.
            .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Checked = False
            .TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty
            ' Only standard "4" copies the minister-approved method text for this item. With any
            ' other code the text box keeps the empty value assigned above, even if the plan holds
            ' text.
            Select Case plan.第四面.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.適用した基準
                Case "1"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1.Checked = True
                Case "2"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2.Checked = True
                Case "3"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3.Checked = True
                Case "4"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4.Checked = True
                    .TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果.Text = plan.第四面.建築物のエネルギー消費性能.住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項.国土交通大臣が認める方法及びその結果
                Case "5"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5.Checked = True
                Case "6"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6.Checked = True
                Case "7"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7.Checked = True
            End Select

            ' The primary-energy item follows the same pattern with five standards, and again only
            ' standard "4" copies the method text.
            .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Checked = False
            .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Checked = False
            .TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty
            ' The combo box value is assigned outside the Select Case, so it is set whatever
            ' standard code the plan stores.
            .ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等.SelectedValue = plan.第四面.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.基準省令第4条第3項に掲げる数値の区分等
            Select Case plan.第四面.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.適用した基準
                Case "1"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1.Checked = True
                Case "2"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2.Checked = True
                Case "3"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3.Checked = True
                Case "4"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4.Checked = True
                    .TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = plan.第四面.建築物のエネルギー消費性能.住宅部分_一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果
                Case "5"
                    .RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5.Checked = True
            End Select

            ' The primary-energy and envelope summary values are copied with no reset and no
            ' condition. Each box shows what the plan holds, whatever usage or standards were
            ' selected above.
            .TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分_設計一次エネルギー消費量
            .TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分_基準一次エネルギー消費量
            .TextBox_一次エネルギー消費量集計表_住戸部分_BEI.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分_BEI
            .TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_設計一次エネルギー消費量
            .TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_基準一次エネルギー消費量
            .TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住戸部分合計_BEI
            .TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住宅共用部_設計一次エネルギー消費量
            .TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.住宅共用部_基準一次エネルギー消費量
            .TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_設計一次エネルギー消費量
            .TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_基準一次エネルギー消費量
            .TextBox_一次エネルギー消費量集計表_非住宅部分_BEI.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_BEI
            .TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.非住宅部分_BEI_基準値
            .TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.合計_設計一次エネルギー消費量
            .TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量.DecimalValue = plan.第四面.建築物のエネルギー消費性能.一次エネルギー消費量.合計_基準一次エネルギー消費量


            ' The envelope values for the detached house and for apartment-type buildings are both
            ' loaded, whichever usage button is checked.
            .TextBox_外皮性能集計表_外皮基準値_UA.DecimalValue = plan.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_UA
            .TextBox_外皮性能集計表_外皮基準値_HAC.DecimalValue = plan.第四面.建築物のエネルギー消費性能.外皮性能.外皮基準値_HAC
            .TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA.DecimalValue = plan.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_一戸建ての住宅_UA
            .TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC.DecimalValue = plan.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_一戸建ての住宅_HAC
            .TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_1.DecimalValue = plan.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_1
            .TextBox_外皮性能集計表_外皮設計値_共同住宅等_UA_2.DecimalValue = plan.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_UA_2
            .TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_1.DecimalValue = plan.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_1
            .TextBox_外皮性能集計表_外皮設計値_共同住宅等_HAC_2.DecimalValue = plan.第四面.建築物のエネルギー消費性能.外皮性能.外皮設計値_共同住宅等_HAC_2


            ' The two remark areas and the free remarks text are copied directly and are not
            ' derived from the floor areas above.
            .TextBox_備考_複合建築物における非住宅部分の床面積.DecimalValue = plan.第四面.備考.複合建築物における非住宅部分の床面積
            .TextBox_備考_上記床面積から開放部分を除いた床面積.DecimalValue = plan.第四面.備考.上記床面積から開放部分を除いた床面積
            .TextBox_備考_備考.Text = plan.第四面.備考.備考
        End With

    End Sub


    '建築物に関する事項でフォーカスが外れたら保存
    Private Sub TabPage_建築物に関する事項_Leave(sender As Object, e As EventArgs) Handles TabPage_建築物に関する事項.Leave

        ' Catching here keeps a failure in the save from escaping the Leave event handler. The
        ' exception is passed to ErrorCatch.OnError instead.
        Try
            Save_建築物に関する事項()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try


    End Sub

End Class
