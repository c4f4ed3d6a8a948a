' Declares the controls of a partial user control that shows a primary-energy summary grid of
' NumberTextBox fields for standard consumption, design consumption and BEI across several
' building-part rows, with labels, two radio buttons and a panel for the non-residential section.
' The control also keeps a private 申請書_計画書 entity and exposes a public preview callback, both of
' which other parts of the class must set and use.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 申請書作成画面_計画書_第四面_集約版
    Inherits JALMETRO.MasterUserControl

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, Handles clauses elsewhere in the class bind to
    ''' whichever instance is assigned, and assigning a new instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label_備考_複合建築物における非住宅部分の床面積_単位 As JALMETRO.NormalLabel
    Friend WithEvents Panel_建築物のエネルギー消費性能_非住宅部分_モデル建物法 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_一次エネルギー消費量集計表 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_一次エネルギー消費量集計表 As JALMETRO.NormalLabel
    ''' <summary>
    ''' The 合計 row has only standard and design boxes; BEI boxes exist only for the 非住宅部分, 住戸部分合計
    ''' and 住戸部分 rows.
    ''' </summary>
    Friend WithEvents TextBox_一次エネルギー消費量集計表_合計_基準一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_合計_設計一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_非住宅部分_BEI As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_非住宅部分_基準一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_非住宅部分_設計一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_住宅共用部_基準一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_住宅共用部_設計一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_住戸部分合計_BEI As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_住戸部分合計_基準一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_住戸部分合計_設計一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents Label_一次エネルギー消費量集計表_住戸部分合計 As JALMETRO.NormalLabel
    Friend WithEvents TextBox_一次エネルギー消費量集計表_住戸部分_基準一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents TextBox_一次エネルギー消費量集計表_住戸部分_設計一次エネルギー消費量 As JALMETRO.NumberTextBox
    Friend WithEvents Label_一次エネルギー消費量集計表_住戸部分 As JALMETRO.NormalLabel
    Friend WithEvents Label_一次エネルギー消費量集計表_設計一次エネルギー消費量 As JALMETRO.NormalLabel
    Friend WithEvents Label_一次エネルギー消費量集計表_基準一次エネルギー消費量 As JALMETRO.NormalLabel
    Friend WithEvents Label_一次エネルギー消費量集計表_BEI As JALMETRO.NormalLabel
    ''' <summary>
    ''' The non-residential BEI is grouped in its own panel with a separate 基準値 box beside it.
    ''' </summary>
    Friend WithEvents Panel_一次エネルギー消費量集計表_非住宅部分_BEI As System.Windows.Forms.Panel
    Friend WithEvents TextBox_一次エネルギー消費量集計表_非住宅部分_BEI_基準値 As JALMETRO.NumberTextBox
    Friend WithEvents Label_一次エネルギー消費量集計表_非住宅部分_BEI_基準値 As JALMETRO.NormalLabel
    Friend WithEvents Label_一次エネルギー消費量集計表_非住宅部分_BEI As JALMETRO.NormalLabel
    Friend WithEvents TextBox_一次エネルギー消費量集計表_住戸部分_BEI As JALMETRO.NumberTextBox
    Friend WithEvents Label_一次エネルギー消費量集計表_住宅共用部 As JALMETRO.NormalLabel
    Friend WithEvents Label_一次エネルギー消費量集計表_非住宅部分 As JALMETRO.NormalLabel
    Friend WithEvents Label_一次エネルギー消費量集計表_合計 As JALMETRO.NormalLabel
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_一次エネルギー消費量に関する事項_適用した基準_5 As JALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_建築物のエネルギー消費性能_住宅部分_外壁_窓等を通しての熱の損失の防止に関する事項_適用した基準_7 As JALMETRO.NormalRadioButton
    Friend WithEvents Label_建築物のエネルギー消費性能_非住宅部分_適用した基準_注記_4 As JALMETRO.NormalLabel

    ''' <summary>
    ''' Held privately, so only code in this class's partial parts can read or replace the entity.
    ''' </summary>
    Private _申請書_計画書 As JALMETRO.Entity.申請書_計画書

    ''' <summary>
    ''' A public field rather than an event, so it is Nothing until assigned; the assigned action
    ''' receives a function that maps a string to an ActiveReports SectionDocument.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument))

End Class
