Partial Class 申請書作成画面_計画書_第四面_集約版
    Inherits MasterUserControl

    Friend WithEvents RadioButton_建築物のエネルギー消費性能_非住宅部分_モデル建物法_1 As NormalRadioButton
    Friend WithEvents Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_2 As NormalLabel
    Friend WithEvents Panel_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_2 As NormalRadioButton
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_1 As NormalRadioButton
    Friend WithEvents TextBox_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_国土交通大臣が認める方法及びその結果 As NormalTextBox
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_5 As NormalRadioButton
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_4 As NormalRadioButton
    Friend WithEvents Label_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項 As NormalLabel
    Friend WithEvents Label_建築物のエネルギー消費性能_住宅部分 As NormalLabel
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_6 As NormalRadioButton
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_3 As NormalRadioButton
    Friend WithEvents Panel_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_3 As NormalRadioButton
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_2 As NormalRadioButton
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_1 As NormalRadioButton
    Friend WithEvents TextBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_国土交通大臣が認める方法及びその結果 As NormalTextBox
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_4 As NormalRadioButton
    Friend WithEvents Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項 As NormalLabel
    Friend WithEvents Label_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等 As NormalLabel
    Friend WithEvents ComboBox_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_基準省令第4条第3項に掲げる数値の区分等 As NormalComboBox
    Friend WithEvents TableLayoutPanel_外皮性能集計表 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_外皮性能集計表 As NormalLabel
    Friend WithEvents Label_外皮性能集計表_外皮基準値 As NormalLabel
    Friend WithEvents Label_外皮性能集計表_外皮設計値 As NormalLabel
    Friend WithEvents Panel_外皮性能集計表_外皮基準値 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_外皮性能集計表_外皮基準値_HAC As NumberTextBox
    Friend WithEvents TextBox_外皮性能集計表_外皮基準値_UA As NumberTextBox
    Friend WithEvents Label_外皮性能集計表_外皮基準値_HAC As NormalLabel
    Friend WithEvents Label_外皮性能集計表_外皮基準値_UA As NormalLabel
    Friend WithEvents Label_外皮性能集計表_外皮設計値一戸建ての住宅 As NormalLabel
    Friend WithEvents Label_外皮性能集計表_外皮設計値_共同住宅等 As NormalLabel
    Friend WithEvents Label_外皮性能集計表_外皮設計値_UA As NormalLabel
    Friend WithEvents Label_外皮性能集計表_外皮設計値_HAC As NormalLabel
    Friend WithEvents TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_HAC As NumberTextBox
    Friend WithEvents TextBox_外皮性能集計表_外皮設計値一戸建ての住宅_UA As NumberTextBox
    Friend WithEvents NormalLabel9 As NormalLabel
End Class
