' A user-control page that edits the fifth face of a plan document held in the 申請書_計画書 entity. The
' constructor loads the entity into the controls through SetValues, and Save_非住宅部分に関する事項 writes
' the controls back into the same 第五面 object. Save runs when the tab page is left and again before
' a preview, which raises Preview with GetReport as the callback. At load time, 第三面.工事種別 decides
' which floor-area boxes are editable and whether the 附則 options may be chosen. Buttons for use
' slots 1 through 4 each open a selection dialog that fills that slot's category label and summary
' box.
Partial Public Class 申請書作成画面_計画書_第五面
    Inherits MasterUserControl

    ''' <summary>
    ''' Shared by load and save: SetValues reads 計画書 from this object, and Save writes into 計画書.第五面
    ''' reached through it, so edits land in the object the caller passed in.
    ''' </summary>
    Public Property 申請書_計画書 As Entity.申請書_計画書

    Public Sub New()
        ' The fresh entity goes through the same path as the other constructor, so SetValues needs
        ' its 計画書, 第三面 and 第五面 sub-objects to be non-Nothing.
        Me.New(New Entity.申請書_計画書())
    End Sub

    Public Sub New(ByVal entity As Entity.申請書_計画書)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        申請書_計画書 = entity
        ' This must follow InitializeComponent, because SetValues writes into controls that only
        ' exist once the designer code has run.
        SetValues(申請書_計画書.計画書)
    End Sub

    Private Sub 申請書作成画面_計画書_第五面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            ' Starts keyboard focus on the first use summary box. Any failure here is routed to
            ' ErrorCatch.OnError, like every other handler in this class.
            Me.ActiveControl = TextBox_非住宅部分の用途_概要_1
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Every section follows one pattern. First each control is reset to disabled, empty or
    ''' unchecked, then only the controls matching the stored selection code are enabled and filled.
    ''' Loading a record therefore never leaves values from an earlier state behind.
    ''' </summary>
    Private Sub SetValues(ByVal entity As Entity.計画書)
        With entity

            ' The category codes go into labels, not text boxes. They change only through the
            ' selection dialogs below.
            Me.Label_非住宅部分の用途_区分_1.Text = .第五面.非住宅部分の用途.区分1
            Me.Label_非住宅部分の用途_区分_2.Text = .第五面.非住宅部分の用途.区分2
            Me.Label_非住宅部分の用途_区分_3.Text = .第五面.非住宅部分の用途.区分3
            Me.Label_非住宅部分の用途_区分_4.Text = .第五面.非住宅部分の用途.区分4
            Me.Label_非住宅部分の用途_区分_5.Text = .第五面.非住宅部分の用途.区分5
            Me.TextBox_非住宅部分の用途_概要_1.Text = .第五面.非住宅部分の用途.概要1
            Me.TextBox_非住宅部分の用途_概要_2.Text = .第五面.非住宅部分の用途.概要2
            Me.TextBox_非住宅部分の用途_概要_3.Text = .第五面.非住宅部分の用途.概要3
            Me.TextBox_非住宅部分の用途_概要_4.Text = .第五面.非住宅部分の用途.概要4
            Me.TextBox_非住宅部分の用途_概要_5.Text = .第五面.非住宅部分の用途.概要5

            ' All ten floor-area boxes start disabled. A 工事種別 outside "1", "2" and "3" leaves
            ' every one of them disabled and empty.
            Me.TextBox_非住宅部分の床面積_新築_床面積.Enabled = False
            Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Enabled = False
            Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Enabled = False
            Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Enabled = False
            Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Enabled = False
            Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Enabled = False
            Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.Enabled = False
            Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Enabled = False
            Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Enabled = False
            Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Enabled = False

            ' Save copies the DecimalValue of all ten boxes whether or not they are enabled.
            ' Clearing the text here means the boxes of the groups not chosen hold no text when
            ' they are read back.
            Me.TextBox_非住宅部分の床面積_新築_床面積.Text = String.Empty
            Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Text = String.Empty
            Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Text = String.Empty
            Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Text = String.Empty
            Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Text = String.Empty
            Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Text = String.Empty
            Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.Text = String.Empty
            Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Text = String.Empty
            Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Text = String.Empty
            Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Text = String.Empty

            ' Example: 工事種別 "2" enables and fills only the four 増築 boxes, one pair for the whole
            ' building and one for the extension. The two 新築 boxes and four 改築 boxes stay disabled
            ' and empty.
            Select Case .第三面.工事種別
                Case "1"
                    Me.TextBox_非住宅部分の床面積_新築_床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_新築_床面積.DecimalValue = .第五面.非住宅部分の床面積.新築_床面積
                    Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.DecimalValue = .第五面.非住宅部分の床面積.新築_開放部分を除いた部分の床面積
                Case "2"
                    Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_増築_全体_床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_増築_全体_床面積.DecimalValue = .第五面.非住宅部分の床面積.増築_全体_床面積
                    Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalValue = .第五面.非住宅部分の床面積.増築_全体_開放部分を除いた部分の床面積
                    Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.DecimalValue = .第五面.非住宅部分の床面積.増築_増築部分_床面積
                    Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalValue = .第五面.非住宅部分の床面積.増築_増築部分_開放部分を除いた部分の床面積

                Case "3"
                    Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_改築_全体_床面積.Enabled = True
                    Me.TextBox_非住宅部分の床面積_改築_全体_床面積.DecimalValue = .第五面.非住宅部分の床面積.改築_全体_床面積
                    Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.DecimalValue = .第五面.非住宅部分の床面積.改築_改築部分_床面積
                    Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalValue = .第五面.非住宅部分の床面積.改築_全体_開放部分を除いた部分の床面積
                    Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalValue = .第五面.非住宅部分の床面積.改築_改築部分_開放部分を除いた部分の床面積
            End Select

            ' The three 附則 radio buttons are re-enabled and unchecked, and both completion-date
            ' controls are disabled and cleared. The branch below then picks at most one option.
            Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Enabled = True
            Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Checked = False
            Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Enabled = True
            Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Checked = False
            Me.RadioButton_基準省令附則第3条の適用の有無_無.Enabled = True
            Me.RadioButton_基準省令附則第3条の適用の有無_無.Checked = False
            Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Enabled = False
            Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.SetValue(Nothing)
            Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Enabled = False
            Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.SetValue(Nothing)

            ' When 工事種別 is "1", the stored 適用の有無 is ignored: 無 is forced and the other two options
            ' are locked. The next Save therefore always writes "0" with no completion date.
            If .第三面.工事種別 = "1" Then
                Me.RadioButton_基準省令附則第3条の適用の有無_無.Checked = True
                Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Enabled = False
                Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Enabled = False
                Me.Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Enabled = False
                Me.Label_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Enabled = False

            ' Otherwise the stored code picks an option: "1" and "2" also enable and fill their
            ' own completion-date control, and "0" has no date. Any other code, such as Nothing,
            ' leaves all three unchecked, and Save then writes Nothing back.
            ElseIf .第五面.基準省令附則第3条の適用の有無.適用の有無 = "1" Then
                Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Checked = True
                Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.Enabled = True
                Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.SetValue(.第五面.基準省令附則第3条の適用の有無.竣工年月日)
            ElseIf .第五面.基準省令附則第3条の適用の有無.適用の有無 = "2" Then
                Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Checked = True
                Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.Enabled = True
                Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.SetValue(.第五面.基準省令附則第3条の適用の有無.竣工年月日)

            ElseIf .第五面.基準省令附則第3条の適用の有無.適用の有無 = "0" Then
                Me.RadioButton_基準省令附則第3条の適用の有無_無.Checked = True
            End If

            ' Same reset-then-select pattern for the primary energy section. All three options are
            ' unchecked and all five inputs are disabled and emptied before the stored choice is
            ' applied.
            Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Checked = False
            Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Checked = False
            Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Checked = False

            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Enabled = False
            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Enabled = False
            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Enabled = False
            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Enabled = False
            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = False

            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Text = String.Empty
            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Text = String.Empty
            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Text = String.Empty
            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Text = String.Empty
            Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = String.Empty

            ' Code "1" enables three numeric boxes, "2" enables only the ロ BEI box, and "3"
            ' enables the free-text box. The single BEI field is shown in whichever BEI box
            ' matches the code, "1" or "2".
            Select Case .第五面.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択
                Case "1"
                    Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Checked = True
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.Enabled = True
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.Enabled = True
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.Enabled = True
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.DecimalValue = .第五面.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.DecimalValue = .第五面.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.DecimalValue = .第五面.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI
                Case "2"
                    Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Checked = True
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.Enabled = True
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.DecimalValue = .第五面.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI
                Case "3"
                    Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Checked = True
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Enabled = True
                    Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text = .第五面.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果
            End Select

            ' The remark is loaded unconditionally, outside every selection branch.
            Me.TextBox_備考.Text = .第五面.備考

        End With
    End Sub

#Region "保存処理"

    ''' <summary>
    ''' 非住宅部分に関する事項─更新処理
    ''' </summary>
    Private Sub TabPage_非住宅部分に関する事項_Leave(sender As Object, e As EventArgs) Handles TabPage_非住宅部分に関する事項.Leave
        ' Leaving the tab page commits the edits into the entity, so other pages that read the
        ' same object see the current values.
        Try
            Save_非住宅部分に関する事項()
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Floor areas and use slots are copied unconditionally, and the ten area values follow from
    ''' which boxes SetValues filled. The two radio sections are cleared first and then filled only
    ''' from the checked option.
    ''' </summary>
    Private Sub Save_非住宅部分に関する事項()
        Dim regist As Entity.計画書_第五面 = 申請書_計画書.計画書.第五面

        regist.非住宅部分の用途.区分1 = Me.Label_非住宅部分の用途_区分_1.Text
        regist.非住宅部分の用途.区分2 = Me.Label_非住宅部分の用途_区分_2.Text
        regist.非住宅部分の用途.区分3 = Me.Label_非住宅部分の用途_区分_3.Text
        regist.非住宅部分の用途.区分4 = Me.Label_非住宅部分の用途_区分_4.Text
        regist.非住宅部分の用途.区分5 = Me.Label_非住宅部分の用途_区分_5.Text
        regist.非住宅部分の用途.概要1 = Me.TextBox_非住宅部分の用途_概要_1.Text
        regist.非住宅部分の用途.概要2 = Me.TextBox_非住宅部分の用途_概要_2.Text
        regist.非住宅部分の用途.概要3 = Me.TextBox_非住宅部分の用途_概要_3.Text
        regist.非住宅部分の用途.概要4 = Me.TextBox_非住宅部分の用途_概要_4.Text
        regist.非住宅部分の用途.概要5 = Me.TextBox_非住宅部分の用途_概要_5.Text
        regist.非住宅部分の床面積.新築_床面積 = Me.TextBox_非住宅部分の床面積_新築_床面積.DecimalValue
        regist.非住宅部分の床面積.新築_開放部分を除いた部分の床面積 = Me.TextBox_非住宅部分の床面積_新築_開放部分を除いた部分の床面積.DecimalValue
        regist.非住宅部分の床面積.増築_全体_床面積 = Me.TextBox_非住宅部分の床面積_増築_全体_床面積.DecimalValue
        regist.非住宅部分の床面積.増築_全体_開放部分を除いた部分の床面積 = Me.TextBox_非住宅部分の床面積_増築_全体_開放部分を除いた部分の床面積.DecimalValue
        regist.非住宅部分の床面積.増築_増築部分_床面積 = Me.TextBox_非住宅部分の床面積_増築_増築部分_床面積.DecimalValue
        regist.非住宅部分の床面積.増築_増築部分_開放部分を除いた部分の床面積 = Me.TextBox_非住宅部分の床面積_増築_増築部分_開放部分を除いた部分の床面積.DecimalValue
        regist.非住宅部分の床面積.改築_全体_床面積 = Me.TextBox_非住宅部分の床面積_改築_全体_床面積.DecimalValue
        regist.非住宅部分の床面積.改築_全体_開放部分を除いた部分の床面積 = Me.TextBox_非住宅部分の床面積_改築_全体_開放部分を除いた部分の床面積.DecimalValue
        regist.非住宅部分の床面積.改築_改築部分_床面積 = Me.TextBox_非住宅部分の床面積_改築_改築部分_床面積.DecimalValue
        regist.非住宅部分の床面積.改築_改築部分_開放部分を除いた部分の床面積 = Me.TextBox_非住宅部分の床面積_改築_改築部分_開放部分を除いた部分の床面積.DecimalValue

        ' Both fields are reset first, so if no option is checked they stay Nothing. A date left
        ' in the control of the option that is not checked is discarded.
        regist.基準省令附則第3条の適用の有無.適用の有無 = Nothing
        regist.基準省令附則第3条の適用の有無.竣工年月日 = Nothing

        ' Only the date control that belongs to the checked option is read. Option 無 ("0") stores
        ' no date at all.
        If Me.RadioButton_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有.Checked Then
            regist.基準省令附則第3条の適用の有無.適用の有無 = "1"
            regist.基準省令附則第3条の適用の有無.竣工年月日 = Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_竣工年月日.GetValue()

        ElseIf Me.RadioButton_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有.Checked Then
            regist.基準省令附則第3条の適用の有無.適用の有無 = "2"
            regist.基準省令附則第3条の適用の有無.竣工年月日 = Me.JapaneseCalendarControl_基準省令附則第3条の適用の有無_令和４年改正基準省令附則第２項の適用有_竣工年月日.GetValue()

        ElseIf Me.RadioButton_基準省令附則第3条の適用の有無_無.Checked Then
            regist.基準省令附則第3条の適用の有無.適用の有無 = "0"
        End If

        'レコード初期化
        regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = String.Empty
        regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量 = Nothing
        regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量 = Nothing
        regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI = Nothing
        regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果 = String.Empty

        '値を登録
        If Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準.Checked Then
            regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = "1"
            regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.基準一次エネルギー消費量 = Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量.DecimalValue
            regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.設計一次エネルギー消費量 = Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_設計一次エネルギー消費量.DecimalValue
            regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI = Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI.DecimalValue

        ElseIf Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準.Checked Then
            ' Example: choosing ロ stores "2" and the ロ BEI value only. 基準一次エネルギー消費量 and
            ' 設計一次エネルギー消費量 keep the Nothing set by the reset above, even if the イ boxes still show
            ' numbers.
            regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = "2"
            regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.BEI = Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI.DecimalValue

        ElseIf Me.RadioButton_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Checked Then
            regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.一次エネルギー消費量に関する事項_選択 = "3"
            regist.非住宅部分のエネルギー消費性能.一次エネルギー消費量に関する事項.国土交通大臣が認める方法及びその結果 = Me.TextBox_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果.Text

        End If

        ' The remark is saved unconditionally, matching how SetValues loads it.
        regist.備考 = Me.TextBox_備考.Text
    End Sub

#End Region

#Region "プレビュー"

    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            ' Saving first makes the entity hold the on-screen values before the preview handler
            ' runs. The handler receives GetReport, which it calls with a file path.
            Save_非住宅部分に関する事項()
            RaiseEvent Preview(AddressOf GetReport)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the preview from an XML file, not from the entity. The file at filePath must contain
    ''' 計画書/第五面 nodes, which feed the XMLDataSource of the 計画書_第5面 report. The document takes its
    ''' name from 申請書種別名 of the same entity behind the 申請書_計画書 property.
    ''' </summary>
    Private Function GetReport(ByVal filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        Dim report = New GrapeCity.ActiveReports.Document.SectionDocument() With {.Name = Me._申請書_計画書.申請書種別名}

        Dim subreport5 = New Reports.計画書_第5面()
        subreport5.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//計画書/第五面")
        ' Run generates the subreport's pages. Only after that can they be copied into the
        ' returned SectionDocument.
        subreport5.Run()
        report.Pages.AddRange(subreport5.Document.Pages)

        Return report
    End Function

#End Region

    Private Sub Button_非住宅部分の用途_区分_1_Click(sender As Object, e As EventArgs) Handles Button_非住宅部分の用途_区分_1.Click
        Try
            ' Each click opens a new modal dialog owned by this control. If the user confirms, the
            ' selected Key becomes the category code, and the Value, passed through strCut with
            ' 100, becomes the summary text. A form shown with ShowDialog is not disposed when it
            ' closes, so it is disposed explicitly here.
            Dim frm As New 用途区分選択ダイアログ
            frm.ShowDialog(Me)
            If frm.IsCancel = False Then
                Me.Label_非住宅部分の用途_区分_1.Text = frm.Selected.Key
                Me.TextBox_非住宅部分の用途_概要_1.Text = strCut(frm.Selected.Value, 100)
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' Same dialog flow as slot 1, writing into the slot 2 label and summary box.
    ''' </summary>
    Private Sub Button_非住宅部分の用途_区分_2_Click(sender As Object, e As EventArgs) Handles Button_非住宅部分の用途_区分_2.Click
        Try
            Dim frm As New 用途区分選択ダイアログ
            frm.ShowDialog(Me)
            If frm.IsCancel = False Then
                Me.Label_非住宅部分の用途_区分_2.Text = frm.Selected.Key
                Me.TextBox_非住宅部分の用途_概要_2.Text = strCut(frm.Selected.Value, 100)
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog flow as slot 1, writing into the slot 3 label and summary box.
    ''' </summary>
    Private Sub Button_用途区分選択非住宅部分の用途_区分_3_Click(sender As Object, e As EventArgs) Handles Button_非住宅部分の用途_区分_3.Click
        Try
            Dim frm As New 用途区分選択ダイアログ
            frm.ShowDialog(Me)
            If frm.IsCancel = False Then
                Me.Label_非住宅部分の用途_区分_3.Text = frm.Selected.Key
                Me.TextBox_非住宅部分の用途_概要_3.Text = strCut(frm.Selected.Value, 100)
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog flow as slot 1, writing into the slot 4 label and summary box.
    ''' </summary>
    Private Sub Button_非住宅部分の用途_区分_4_Click(sender As Object, e As EventArgs) Handles Button_非住宅部分の用途_区分_4.Click
        Try
            Dim frm As New 用途区分選択ダイアログ
            frm.ShowDialog(Me)
            If frm.IsCancel = False Then
                Me.Label_非住宅部分の用途_区分_4.Text = frm.Selected.Key
                Me.TextBox_非住宅部分の用途_概要_4.Text = strCut(frm.Selected.Value, 100)
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub
End Class
