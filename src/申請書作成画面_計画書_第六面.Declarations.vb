Imports GrapeCity.ActiveReports.Document
Imports JALMETRO.Utility.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 申請書作成画面_計画書_第六面
    Inherits MasterUserControl

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''申請書_計画書オブジェクト

    ''プレビュー時イベント
    Public Event_Preview As Action(Of Func(Of String, SectionDocument))

End Class
