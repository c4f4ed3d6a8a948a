Namespace Reports
''' <summary>
''' 第五面 (住戸に関する事項) の帳票. One page per 住戸 of //計画書/第五面/住戸に関する事項.
''' </summary>
Partial Public Class 計画書_第5面_集約版

    'レポート デザイナーで必要です。
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Rewritten on every Detail.Format with the application's report version string, so each 住戸
    ''' page carries the same value.
    ''' </summary>
    Private WithEvents TextBox_バージョン As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Filled only when the 外皮 code is "1", and from the building-wide 外皮基準値_UA under 第四面 rather
    ''' than from the current 住戸 node.
    ''' </summary>
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Ticked with "■" when the 外皮 code is "2". No figures accompany this box.
    ''' </summary>
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_冷房期の平均日射熱取得率_基準値 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準_外皮平均熱貫流率_基準値 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準_BEI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Ticked when the primary-energy code is "3". Like the other specification boxes, it is a mark
    ''' only.
    ''' </summary>
    Private WithEvents TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    ''' <summary>
    ''' InitializeComponent creates the designer sections. Because Detail is declared WithEvents,
    ''' assigning it there attaches Detail_Format, which then runs once per 住戸 record.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own and leaves disposal entirely to the base report.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Runs for each 住戸. A box is ticked by writing "■" into its text box; 計算_仕様 "1" (計算)
    ''' ticks the (1) box with its figures, "2" (仕様基準) the (2) box and "3" (誘導仕様基準) the (3) box.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Field paths with no leading slash resolve against the current 住戸 record. The absolute
        ' "/申請書/..." paths read the same document-level values for every 住戸.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource
        ' バージョン
        Me.TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport

        ' The same controls print every 住戸, so the previous 住戸's ticks and figures are cleared first.
        For Each c In Me.Detail.Controls
            ' Only unbound text boxes are reset. A box with a DataField is filled from the data
            ' source by the report itself, so clearing it here would be pointless.
            Dim tb = TryCast(c, GrapeCity.ActiveReports.SectionReportModel.TextBox)
            If tb Is Nothing OrElse Not String.IsNullOrEmpty(tb.DataField) Then Continue For
            ' For example, "■" left by the previous 住戸 becomes "□", an unticked "□" stays "□", and
            ' any other text, such as a figure, becomes empty.
            tb.Text = If(tb.Text = "■" OrElse tb.Text = "□", "□", String.Empty)
        Next

        '外壁、窓等を通しての熱の損失の防止に関する事項
        Select Case NothingToEmpty(ds.Field("住戸のエネルギー消費性能/外壁_窓等を通しての熱の損失の防止に関する事項/計算_仕様", False))
            ' An empty or unrecognised code matches no Case, so every 外皮 box stays "□" and its
            ' figure boxes stay as the loop left them. Code "1" is the only route that prints
            ' numbers. The design UA and HAC come from this 住戸.
            Case "1"
                Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準.Text = "■"
                Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率.Value = NothingToEmpty(ds.Field("住戸のエネルギー消費性能/外壁_窓等を通しての熱の損失の防止に関する事項/外皮設計値_UA", False))
                Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率.Value = NothingToEmpty(ds.Field("住戸のエネルギー消費性能/外壁_窓等を通しての熱の損失の防止に関する事項/外皮設計値_HAC", False))
                ' 基準値 are the building's, kept on 第四面.
                Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_外皮平均熱貫流率_基準値.Value = NothingToEmpty(ds.Field("/申請書/計画書/第四面/建築物のエネルギー消費性能/外皮性能/外皮基準値_UA", False))
                Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_1_i_の基準_冷房期の平均日射熱取得率_基準値.Value = NothingToEmpty(ds.Field("/申請書/計画書/第四面/建築物のエネルギー消費性能/外皮性能/外皮基準値_HAC", False))
            ' Specification routes only place the tick, so no design or standard values appear for
            ' them.
            Case "2"
                Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_2_i_の基準.Text = "■"
            Case "3"
                Me.TextBox_住戸のエネルギー消費性能_外壁_窓等を通しての熱の損失の防止に関する事項_基準省令第1条第1項第2号イ_3_の基準.Text = "■"
        End Select

        '一次エネルギー消費量に関する事項
        Select Case NothingToEmpty(ds.Field("住戸のエネルギー消費性能/一次エネルギー消費量に関する事項/計算_仕様", False))
            ' The standard and design consumption and BEI all come from the current 住戸 node.
            ' Unlike the 外皮 case, nothing is read from 第四面 here.
            Case "1"
                Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準.Text = "■"
                Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_基準一次エネルギー消費量.Value = NothingToEmpty(ds.Field("住戸のエネルギー消費性能/一次エネルギー消費量に関する事項/基準一次エネルギー消費量", False))
                Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_設計一次エネルギー消費量.Value = NothingToEmpty(ds.Field("住戸のエネルギー消費性能/一次エネルギー消費量に関する事項/設計一次エネルギー消費量", False))
                Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_1_の基準_BEI.Value = NothingToEmpty(ds.Field("住戸のエネルギー消費性能/一次エネルギー消費量に関する事項/BEI", False))
            ' Code "2" ticks the (2) box only. The BEI figure box for this option is not written
            ' here.
            Case "2"
                Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_2_の基準.Text = "■"
            ' Code "3" ticks the (3) box. Any other code leaves all three primary-energy boxes
            ' unticked.
            Case "3"
                Me.TextBox_住戸のエネルギー消費性能_一次エネルギー消費量に関する事項_基準省令第1条第1項第2号ロ_3_の基準.Text = "■"
        End Select
    End Sub

End Class
End Namespace
