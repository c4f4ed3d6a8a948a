' Declares the labels of this plan-form control and a public delegate field through which a
' preview action is handed a function that turns a string into an ActiveReports SectionDocument.
Option Explicit On
Option Strict On
Imports GrapeCity.ActiveReports.Document
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 申請書作成画面_計画書_第五面
    Inherits JALMETRO.MasterUserControl

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to these labels.
    ''' </summary>
    Friend WithEvents Label_基準省令附則第3条の適用の有無_基準省令附則第３条の適用有_注意 As NormalLabel
    Friend WithEvents Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号ロの基準_BEI_説明 As NormalLabel
    Friend WithEvents Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_BEI_説明 As NormalLabel
    Friend WithEvents Label_非住宅部分のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第1号イの基準_基準一次エネルギー消費量_説明 As NormalLabel

#Region "フィールド"
#End Region

#Region "イベント"
    ''' <summary>
    ''' This is a plain field, not an Event, so it stays Nothing until assigned.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, SectionDocument))
#End Region

End Class
