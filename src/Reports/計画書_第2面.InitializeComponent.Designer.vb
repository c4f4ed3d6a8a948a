Namespace Reports
Partial Public Class 計画書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画書_第2面))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_バージョン = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築主_フリガナ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_勤務先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageBreak2 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak()
        Me.TextBox_設計者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_資格_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_建築士事務所名_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_資格_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label163 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label164 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label166 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label177 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_資格_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_資格_登録先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label246 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label247 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label251 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label252 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label268 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_確認の申請の申請_申請済 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label269 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_確認の申請の申請_未申請 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label270 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_構造計算適合性判定機関_申請済_左かっこ = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_確認の申請_申請済 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_構造計算適合性判定機関_申請済_右かっこ = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_構造計算適合性判定機関_未申請_左かっこ = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_確認の申請_未申請 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_構造計算適合性判定機関_未申請_右かっこ = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_フリガナ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_勤務先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_資格_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_登録先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の申請の申請_申請済, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の申請の申請_未申請, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_構造計算適合性判定機関_申請済_左かっこ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の申請_申請済, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_構造計算適合性判定機関_申請済_右かっこ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_構造計算適合性判定機関_未申請_左かっこ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の申請_未申請, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_構造計算適合性判定機関_未申請_右かっこ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.TextBox_バージョン})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'TextBox_バージョン
        '
        Me.TextBox_バージョン.CanGrow = False
        Me.TextBox_バージョン.Height = 0.1968504!
        Me.TextBox_バージョン.Left = 5.905512!
        Me.TextBox_バージョン.MultiLine = False
        Me.TextBox_バージョン.Name = "TextBox_バージョン"
        Me.TextBox_バージョン.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: bottom; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox_バージョン.Text = Nothing
        Me.TextBox_バージョン.Top = 0.1968504!
        Me.TextBox_バージョン.Width = 1.968504!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.TextBox_建築主_フリガナ, Me.TextBox_建築主_郵便番号, Me.TextBox_建築主_住所, Me.TextBox_建築主_電話番号, Me.TextBox_建築主_氏名, Me.Line2, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.TextBox_代理者_電話番号, Me.TextBox_代理者_住所, Me.TextBox_代理者_郵便番号, Me.TextBox_代理者_勤務先, Me.Label33, Me.Line7, Me.Label40, Me.Label47, Me.Line8, Me.Line9, Me.Label62, Me.Label61, Me.Line10, Me.Line11, Me.TextBox_備考, Me.TextBox_代理者_氏名, Me.TextBox_設計者_作成又は確認した設計図書, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label48, Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.TextBox_その他の設計者_設計者_1_電話番号, Me.TextBox_その他の設計者_設計者_1_所在地, Me.TextBox_その他の設計者_設計者_1_郵便番号, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名, Me.Label49, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.TextBox_その他の設計者_設計者_2_所在地, Me.Label76, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.TextBox_その他の設計者_設計者_3_所在地, Me.PageBreak2, Me.TextBox_設計者_電話番号, Me.TextBox_設計者_所在地, Me.TextBox_設計者_郵便番号, Me.TextBox_設計者_建築士事務所名_事務所名, Me.TextBox_設計者_資格_登録先, Me.TextBox_設計者_資格_登録番号, Me.Label14, Me.TextBox_設計者_建築士事務所名_登録先, Me.TextBox_設計者_建築士事務所名_登録番号, Me.Label15, Me.TextBox_設計者_氏名, Me.Label16, Me.Label17, Me.Label18, Me.TextBox_設計者_資格_種別, Me.Label41, Me.Label42, Me.Label43, Me.TextBox_設計者_建築士事務所名_種別, Me.Label44, Me.Label45, Me.TextBox_その他の設計者_設計者_1_資格_登録先, Me.Label46, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号, Me.Label56, Me.TextBox_その他の設計者_設計者_1_氏名, Me.Label57, Me.Label58, Me.Label59, Me.TextBox_その他の設計者_設計者_1_資格_種別, Me.Label60, Me.Label69, Me.Label70, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別, Me.Label71, Me.Label72, Me.TextBox_その他の設計者_設計者_1_資格_登録番号, Me.Label73, Me.Label74, Me.Label75, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label163, Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.Label168, Me.Label177, Me.Label178, Me.Label179, Me.Label180, Me.Label181, Me.TextBox_その他の設計者_設計者_2_資格_登録先, Me.TextBox_その他の設計者_設計者_2_資格_登録番号, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名, Me.TextBox_その他の設計者_設計者_2_氏名, Me.TextBox_その他の設計者_設計者_2_資格_種別, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別, Me.TextBox_その他の設計者_設計者_2_郵便番号, Me.TextBox_その他の設計者_設計者_2_電話番号, Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書, Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書, Me.TextBox_その他の設計者_設計者_3_電話番号, Me.TextBox_その他の設計者_設計者_3_郵便番号, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号, Me.TextBox_その他の設計者_設計者_3_資格_登録番号, Me.TextBox_その他の設計者_設計者_3_氏名, Me.TextBox_その他の設計者_設計者_3_資格_登録先, Me.TextBox_その他の設計者_設計者_3_資格_種別, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別, Me.Label245, Me.Label246, Me.Label247, Me.Label248, Me.Label249, Me.Label250, Me.Label251, Me.Label252, Me.Line6, Me.Label268, Me.TextBox_確認の申請の申請_申請済, Me.Label269, Me.TextBox_確認の申請の申請_未申請, Me.Label270, Me.Label_構造計算適合性判定機関_申請済_左かっこ, Me.TextBox_確認の申請_申請済, Me.Label_構造計算適合性判定機関_申請済_右かっこ, Me.Label_構造計算適合性判定機関_未申請_左かっこ, Me.TextBox_確認の申請_未申請, Me.Label_構造計算適合性判定機関_未申請_右かっこ, Me.Line3})
        Me.Detail.Height = 13.38583!
        Me.Detail.Name = "Detail"
        Me.Detail.Tag = ""
        '
        'Label1
        '
        Me.Label1.Height = 0.1599991!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 10.5pt; text-align: center; ddo-char-set: 1"
        Me.Label1.Text = "（第二面）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 8.27!
        '
        'Line1
        '
        Me.Line1.Height = 0.000110209!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.468!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.468!
        Me.Line1.Y2 = 0.4681102!
        '
        'Label2
        '
        Me.Label2.Height = 0.1599991!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.591!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "[建築主等に関する事項]"
        Me.Label2.Top = 0.308!
        Me.Label2.Width = 1.672!
        '
        'Label3
        '
        Me.Label3.Height = 0.1599991!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label3.Text = "【１.建築主】"
        Me.Label3.Top = 0.5208662!
        Me.Label3.Width = 0.8050001!
        '
        'Label4
        '
        Me.Label4.Height = 0.1599991!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.838189!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label4.Text = "【イ.氏名のフリガナ】"
        Me.Label4.Top = 0.6807087!
        Me.Label4.Width = 1.255906!
        '
        'Label5
        '
        Me.Label5.Height = 0.1599991!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.838189!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【ロ.氏名】"
        Me.Label5.Top = 0.9276566!
        Me.Label5.Width = 0.855!
        '
        'Label6
        '
        Me.Label6.Height = 0.1599991!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.838189!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "【ハ.郵便番号】"
        Me.Label6.Top = 1.174508!
        Me.Label6.Width = 1.043!
        '
        'Label7
        '
        Me.Label7.Height = 0.1599991!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.838189!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ニ.住所】"
        Me.Label7.Top = 1.334507!
        Me.Label7.Width = 1.043!
        '
        'Label8
        '
        Me.Label8.Height = 0.1599991!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.838189!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "【ホ.電話番号】"
        Me.Label8.Top = 1.581506!
        Me.Label8.Width = 1.043!
        '
        'TextBox_建築主_フリガナ
        '
        Me.TextBox_建築主_フリガナ.CanGrow = False
        Me.TextBox_建築主_フリガナ.Height = 0.2470002!
        Me.TextBox_建築主_フリガナ.Left = 2.007874!
        Me.TextBox_建築主_フリガナ.Name = "TextBox_建築主_フリガナ"
        Me.TextBox_建築主_フリガナ.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_フリガナ.Text = Nothing
        Me.TextBox_建築主_フリガナ.Top = 0.680811!
        Me.TextBox_建築主_フリガナ.Width = 5.905512!
        '
        'TextBox_建築主_郵便番号
        '
        Me.TextBox_建築主_郵便番号.CanGrow = False
        Me.TextBox_建築主_郵便番号.DataField = "建築主/郵便番号"
        Me.TextBox_建築主_郵便番号.Height = 0.1599991!
        Me.TextBox_建築主_郵便番号.Left = 2.023228!
        Me.TextBox_建築主_郵便番号.MultiLine = False
        Me.TextBox_建築主_郵便番号.Name = "TextBox_建築主_郵便番号"
        Me.TextBox_建築主_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_郵便番号.Text = Nothing
        Me.TextBox_建築主_郵便番号.Top = 1.174611!
        Me.TextBox_建築主_郵便番号.Width = 5.610016!
        '
        'TextBox_建築主_住所
        '
        Me.TextBox_建築主_住所.CanGrow = False
        Me.TextBox_建築主_住所.Height = 0.2470002!
        Me.TextBox_建築主_住所.Left = 2.023228!
        Me.TextBox_建築主_住所.Name = "TextBox_建築主_住所"
        Me.TextBox_建築主_住所.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_建築主_住所.Text = Nothing
        Me.TextBox_建築主_住所.Top = 1.33461!
        Me.TextBox_建築主_住所.Width = 5.610016!
        '
        'TextBox_建築主_電話番号
        '
        Me.TextBox_建築主_電話番号.CanGrow = False
        Me.TextBox_建築主_電話番号.DataField = "建築主/電話番号"
        Me.TextBox_建築主_電話番号.Height = 0.1599991!
        Me.TextBox_建築主_電話番号.Left = 2.023228!
        Me.TextBox_建築主_電話番号.MultiLine = False
        Me.TextBox_建築主_電話番号.Name = "TextBox_建築主_電話番号"
        Me.TextBox_建築主_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_電話番号.Text = Nothing
        Me.TextBox_建築主_電話番号.Top = 1.581609!
        Me.TextBox_建築主_電話番号.Width = 5.610016!
        '
        'TextBox_建築主_氏名
        '
        Me.TextBox_建築主_氏名.CanGrow = False
        Me.TextBox_建築主_氏名.Height = 0.2470002!
        Me.TextBox_建築主_氏名.Left = 2.007874!
        Me.TextBox_建築主_氏名.Name = "TextBox_建築主_氏名"
        Me.TextBox_建築主_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_氏名.Text = Nothing
        Me.TextBox_建築主_氏名.Top = 0.9277607!
        Me.TextBox_建築主_氏名.Width = 5.905512!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.793802!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 1.793802!
        Me.Line2.Y2 = 1.793802!
        '
        'Label19
        '
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.5913386!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label19.Text = "【５.備考】"
        Me.Label19.Top = 11.34567!
        Me.Label19.Width = 1.0!
        '
        'Label20
        '
        Me.Label20.Height = 0.1599989!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.838189!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label20.Text = "【ホ.電話番号】"
        Me.Label20.Top = 2.74252!
        Me.Label20.Width = 1.043!
        '
        'Label21
        '
        Me.Label21.Height = 0.1599991!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.838189!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label21.Text = "【イ.氏名】"
        Me.Label21.Top = 2.005118!
        Me.Label21.Width = 1.043!
        '
        'Label22
        '
        Me.Label22.Height = 0.1599991!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.8381889!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label22.Text = "【ロ.勤務先】"
        Me.Label22.Top = 2.165354!
        Me.Label22.Width = 1.042913!
        '
        'Label23
        '
        Me.Label23.Height = 0.1599991!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.838189!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label23.Text = "【ハ.郵便番号】"
        Me.Label23.Top = 2.335519!
        Me.Label23.Width = 1.042913!
        '
        'Label24
        '
        Me.Label24.Height = 0.1599991!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.838189!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label24.Text = "【ニ.住所】"
        Me.Label24.Top = 2.495518!
        Me.Label24.Width = 1.043!
        '
        'TextBox_代理者_電話番号
        '
        Me.TextBox_代理者_電話番号.CanGrow = False
        Me.TextBox_代理者_電話番号.DataField = "代理者/電話番号"
        Me.TextBox_代理者_電話番号.Height = 0.1599991!
        Me.TextBox_代理者_電話番号.Left = 2.023228!
        Me.TextBox_代理者_電話番号.MultiLine = False
        Me.TextBox_代理者_電話番号.Name = "TextBox_代理者_電話番号"
        Me.TextBox_代理者_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_電話番号.Text = Nothing
        Me.TextBox_代理者_電話番号.Top = 2.742518!
        Me.TextBox_代理者_電話番号.Width = 1.896!
        '
        'TextBox_代理者_住所
        '
        Me.TextBox_代理者_住所.CanGrow = False
        Me.TextBox_代理者_住所.Height = 0.2470002!
        Me.TextBox_代理者_住所.Left = 2.023228!
        Me.TextBox_代理者_住所.Name = "TextBox_代理者_住所"
        Me.TextBox_代理者_住所.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_代理者_住所.Text = Nothing
        Me.TextBox_代理者_住所.Top = 2.495516!
        Me.TextBox_代理者_住所.Width = 5.610016!
        '
        'TextBox_代理者_郵便番号
        '
        Me.TextBox_代理者_郵便番号.CanGrow = False
        Me.TextBox_代理者_郵便番号.DataField = "代理者/郵便番号"
        Me.TextBox_代理者_郵便番号.Height = 0.1599991!
        Me.TextBox_代理者_郵便番号.Left = 2.023228!
        Me.TextBox_代理者_郵便番号.MultiLine = False
        Me.TextBox_代理者_郵便番号.Name = "TextBox_代理者_郵便番号"
        Me.TextBox_代理者_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_郵便番号.Text = Nothing
        Me.TextBox_代理者_郵便番号.Top = 2.335518!
        Me.TextBox_代理者_郵便番号.Width = 5.610016!
        '
        'TextBox_代理者_勤務先
        '
        Me.TextBox_代理者_勤務先.CanGrow = False
        Me.TextBox_代理者_勤務先.DataField = "代理者/建築士事務所名_事務所名"
        Me.TextBox_代理者_勤務先.Height = 0.1599991!
        Me.TextBox_代理者_勤務先.Left = 2.023228!
        Me.TextBox_代理者_勤務先.MultiLine = False
        Me.TextBox_代理者_勤務先.Name = "TextBox_代理者_勤務先"
        Me.TextBox_代理者_勤務先.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_勤務先.Text = Nothing
        Me.TextBox_代理者_勤務先.Top = 2.165198!
        Me.TextBox_代理者_勤務先.Width = 5.858661!
        '
        'Label33
        '
        Me.Label33.Height = 0.1599991!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.5905512!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label33.Text = "【２.代理者】"
        Me.Label33.Top = 1.846802!
        Me.Label33.Width = 0.8050001!
        '
        'Line7
        '
        Me.Line7.Height = 0.0001950264!
        Me.Line7.Left = 0.5905512!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.95363!
        Me.Line7.Width = 7.283464!
        Me.Line7.X1 = 0.5905512!
        Me.Line7.X2 = 7.874016!
        Me.Line7.Y1 = 2.95363!
        Me.Line7.Y2 = 2.953825!
        '
        'Label40
        '
        Me.Label40.Height = 0.1599998!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.8385826!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label40.Text = "【ト.作成した設計図書】"
        Me.Label40.Top = 4.535755!
        Me.Label40.Width = 1.574803!
        '
        'Label47
        '
        Me.Label47.Height = 0.1599991!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.5905512!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label47.Text = "【３.設計者】"
        Me.Label47.Top = 3.008629!
        Me.Label47.Width = 0.8050001!
        '
        'Line8
        '
        Me.Line8.Height = 0.001001358!
        Me.Line8.Left = 0.5905512!
        Me.Line8.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.862251!
        Me.Line8.Width = 7.283464!
        Me.Line8.X1 = 0.5905512!
        Me.Line8.X2 = 7.874016!
        Me.Line8.Y1 = 4.862251!
        Me.Line8.Y2 = 4.863252!
        '
        'Line9
        '
        Me.Line9.Height = 0.0009999275!
        Me.Line9.Left = 0.5905512!
        Me.Line9.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 6.585502!
        Me.Line9.Width = 7.283464!
        Me.Line9.X1 = 0.5905512!
        Me.Line9.X2 = 7.874016!
        Me.Line9.Y1 = 6.585502!
        Me.Line9.Y2 = 6.586502!
        '
        'Label62
        '
        Me.Label62.Height = 0.1599991!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.7598426!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label62.Text = "（代表となる設計者）"
        Me.Label62.Top = 3.168747!
        Me.Label62.Width = 1.307!
        '
        'Label61
        '
        Me.Label61.Height = 0.1599989!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.7598425!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label61.Text = "（その他の設計者）"
        Me.Label61.Top = 4.914614!
        Me.Label61.Width = 1.307!
        '
        'Line10
        '
        Me.Line10.Height = 0.001001358!
        Me.Line10.Left = 0.5905512!
        Me.Line10.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 8.158396!
        Me.Line10.Width = 7.283465!
        Me.Line10.X1 = 0.5905512!
        Me.Line10.X2 = 7.874017!
        Me.Line10.Y1 = 8.158396!
        Me.Line10.Y2 = 8.159397!
        '
        'Line11
        '
        Me.Line11.Height = 0.001000404!
        Me.Line11.Left = 0.5907247!
        Me.Line11.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 10.41972!
        Me.Line11.Width = 7.283465!
        Me.Line11.X1 = 0.5907247!
        Me.Line11.X2 = 7.87419!
        Me.Line11.Y1 = 10.41972!
        Me.Line11.Y2 = 10.42072!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.Height = 1.220472!
        Me.TextBox_備考.Left = 1.615174!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 11.34558!
        Me.TextBox_備考.Width = 6.259842!
        '
        'TextBox_代理者_氏名
        '
        Me.TextBox_代理者_氏名.CanGrow = False
        Me.TextBox_代理者_氏名.DataField = "代理者/氏名"
        Me.TextBox_代理者_氏名.Height = 0.1599991!
        Me.TextBox_代理者_氏名.Left = 2.023228!
        Me.TextBox_代理者_氏名.MultiLine = False
        Me.TextBox_代理者_氏名.Name = "TextBox_代理者_氏名"
        Me.TextBox_代理者_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_氏名.Text = Nothing
        Me.TextBox_代理者_氏名.Top = 2.004853!
        Me.TextBox_代理者_氏名.Width = 5.858661!
        '
        'TextBox_設計者_作成又は確認した設計図書
        '
        Me.TextBox_設計者_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_設計者_作成又は確認した設計図書.DataField = "設計者/作成した設計図書"
        Me.TextBox_設計者_作成又は確認した設計図書.Height = 0.2537789!
        Me.TextBox_設計者_作成又は確認した設計図書.Left = 2.334646!
        Me.TextBox_設計者_作成又は確認した設計図書.Name = "TextBox_設計者_作成又は確認した設計図書"
        Me.TextBox_設計者_作成又は確認した設計図書.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_設計者_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_設計者_作成又は確認した設計図書.Top = 4.535755!
        Me.TextBox_設計者_作成又は確認した設計図書.Width = 5.121017!
        '
        'Label34
        '
        Me.Label34.Height = 0.1599989!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.8385826!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label34.Text = "【へ.電話番号】"
        Me.Label34.Top = 4.375755!
        Me.Label34.Width = 1.043!
        '
        'Label35
        '
        Me.Label35.Height = 0.1599991!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.8385826!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "【ロ.氏名】"
        Me.Label35.Top = 3.488746!
        Me.Label35.Width = 1.043!
        '
        'Label36
        '
        Me.Label36.Height = 0.1599989!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.8385826!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = "【ハ.建築士事務所名】"
        Me.Label36.Top = 3.648747!
        Me.Label36.Width = 1.307!
        '
        'Label37
        '
        Me.Label37.Height = 0.1599989!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.8385826!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label37.Text = "【ニ.郵便番号】"
        Me.Label37.Top = 3.968764!
        Me.Label37.Width = 1.043!
        '
        'Label38
        '
        Me.Label38.Height = 0.1599989!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.8385826!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = "【ホ.所在地】"
        Me.Label38.Top = 4.128761!
        Me.Label38.Width = 1.043!
        '
        'Label39
        '
        Me.Label39.Height = 0.1599989!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.8385826!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label39.Text = "【イ.資格】"
        Me.Label39.Top = 3.328748!
        Me.Label39.Width = 0.855!
        '
        'Label48
        '
        Me.Label48.Height = 0.1599989!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.8385828!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label48.Text = "【ト.作成した設計図書】"
        Me.Label48.Top = 6.281363!
        Me.Label48.Width = 1.430307!
        '
        'TextBox_その他の設計者_設計者_1_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.DataField = "その他の設計者/設計者[1]/作成した設計図書"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Height = 0.2537789!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Left = 2.344882!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_1_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Top = 6.281363!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Width = 5.121017!
        '
        'Label50
        '
        Me.Label50.Height = 0.1599989!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.8385828!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label50.Text = "【へ.電話番号】"
        Me.Label50.Top = 6.121365!
        Me.Label50.Width = 1.157307!
        '
        'Label51
        '
        Me.Label51.Height = 0.1599989!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.8385828!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label51.Text = "【ロ.氏名】"
        Me.Label51.Top = 5.234355!
        Me.Label51.Width = 1.043307!
        '
        'Label52
        '
        Me.Label52.Height = 0.1599989!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.8385828!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label52.Text = "【ハ.建築士事務所名】"
        Me.Label52.Top = 5.394356!
        Me.Label52.Width = 1.307!
        '
        'Label53
        '
        Me.Label53.Height = 0.1599989!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.8385828!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label53.Text = "【ニ.郵便番号】"
        Me.Label53.Top = 5.714356!
        Me.Label53.Width = 1.157307!
        '
        'Label54
        '
        Me.Label54.Height = 0.1599989!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.8385828!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label54.Text = "【ホ.所在地】"
        Me.Label54.Top = 5.874356!
        Me.Label54.Width = 1.157307!
        '
        'Label55
        '
        Me.Label55.Height = 0.1599989!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.8385828!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label55.Text = "【イ.資格】"
        Me.Label55.Top = 5.074358!
        Me.Label55.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_1_電話番号
        '
        Me.TextBox_その他の設計者_設計者_1_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_電話番号.DataField = "その他の設計者/設計者[1]/電話番号"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_電話番号.Left = 2.033858!
        Me.TextBox_その他の設計者_設計者_1_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_電話番号.Name = "TextBox_その他の設計者_設計者_1_電話番号"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_電話番号.Top = 6.121365!
        Me.TextBox_その他の設計者_設計者_1_電話番号.Width = 5.610016!
        '
        'TextBox_その他の設計者_設計者_1_所在地
        '
        Me.TextBox_その他の設計者_設計者_1_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_所在地.Height = 0.2470002!
        Me.TextBox_その他の設計者_設計者_1_所在地.Left = 2.033858!
        Me.TextBox_その他の設計者_設計者_1_所在地.Name = "TextBox_その他の設計者_設計者_1_所在地"
        Me.TextBox_その他の設計者_設計者_1_所在地.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_所在地.Top = 5.874352!
        Me.TextBox_その他の設計者_設計者_1_所在地.Width = 5.610016!
        '
        'TextBox_その他の設計者_設計者_1_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_1_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_郵便番号.DataField = "その他の設計者/設計者[1]/郵便番号"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Left = 2.033858!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Name = "TextBox_その他の設計者_設計者_1_郵便番号"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Top = 5.714355!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Width = 5.610016!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[1]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Left = 2.033858!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Top = 5.554355!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Width = 5.858661!
        '
        'Label49
        '
        Me.Label49.Height = 0.1599989!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.8464568!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label49.Text = "【ト.作成した設計図書】"
        Me.Label49.Top = 7.853411!
        Me.Label49.Width = 1.57111!
        '
        'Label63
        '
        Me.Label63.Height = 0.1599989!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.8464568!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label63.Text = "【へ.電話番号】"
        Me.Label63.Top = 7.69341!
        Me.Label63.Width = 1.15711!
        '
        'Label64
        '
        Me.Label64.Height = 0.1599989!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.8464568!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label64.Text = "【ロ.氏名】"
        Me.Label64.Top = 6.806408!
        Me.Label64.Width = 1.04311!
        '
        'Label65
        '
        Me.Label65.Height = 0.1599989!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.8464568!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label65.Text = "【ハ.建築士事務所名】"
        Me.Label65.Top = 6.966408!
        Me.Label65.Width = 1.307!
        '
        'Label66
        '
        Me.Label66.Height = 0.1599989!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.8464568!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label66.Text = "【ニ.郵便番号】"
        Me.Label66.Top = 7.28641!
        Me.Label66.Width = 1.15711!
        '
        'Label67
        '
        Me.Label67.Height = 0.1599989!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.8464568!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label67.Text = "【ホ.所在地】"
        Me.Label67.Top = 7.446407!
        Me.Label67.Width = 1.15711!
        '
        'Label68
        '
        Me.Label68.Height = 0.1599989!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.8464568!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label68.Text = "【イ.資格】"
        Me.Label68.Top = 6.646411!
        Me.Label68.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_2_所在地
        '
        Me.TextBox_その他の設計者_設計者_2_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_所在地.Height = 0.2470002!
        Me.TextBox_その他の設計者_設計者_2_所在地.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_2_所在地.Name = "TextBox_その他の設計者_設計者_2_所在地"
        Me.TextBox_その他の設計者_設計者_2_所在地.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_所在地.Top = 7.446404!
        Me.TextBox_その他の設計者_設計者_2_所在地.Width = 5.610016!
        '
        'Label76
        '
        Me.Label76.Height = 0.1599989!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.8464568!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label76.Text = "【ト.作成した設計図書】"
        Me.Label76.Top = 9.422308!
        Me.Label76.Width = 1.507088!
        '
        'Label77
        '
        Me.Label77.Height = 0.1599989!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.8464568!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label77.Text = "【へ.電話番号】"
        Me.Label77.Top = 9.262308!
        Me.Label77.Width = 0.9800875!
        '
        'Label78
        '
        Me.Label78.Height = 0.1599989!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.8464568!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label78.Text = "【ロ.氏名】"
        Me.Label78.Top = 8.375309!
        Me.Label78.Width = 1.043087!
        '
        'Label79
        '
        Me.Label79.Height = 0.1599989!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.8464568!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label79.Text = "【ハ.建築士事務所名】"
        Me.Label79.Top = 8.535309!
        Me.Label79.Width = 1.307!
        '
        'Label80
        '
        Me.Label80.Height = 0.1599989!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.8464568!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label80.Text = "【ニ.郵便番号】"
        Me.Label80.Top = 8.855309!
        Me.Label80.Width = 1.043087!
        '
        'Label81
        '
        Me.Label81.Height = 0.1599989!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.8464568!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label81.Text = "【ホ.所在地】"
        Me.Label81.Top = 9.015308!
        Me.Label81.Width = 1.043087!
        '
        'Label82
        '
        Me.Label82.Height = 0.1599989!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.8464568!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label82.Text = "【イ.資格】"
        Me.Label82.Top = 8.215309!
        Me.Label82.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_3_所在地
        '
        Me.TextBox_その他の設計者_設計者_3_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_所在地.Height = 0.2470002!
        Me.TextBox_その他の設計者_設計者_3_所在地.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_3_所在地.Name = "TextBox_その他の設計者_設計者_3_所在地"
        Me.TextBox_その他の設計者_設計者_3_所在地.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_所在地.Top = 9.015308!
        Me.TextBox_その他の設計者_設計者_3_所在地.Width = 5.610016!
        '
        'PageBreak2
        '
        Me.PageBreak2.Height = 0.01!
        Me.PageBreak2.Left = 0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(6.0!, 0.01!)
        Me.PageBreak2.Top = 10.04546!
        Me.PageBreak2.Width = 6.0!
        '
        'TextBox_設計者_電話番号
        '
        Me.TextBox_設計者_電話番号.CanGrow = False
        Me.TextBox_設計者_電話番号.DataField = "設計者/電話番号"
        Me.TextBox_設計者_電話番号.Height = 0.1599991!
        Me.TextBox_設計者_電話番号.Left = 2.023622!
        Me.TextBox_設計者_電話番号.MultiLine = False
        Me.TextBox_設計者_電話番号.Name = "TextBox_設計者_電話番号"
        Me.TextBox_設計者_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_電話番号.Text = Nothing
        Me.TextBox_設計者_電話番号.Top = 4.375762!
        Me.TextBox_設計者_電話番号.Width = 5.610016!
        '
        'TextBox_設計者_所在地
        '
        Me.TextBox_設計者_所在地.CanGrow = False
        Me.TextBox_設計者_所在地.Height = 0.2470002!
        Me.TextBox_設計者_所在地.Left = 2.023622!
        Me.TextBox_設計者_所在地.Name = "TextBox_設計者_所在地"
        Me.TextBox_設計者_所在地.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_設計者_所在地.Text = Nothing
        Me.TextBox_設計者_所在地.Top = 4.128769!
        Me.TextBox_設計者_所在地.Width = 5.610016!
        '
        'TextBox_設計者_郵便番号
        '
        Me.TextBox_設計者_郵便番号.CanGrow = False
        Me.TextBox_設計者_郵便番号.DataField = "設計者/郵便番号"
        Me.TextBox_設計者_郵便番号.Height = 0.1599991!
        Me.TextBox_設計者_郵便番号.Left = 2.023622!
        Me.TextBox_設計者_郵便番号.MultiLine = False
        Me.TextBox_設計者_郵便番号.Name = "TextBox_設計者_郵便番号"
        Me.TextBox_設計者_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_郵便番号.Text = Nothing
        Me.TextBox_設計者_郵便番号.Top = 3.968771!
        Me.TextBox_設計者_郵便番号.Width = 5.610016!
        '
        'TextBox_設計者_建築士事務所名_事務所名
        '
        Me.TextBox_設計者_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_事務所名.DataField = "設計者/建築士事務所名_事務所名"
        Me.TextBox_設計者_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_事務所名.Left = 2.023622!
        Me.TextBox_設計者_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_事務所名.Name = "TextBox_設計者_建築士事務所名_事務所名"
        Me.TextBox_設計者_建築士事務所名_事務所名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_事務所名.Top = 3.808763!
        Me.TextBox_設計者_建築士事務所名_事務所名.Width = 5.858661!
        '
        'TextBox_設計者_資格_登録先
        '
        Me.TextBox_設計者_資格_登録先.CanGrow = False
        Me.TextBox_設計者_資格_登録先.DataField = "設計者/資格_登録先"
        Me.TextBox_設計者_資格_登録先.Height = 0.1599989!
        Me.TextBox_設計者_資格_登録先.Left = 4.119559!
        Me.TextBox_設計者_資格_登録先.MultiLine = False
        Me.TextBox_設計者_資格_登録先.Name = "TextBox_設計者_資格_登録先"
        Me.TextBox_設計者_資格_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_資格_登録先.Text = Nothing
        Me.TextBox_設計者_資格_登録先.Top = 3.328707!
        Me.TextBox_設計者_資格_登録先.Width = 0.865!
        '
        'TextBox_設計者_資格_登録番号
        '
        Me.TextBox_設計者_資格_登録番号.CanGrow = False
        Me.TextBox_設計者_資格_登録番号.DataField = "設計者/資格_登録番号"
        Me.TextBox_設計者_資格_登録番号.Height = 0.1599989!
        Me.TextBox_設計者_資格_登録番号.Left = 5.562559!
        Me.TextBox_設計者_資格_登録番号.MultiLine = False
        Me.TextBox_設計者_資格_登録番号.Name = "TextBox_設計者_資格_登録番号"
        Me.TextBox_設計者_資格_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_資格_登録番号.Text = Nothing
        Me.TextBox_設計者_資格_登録番号.Top = 3.328707!
        Me.TextBox_設計者_資格_登録番号.Width = 1.344001!
        '
        'Label14
        '
        Me.Label14.Height = 0.1599702!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.89656!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label14.Text = "知事登録第"
        Me.Label14.Top = 3.648785!
        Me.Label14.Width = 0.6659985!
        '
        'TextBox_設計者_建築士事務所名_登録先
        '
        Me.TextBox_設計者_建築士事務所名_登録先.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_登録先.DataField = "設計者/建築士事務所名_登録先"
        Me.TextBox_設計者_建築士事務所名_登録先.Height = 0.1599695!
        Me.TextBox_設計者_建築士事務所名_登録先.Left = 4.11956!
        Me.TextBox_設計者_建築士事務所名_登録先.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_登録先.Name = "TextBox_設計者_建築士事務所名_登録先"
        Me.TextBox_設計者_建築士事務所名_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_登録先.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_登録先.Top = 3.648769!
        Me.TextBox_設計者_建築士事務所名_登録先.Width = 0.6350007!
        '
        'TextBox_設計者_建築士事務所名_登録番号
        '
        Me.TextBox_設計者_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_登録番号.DataField = "設計者/建築士事務所名_登録番号"
        Me.TextBox_設計者_建築士事務所名_登録番号.Height = 0.1599695!
        Me.TextBox_設計者_建築士事務所名_登録番号.Left = 5.562559!
        Me.TextBox_設計者_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_登録番号.Name = "TextBox_設計者_建築士事務所名_登録番号"
        Me.TextBox_設計者_建築士事務所名_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_登録番号.Top = 3.648774!
        Me.TextBox_設計者_建築士事務所名_登録番号.Width = 1.344001!
        '
        'Label15
        '
        Me.Label15.Height = 0.1599695!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 6.90656!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label15.Text = "号"
        Me.Label15.Top = 3.648769!
        Me.Label15.Width = 0.1989999!
        '
        'TextBox_設計者_氏名
        '
        Me.TextBox_設計者_氏名.CanGrow = False
        Me.TextBox_設計者_氏名.DataField = "設計者/氏名"
        Me.TextBox_設計者_氏名.Height = 0.1599991!
        Me.TextBox_設計者_氏名.Left = 2.023622!
        Me.TextBox_設計者_氏名.MultiLine = False
        Me.TextBox_設計者_氏名.Name = "TextBox_設計者_氏名"
        Me.TextBox_設計者_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_氏名.Text = Nothing
        Me.TextBox_設計者_氏名.Top = 3.488747!
        Me.TextBox_設計者_氏名.Width = 5.858661!
        '
        'Label16
        '
        Me.Label16.Height = 0.1599991!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.69556!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "）建築士"
        Me.Label16.Top = 3.328707!
        Me.Label16.Width = 1.224!
        '
        'Label17
        '
        Me.Label17.Height = 0.1599991!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 6.90656!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "号"
        Me.Label17.Top = 3.328707!
        Me.Label17.Width = 0.1989999!
        '
        'Label18
        '
        Me.Label18.Height = 0.1599998!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.145559!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label18.Text = "登録第"
        Me.Label18.Top = 3.328707!
        Me.Label18.Width = 0.4169993!
        '
        'TextBox_設計者_資格_種別
        '
        Me.TextBox_設計者_資格_種別.CanGrow = False
        Me.TextBox_設計者_資格_種別.DataField = "設計者/資格_種別"
        Me.TextBox_設計者_資格_種別.Height = 0.1599991!
        Me.TextBox_設計者_資格_種別.Left = 2.227559!
        Me.TextBox_設計者_資格_種別.MultiLine = False
        Me.TextBox_設計者_資格_種別.Name = "TextBox_設計者_資格_種別"
        Me.TextBox_設計者_資格_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_資格_種別.Text = Nothing
        Me.TextBox_設計者_資格_種別.Top = 3.328699!
        Me.TextBox_設計者_資格_種別.Width = 0.4680002!
        '
        'Label41
        '
        Me.Label41.Height = 0.1599991!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.919559!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label41.Text = "（"
        Me.Label41.Top = 3.328707!
        Me.Label41.Width = 0.2!
        '
        'Label42
        '
        Me.Label42.Height = 0.1599991!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.98456!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label42.Text = "）"
        Me.Label42.Top = 3.328707!
        Me.Label42.Width = 0.1610003!
        '
        'Label43
        '
        Me.Label43.Height = 0.1599695!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 2.69556!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label43.Text = "）建築士事務所"
        Me.Label43.Top = 3.648777!
        Me.Label43.Width = 1.224!
        '
        'TextBox_設計者_建築士事務所名_種別
        '
        Me.TextBox_設計者_建築士事務所名_種別.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_種別.DataField = "設計者/建築士事務所名_種別"
        Me.TextBox_設計者_建築士事務所名_種別.Height = 0.1599695!
        Me.TextBox_設計者_建築士事務所名_種別.Left = 2.227559!
        Me.TextBox_設計者_建築士事務所名_種別.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_種別.Name = "TextBox_設計者_建築士事務所名_種別"
        Me.TextBox_設計者_建築士事務所名_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_種別.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_種別.Top = 3.648777!
        Me.TextBox_設計者_建築士事務所名_種別.Width = 0.4680002!
        '
        'Label44
        '
        Me.Label44.Height = 0.1599695!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.91956!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label44.Text = "（"
        Me.Label44.Top = 3.648777!
        Me.Label44.Width = 0.1999998!
        '
        'Label45
        '
        Me.Label45.Height = 0.1599695!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 4.754561!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label45.Text = "）"
        Me.Label45.Top = 3.648769!
        Me.Label45.Width = 0.1420012!
        '
        'TextBox_その他の設計者_設計者_1_資格_登録先
        '
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.DataField = "その他の設計者/設計者[1]/資格_登録先"
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.Left = 4.119496!
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.Name = "TextBox_その他の設計者_設計者_1_資格_登録先"
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.Top = 5.074499!
        Me.TextBox_その他の設計者_設計者_1_資格_登録先.Width = 0.865!
        '
        'Label46
        '
        Me.Label46.Height = 0.1599998!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 4.902799!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label46.Text = "知事登録第"
        Me.Label46.Top = 5.39417!
        Me.Label46.Width = 0.6659985!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_登録先
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.DataField = "その他の設計者/設計者[1]/建築士事務所名_登録先"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.Left = 4.125795!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_登録先"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.Top = 5.39417!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先.Width = 0.6350007!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[1]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Left = 5.568795!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Top = 5.39417!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Width = 1.344001!
        '
        'Label56
        '
        Me.Label56.Height = 0.1599991!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 6.916796!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label56.Text = "号"
        Me.Label56.Top = 5.39417!
        Me.Label56.Width = 0.1989999!
        '
        'TextBox_その他の設計者_設計者_1_氏名
        '
        Me.TextBox_その他の設計者_設計者_1_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_氏名.DataField = "その他の設計者/設計者[1]/氏名"
        Me.TextBox_その他の設計者_設計者_1_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_氏名.Left = 2.033858!
        Me.TextBox_その他の設計者_設計者_1_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_氏名.Name = "TextBox_その他の設計者_設計者_1_氏名"
        Me.TextBox_その他の設計者_設計者_1_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_氏名.Top = 5.234356!
        Me.TextBox_その他の設計者_設計者_1_氏名.Width = 5.830709!
        '
        'Label57
        '
        Me.Label57.Height = 0.1599991!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 2.695498!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label57.Text = "）建築士"
        Me.Label57.Top = 5.074499!
        Me.Label57.Width = 1.224!
        '
        'Label58
        '
        Me.Label58.Height = 0.1599991!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 6.910497!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label58.Text = "号"
        Me.Label58.Top = 5.074499!
        Me.Label58.Width = 0.1989999!
        '
        'Label59
        '
        Me.Label59.Height = 0.1599998!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 5.145496!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label59.Text = "登録第"
        Me.Label59.Top = 5.074499!
        Me.Label59.Width = 0.4169993!
        '
        'TextBox_その他の設計者_設計者_1_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_1_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_種別.DataField = "その他の設計者/設計者[1]/資格_種別"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Left = 2.231496!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Name = "TextBox_その他の設計者_設計者_1_資格_種別"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Top = 5.074491!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Width = 0.4680002!
        '
        'Label60
        '
        Me.Label60.Height = 0.1599991!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 3.923496!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label60.Text = "（"
        Me.Label60.Top = 5.074499!
        Me.Label60.Width = 0.2!
        '
        'Label69
        '
        Me.Label69.Height = 0.1599991!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 4.984495!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label69.Text = "）"
        Me.Label69.Top = 5.074499!
        Me.Label69.Width = 0.1610003!
        '
        'Label70
        '
        Me.Label70.Height = 0.1599991!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 2.701796!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label70.Text = "）建築士事務所"
        Me.Label70.Top = 5.394175!
        Me.Label70.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.DataField = "その他の設計者/設計者[1]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Left = 2.237795!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Top = 5.394175!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Width = 0.4680002!
        '
        'Label71
        '
        Me.Label71.Height = 0.1599991!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 3.929795!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label71.Text = "（"
        Me.Label71.Top = 5.394175!
        Me.Label71.Width = 0.2!
        '
        'Label72
        '
        Me.Label72.Height = 0.1599991!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.760796!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label72.Text = "）"
        Me.Label72.Top = 5.39417!
        Me.Label72.Width = 0.1420012!
        '
        'TextBox_その他の設計者_設計者_1_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.DataField = "その他の設計者/設計者[1]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Left = 5.562496!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Name = "TextBox_その他の設計者_設計者_1_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Top = 5.07449!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Width = 1.344001!
        '
        'Label73
        '
        Me.Label73.Height = 0.1599998!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.894199!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label73.Text = "知事登録第"
        Me.Label73.Top = 6.966293!
        Me.Label73.Width = 0.6659985!
        '
        'Label74
        '
        Me.Label74.Height = 0.1599991!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 6.904199!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label74.Text = "号"
        Me.Label74.Top = 6.966293!
        Me.Label74.Width = 0.1989999!
        '
        'Label75
        '
        Me.Label75.Height = 0.1599991!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 2.693197!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label75.Text = "）建築士"
        Me.Label75.Top = 6.64623!
        Me.Label75.Width = 1.224!
        '
        'Label83
        '
        Me.Label83.Height = 0.1599991!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 6.904199!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label83.Text = "号"
        Me.Label83.Top = 6.64623!
        Me.Label83.Width = 0.1989999!
        '
        'Label84
        '
        Me.Label84.Height = 0.1599998!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 5.143196!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label84.Text = "登録第"
        Me.Label84.Top = 6.64623!
        Me.Label84.Width = 0.4169993!
        '
        'Label85
        '
        Me.Label85.Height = 0.1599991!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 3.917197!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label85.Text = "（"
        Me.Label85.Top = 6.64623!
        Me.Label85.Width = 0.2!
        '
        'Label86
        '
        Me.Label86.Height = 0.1599991!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 4.982197!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label86.Text = "）"
        Me.Label86.Top = 6.64623!
        Me.Label86.Width = 0.1610003!
        '
        'Label87
        '
        Me.Label87.Height = 0.1599991!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 2.693197!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label87.Text = "）建築士事務所"
        Me.Label87.Top = 6.9663!
        Me.Label87.Width = 1.224!
        '
        'Label88
        '
        Me.Label88.Height = 0.1599991!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 3.917197!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label88.Text = "（"
        Me.Label88.Top = 6.9663!
        Me.Label88.Width = 0.2!
        '
        'Label163
        '
        Me.Label163.Height = 0.1599991!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 4.752198!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label163.Text = "）"
        Me.Label163.Top = 6.966293!
        Me.Label163.Width = 0.1420012!
        '
        'Label164
        '
        Me.Label164.Height = 0.1599998!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 4.915437!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label164.Text = "知事登録第"
        Me.Label164.Top = 8.535206!
        Me.Label164.Width = 0.6659985!
        '
        'Label165
        '
        Me.Label165.Height = 0.1599991!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 6.914435!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label165.Text = "号"
        Me.Label165.Top = 8.535206!
        Me.Label165.Width = 0.1989999!
        '
        'Label166
        '
        Me.Label166.Height = 0.1599991!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 2.714435!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label166.Text = "）建築士"
        Me.Label166.Top = 8.215145!
        Me.Label166.Width = 1.224!
        '
        'Label167
        '
        Me.Label167.Height = 0.1599991!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 6.914435!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label167.Text = "号"
        Me.Label167.Top = 8.215145!
        Me.Label167.Width = 0.1989999!
        '
        'Label168
        '
        Me.Label168.Height = 0.1599998!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 5.164435!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label168.Text = "登録第"
        Me.Label168.Top = 8.215145!
        Me.Label168.Width = 0.4169993!
        '
        'Label177
        '
        Me.Label177.Height = 0.1599991!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 3.927433!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label177.Text = "（"
        Me.Label177.Top = 8.215145!
        Me.Label177.Width = 0.2!
        '
        'Label178
        '
        Me.Label178.Height = 0.1599991!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 5.003434!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label178.Text = "）"
        Me.Label178.Top = 8.215145!
        Me.Label178.Width = 0.1610003!
        '
        'Label179
        '
        Me.Label179.Height = 0.1599991!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 2.714434!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label179.Text = "）建築士事務所"
        Me.Label179.Top = 8.535213!
        Me.Label179.Width = 1.224!
        '
        'Label180
        '
        Me.Label180.Height = 0.1599991!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 3.927433!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label180.Text = "（"
        Me.Label180.Top = 8.535213!
        Me.Label180.Width = 0.2!
        '
        'Label181
        '
        Me.Label181.Height = 0.1599991!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 4.773434!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label181.Text = "）"
        Me.Label181.Top = 8.535206!
        Me.Label181.Width = 0.1420012!
        '
        'TextBox_その他の設計者_設計者_2_資格_登録先
        '
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.DataField = "その他の設計者/設計者[2]/資格_登録先"
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.Left = 4.117197!
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.Name = "TextBox_その他の設計者_設計者_2_資格_登録先"
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.Top = 6.646237!
        Me.TextBox_その他の設計者_設計者_2_資格_登録先.Width = 0.865!
        '
        'TextBox_その他の設計者_設計者_2_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.DataField = "その他の設計者/設計者[2]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Left = 5.560198!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Name = "TextBox_その他の設計者_設計者_2_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Top = 6.646228!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Width = 1.344001!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[2]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Left = 5.560198!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Top = 6.966302!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Width = 1.344001!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_登録先
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.DataField = "その他の設計者/設計者[2]/建築士事務所名_登録先"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.Left = 4.117197!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_登録先"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.Top = 6.966302!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先.Width = 0.6350007!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[2]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Top = 7.126404!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Width = 5.830709!
        '
        'TextBox_その他の設計者_設計者_2_氏名
        '
        Me.TextBox_その他の設計者_設計者_2_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_氏名.DataField = "その他の設計者/設計者[2]/氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_氏名.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_2_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_氏名.Name = "TextBox_その他の設計者_設計者_2_氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_氏名.Top = 6.806408!
        Me.TextBox_その他の設計者_設計者_2_氏名.Width = 5.858661!
        '
        'TextBox_その他の設計者_設計者_2_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_2_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.DataField = "その他の設計者/設計者[2]/資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Left = 2.225197!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Name = "TextBox_その他の設計者_設計者_2_資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Top = 6.64623!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Width = 0.4680002!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.DataField = "その他の設計者/設計者[2]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Left = 2.225197!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Top = 6.966307!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Width = 0.4680002!
        '
        'TextBox_その他の設計者_設計者_2_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_2_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_郵便番号.DataField = "その他の設計者/設計者[2]/郵便番号"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Name = "TextBox_その他の設計者_設計者_2_郵便番号"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Top = 7.286404!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Width = 5.610016!
        '
        'TextBox_その他の設計者_設計者_2_電話番号
        '
        Me.TextBox_その他の設計者_設計者_2_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.DataField = "その他の設計者/設計者[2]/電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_2_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.Name = "TextBox_その他の設計者_設計者_2_電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_電話番号.Top = 7.693411!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Width = 5.610016!
        '
        'TextBox_その他の設計者_設計者_2_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.DataField = "その他の設計者/設計者[2]/作成した設計図書"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Height = 0.2537789!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Left = 2.34252!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_2_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Top = 7.853411!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Width = 5.121017!
        '
        'TextBox_その他の設計者_設計者_3_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.DataField = "その他の設計者/設計者[3]/作成した設計図書"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Height = 0.2537789!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Left = 2.34252!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_3_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Top = 9.422308!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Width = 5.121017!
        '
        'TextBox_その他の設計者_設計者_3_電話番号
        '
        Me.TextBox_その他の設計者_設計者_3_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_電話番号.DataField = "その他の設計者/設計者[3]/電話番号"
        Me.TextBox_その他の設計者_設計者_3_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_電話番号.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_3_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_電話番号.Name = "TextBox_その他の設計者_設計者_3_電話番号"
        Me.TextBox_その他の設計者_設計者_3_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_電話番号.Top = 9.262308!
        Me.TextBox_その他の設計者_設計者_3_電話番号.Width = 5.610016!
        '
        'TextBox_その他の設計者_設計者_3_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_3_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_郵便番号.DataField = "その他の設計者/設計者[3]/郵便番号"
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_3_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Name = "TextBox_その他の設計者_設計者_3_郵便番号"
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Top = 8.855303!
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Width = 5.610016!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[3]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Top = 8.695301!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Width = 5.858661!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_登録先
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.DataField = "その他の設計者/設計者[3]/建築士事務所名_登録先"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.Left = 4.138435!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_登録先"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.Top = 8.535206!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先.Width = 0.6350007!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[3]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Left = 5.581435!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Top = 8.535206!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Width = 1.344001!
        '
        'TextBox_その他の設計者_設計者_3_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.DataField = "その他の設計者/設計者[3]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Left = 5.581435!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Name = "TextBox_その他の設計者_設計者_3_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Top = 8.215136!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Width = 1.344001!
        '
        'TextBox_その他の設計者_設計者_3_氏名
        '
        Me.TextBox_その他の設計者_設計者_3_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_氏名.DataField = "その他の設計者/設計者[3]/氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_氏名.Left = 2.031496!
        Me.TextBox_その他の設計者_設計者_3_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_氏名.Name = "TextBox_その他の設計者_設計者_3_氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_氏名.Top = 8.375307!
        Me.TextBox_その他の設計者_設計者_3_氏名.Width = 5.858661!
        '
        'TextBox_その他の設計者_設計者_3_資格_登録先
        '
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.DataField = "その他の設計者/設計者[3]/資格_登録先"
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.Left = 4.138435!
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.Name = "TextBox_その他の設計者_設計者_3_資格_登録先"
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.Top = 8.215147!
        Me.TextBox_その他の設計者_設計者_3_資格_登録先.Width = 0.865!
        '
        'TextBox_その他の設計者_設計者_3_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_3_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.DataField = "その他の設計者/設計者[3]/資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Left = 2.235433!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Name = "TextBox_その他の設計者_設計者_3_資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Top = 8.215137!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Width = 0.4680002!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.DataField = "その他の設計者/設計者[3]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Left = 2.235433!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Top = 8.535212!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Width = 0.4680002!
        '
        'Label245
        '
        Me.Label245.Height = 0.16!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 2.027559!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label245.Text = "（"
        Me.Label245.Top = 3.328707!
        Me.Label245.Width = 0.2!
        '
        'Label246
        '
        Me.Label246.Height = 0.1599704!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 2.027559!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label246.Text = "（"
        Me.Label246.Top = 3.648785!
        Me.Label246.Width = 0.2!
        '
        'Label247
        '
        Me.Label247.Height = 0.16!
        Me.Label247.HyperLink = Nothing
        Me.Label247.Left = 2.031497!
        Me.Label247.Name = "Label247"
        Me.Label247.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label247.Text = "（"
        Me.Label247.Top = 5.07449!
        Me.Label247.Width = 0.2!
        '
        'Label248
        '
        Me.Label248.Height = 0.16!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 2.037796!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label248.Text = "（"
        Me.Label248.Top = 5.394175!
        Me.Label248.Width = 0.2!
        '
        'Label249
        '
        Me.Label249.Height = 0.16!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 2.025197!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label249.Text = "（"
        Me.Label249.Top = 6.64623!
        Me.Label249.Width = 0.2!
        '
        'Label250
        '
        Me.Label250.Height = 0.16!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 2.025197!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label250.Text = "（"
        Me.Label250.Top = 6.96631!
        Me.Label250.Width = 0.2!
        '
        'Label251
        '
        Me.Label251.Height = 0.16!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 2.035433!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label251.Text = "（"
        Me.Label251.Top = 8.215136!
        Me.Label251.Width = 0.2!
        '
        'Label252
        '
        Me.Label252.Height = 0.16!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 2.035433!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label252.Text = "（"
        Me.Label252.Top = 8.535213!
        Me.Label252.Width = 0.2!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.5913386!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 11.29267!
        Me.Line6.Width = 7.283465!
        Me.Line6.X1 = 0.5913386!
        Me.Line6.X2 = 7.874804!
        Me.Line6.Y1 = 11.29267!
        Me.Line6.Y2 = 11.29267!
        '
        'Label268
        '
        Me.Label268.Height = 0.1599903!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 0.5911735!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label268.Text = "【４.確認の申請】"
        Me.Label268.Top = 10.50308!
        Me.Label268.Width = 1.796!
        '
        'TextBox_確認の申請の申請_申請済
        '
        Me.TextBox_確認の申請の申請_申請済.CanGrow = False
        Me.TextBox_確認の申請の申請_申請済.Height = 0.16!
        Me.TextBox_確認の申請の申請_申請済.Left = 0.8714334!
        Me.TextBox_確認の申請の申請_申請済.MultiLine = False
        Me.TextBox_確認の申請の申請_申請済.Name = "TextBox_確認の申請の申請_申請済"
        Me.TextBox_確認の申請の申請_申請済.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認の申請の申請_申請済.Text = "□"
        Me.TextBox_確認の申請の申請_申請済.Top = 10.74416!
        Me.TextBox_確認の申請の申請_申請済.Width = 0.16!
        '
        'Label269
        '
        Me.Label269.Height = 0.1599903!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 1.045434!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label269.Text = "申請済"
        Me.Label269.Top = 10.74416!
        Me.Label269.Width = 0.559!
        '
        'TextBox_確認の申請の申請_未申請
        '
        Me.TextBox_確認の申請の申請_未申請.CanGrow = False
        Me.TextBox_確認の申請の申請_未申請.Height = 0.16!
        Me.TextBox_確認の申請の申請_未申請.Left = 0.8714335!
        Me.TextBox_確認の申請の申請_未申請.MultiLine = False
        Me.TextBox_確認の申請の申請_未申請.Name = "TextBox_確認の申請の申請_未申請"
        Me.TextBox_確認の申請の申請_未申請.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認の申請の申請_未申請.Text = "□"
        Me.TextBox_確認の申請の申請_未申請.Top = 10.97316!
        Me.TextBox_確認の申請の申請_未申請.Width = 0.16!
        '
        'Label270
        '
        Me.Label270.Height = 0.1599903!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 1.045434!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label270.Text = "未申請"
        Me.Label270.Top = 10.97316!
        Me.Label270.Width = 0.559!
        '
        'Label_構造計算適合性判定機関_申請済_左かっこ
        '
        Me.Label_構造計算適合性判定機関_申請済_左かっこ.Height = 0.1599991!
        Me.Label_構造計算適合性判定機関_申請済_左かっこ.HyperLink = Nothing
        Me.Label_構造計算適合性判定機関_申請済_左かっこ.Left = 1.549433!
        Me.Label_構造計算適合性判定機関_申請済_左かっこ.Name = "Label_構造計算適合性判定機関_申請済_左かっこ"
        Me.Label_構造計算適合性判定機関_申請済_左かっこ.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label_構造計算適合性判定機関_申請済_左かっこ.Text = "（"
        Me.Label_構造計算適合性判定機関_申請済_左かっこ.Top = 10.74466!
        Me.Label_構造計算適合性判定機関_申請済_左かっこ.Width = 0.2!
        '
        'TextBox_確認の申請_申請済
        '
        Me.TextBox_確認の申請_申請済.CanGrow = False
        Me.TextBox_確認の申請_申請済.Height = 0.1599998!
        Me.TextBox_確認の申請_申請済.Left = 1.740433!
        Me.TextBox_確認の申請_申請済.MultiLine = False
        Me.TextBox_確認の申請_申請済.Name = "TextBox_確認の申請_申請済"
        Me.TextBox_確認の申請_申請済.Style = "font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認の申請_申請済.Text = Nothing
        Me.TextBox_確認の申請_申請済.Top = 10.74416!
        Me.TextBox_確認の申請_申請済.Width = 5.921!
        '
        'Label_構造計算適合性判定機関_申請済_右かっこ
        '
        Me.Label_構造計算適合性判定機関_申請済_右かっこ.Height = 0.1599991!
        Me.Label_構造計算適合性判定機関_申請済_右かっこ.HyperLink = Nothing
        Me.Label_構造計算適合性判定機関_申請済_右かっこ.Left = 7.660434!
        Me.Label_構造計算適合性判定機関_申請済_右かっこ.Name = "Label_構造計算適合性判定機関_申請済_右かっこ"
        Me.Label_構造計算適合性判定機関_申請済_右かっこ.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label_構造計算適合性判定機関_申請済_右かっこ.Text = "）"
        Me.Label_構造計算適合性判定機関_申請済_右かっこ.Top = 10.74416!
        Me.Label_構造計算適合性判定機関_申請済_右かっこ.Width = 0.1!
        '
        'Label_構造計算適合性判定機関_未申請_左かっこ
        '
        Me.Label_構造計算適合性判定機関_未申請_左かっこ.Height = 0.1599991!
        Me.Label_構造計算適合性判定機関_未申請_左かっこ.HyperLink = Nothing
        Me.Label_構造計算適合性判定機関_未申請_左かっこ.Left = 1.549433!
        Me.Label_構造計算適合性判定機関_未申請_左かっこ.Name = "Label_構造計算適合性判定機関_未申請_左かっこ"
        Me.Label_構造計算適合性判定機関_未申請_左かっこ.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label_構造計算適合性判定機関_未申請_左かっこ.Text = "（"
        Me.Label_構造計算適合性判定機関_未申請_左かっこ.Top = 10.96716!
        Me.Label_構造計算適合性判定機関_未申請_左かっこ.Width = 0.2!
        '
        'TextBox_確認の申請_未申請
        '
        Me.TextBox_確認の申請_未申請.CanGrow = False
        Me.TextBox_確認の申請_未申請.Height = 0.1599998!
        Me.TextBox_確認の申請_未申請.Left = 1.740433!
        Me.TextBox_確認の申請_未申請.MultiLine = False
        Me.TextBox_確認の申請_未申請.Name = "TextBox_確認の申請_未申請"
        Me.TextBox_確認の申請_未申請.Style = "font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認の申請_未申請.Text = Nothing
        Me.TextBox_確認の申請_未申請.Top = 10.96666!
        Me.TextBox_確認の申請_未申請.Width = 5.920999!
        '
        'Label_構造計算適合性判定機関_未申請_右かっこ
        '
        Me.Label_構造計算適合性判定機関_未申請_右かっこ.Height = 0.1599991!
        Me.Label_構造計算適合性判定機関_未申請_右かっこ.HyperLink = Nothing
        Me.Label_構造計算適合性判定機関_未申請_右かっこ.Left = 7.660434!
        Me.Label_構造計算適合性判定機関_未申請_右かっこ.Name = "Label_構造計算適合性判定機関_未申請_右かっこ"
        Me.Label_構造計算適合性判定機関_未申請_右かっこ.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label_構造計算適合性判定機関_未申請_右かっこ.Text = "）"
        Me.Label_構造計算適合性判定機関_未申請_右かっこ.Top = 10.96666!
        Me.Label_構造計算適合性判定機関_未申請_右かっこ.Width = 0.1!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937008!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'Line3
        '
        Me.Line3.Height = 1.907349E-06!
        Me.Line3.Left = 0.5913386!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 12.59842!
        Me.Line3.Width = 7.283466!
        Me.Line3.X1 = 0.5913386!
        Me.Line3.X2 = 7.874805!
        Me.Line3.Y1 = 12.59842!
        Me.Line3.Y2 = 12.59843!
        '
        '計画書_第2面
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.267717!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-size: 10.5pt; font-family: ""ＭＳ 明朝""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
        CType(Me.TextBox_バージョン, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_フリガナ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_勤務先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_資格_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_登録先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認の申請の申請_申請済, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認の申請の申請_未申請, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_構造計算適合性判定機関_申請済_左かっこ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認の申請_申請済, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_構造計算適合性判定機関_申請済_右かっこ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_構造計算適合性判定機関_未申請_左かっこ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認の申請_未申請, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_構造計算適合性判定機関_未申請_右かっこ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
