' Cover-page report section that lays out the applicant block: up to six groups of address,
' company-name, name and seal controls, headed by a caption label. The constructor registers each
' group with a RequesterControlsList. During Detail formatting the caption text is chosen from the
' XML judgement type and form type. The applicant text from the XML is then copied into the active
' groups. Positioning is left to the list, which is told the section height and both types last of
' all.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Data

Namespace Reports
Partial Public Class 表紙_申請者

    ''' <summary>
    ''' Shared between the constructors and Detail_Format; holds every control group this report
    ''' positions and fills.
    ''' </summary>
    Private _requesters As RequesterControlsList

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()

        ' Fixed layout measures passed to the list; SetLocations at the end of Detail_Format
        ' receives them through this object.
        Dim setLocation As New RequesterControlsList.LocationDefine With {.HeaderMaxixmum = 0.591, .HeaderOver40 = 0.427, _
                                                                          .HeaderOver20 = 2.231, .HeaderMinimum = 3.683, _
                                                                          .BetweenHeadCompany = 0.3, .StampXLocation = 7.4, .OffsetSize = 4}
        _requesters = New RequesterControlsList(setLocation)
        ' The caption label is handed to the list as well, so its position can be set together
        ' with the applicant groups.
        _requesters.HeaderLabel = Me.Label_申請者氏名
        ' Groups are added in on-screen order 1 to 6; Detail_Format fills active groups by index,
        ' so this order decides which applicant lands in which slot.
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_1_住所, Me.TextBox_申請者_1_会社名, _
        Me.TextBox_申請者_1_氏名, Me.Label_印_1))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_2_住所, Me.TextBox_申請者_2_会社名, _
        Me.TextBox_申請者_2_氏名, Me.Label_印_2))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_3_住所, Me.TextBox_申請者_3_会社名, _
        Me.TextBox_申請者_3_氏名, Me.Label_印_3))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_4_住所, Me.TextBox_申請者_4_会社名, _
        Me.TextBox_申請者_4_氏名, Me.Label_印_4))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_5_住所, Me.TextBox_申請者_5_会社名, _
        Me.TextBox_申請者_5_氏名, Me.Label_印_5))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_6_住所, Me.TextBox_申請者_6_会社名, _
        Me.TextBox_申請者_6_氏名, Me.Label_印_6))
    End Sub

    ''' <summary>
    ''' Runs the default constructor first, so the six managed groups already exist and the extra
    ''' entries follow them in the list.
    ''' </summary>
    Public Sub New(ByRef unManageControls As RequesterControlsList.UnManageSection())
        Me.New()
        For Each entry In unManageControls
            _requesters.Add(entry)
        Next
    End Sub

    ''' <summary>
    ''' Runs for each Detail pass, so every value it sets is rebuilt from the current XML data
    ''' source.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim dataSource As XMLDataSource = Me.DataSource
        ' The judgement code is read as text and mapped to an integer. The form type is converted
        ' directly, so a numeric string such as "2" becomes 2.
        Dim judgeType As Integer = GlobalConst.Get判定区分(ModTools.NothingToEmpty(dataSource.Field("/申請書/基本情報/判定区分", False)))
        Dim requestType As Integer = Convert.ToInt32(ModTools.NothingToEmpty(dataSource.Field("/申請書/基本情報/申請書種別", False)))

        ' A combination not matched below leaves the caption text as it was, including any text
        ' from an earlier pass.
        Select Case judgeType

            Case GlobalConst.JudgeType.申請
                Select Case requestType
                    Case GlobalConst.RequestType.雇用, GlobalConst.RequestType.喪失
                        Me.Label_申請者氏名.Text = "提出者の住所又は" & Environment.NewLine & "主たる事務所の所在地" & Environment.NewLine & "提出者の氏名又は名称" & Environment.NewLine & "代表者の氏名"
                    Case GlobalConst.RequestType.賃金
                        Me.Label_申請者氏名.Text = "申請者の住所又は" & Environment.NewLine & "主たる事務所の所在地" & Environment.NewLine & "申請者の氏名又は名称" & Environment.NewLine & "代表者の氏名"

                End Select
            Case GlobalConst.JudgeType.届出
                Select Case requestType
                    Case GlobalConst.RequestType.雇用, GlobalConst.RequestType.喪失
                        ' For notification-type 雇用 and 喪失 forms, the caption becomes a blank first
                        ' line followed by an indented official-title line, instead of the
                        ' four-line applicant caption.
                        Me.Label_申請者氏名.Text = Environment.NewLine() & "　　　　　通知者官職"
                    Case GlobalConst.RequestType.賃金
                        Me.Label_申請者氏名.Text = "申請者の住所又は" & Environment.NewLine & "主たる事務所の所在地" & Environment.NewLine & "申請者の氏名又は名称" & Environment.NewLine & "代表者の氏名"
                End Select
        End Select


        '表紙は常にその他の申請者の表示あり
        Dim requesterCount As Integer = CType(dataSource.Field("その他の申請者/申請者", True), System.Xml.XmlNodeList).Count + 1
        ' The main applicant plus each その他の申請者/申請者 node is counted; with two other nodes the count
        ' is 3. The count is given to the list before its active entries are looked up below.
        _requesters.RequesterCount = requesterCount
        ' The main applicant goes into the first entry whose IsActive is True.
        With _requesters.FirstOrDefault(Function(r) r.IsActive = True)
            .AddressText = ModTools.NothingToEmpty(dataSource.Field("申請者/住所", False))
            .CompanyText = ModTools.NothingToEmpty(dataSource.Field("申請者/会社名", False))
            .NameText = ModTools.NothingToEmpty(dataSource.Field("申請者/氏名", False))
        End With
        ' Each other applicant is written only when the count reaches its slot. XPath positions
        ' start at 1, so 申請者[1] fills element 1 and 申請者[5] fills element 5. With a count of 3,
        ' elements 1 and 2 are filled and the rest are left unchanged.
        With _requesters.GetActiveControls()
            If requesterCount >= 2 Then
                With .ElementAtOrDefault(1)
                    .AddressText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[1]/住所", False))
                    .CompanyText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[1]/会社名", False))
                    .NameText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[1]/氏名", False))
                End With
            End If

            If requesterCount >= 3 Then
                With .ElementAtOrDefault(2)
                    .AddressText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[2]/住所", False))
                    .CompanyText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[2]/会社名", False))
                    .NameText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[2]/氏名", False))
                End With
            End If

            If requesterCount >= 4 Then
                With .ElementAtOrDefault(3)
                    .AddressText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[3]/住所", False))
                    .CompanyText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[3]/会社名", False))
                    .NameText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[3]/氏名", False))
                End With
            End If

            If requesterCount >= 5 Then
                With .ElementAtOrDefault(4)
                    .AddressText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[4]/住所", False))
                    .CompanyText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[4]/会社名", False))
                    .NameText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[4]/氏名", False))
                End With
            End If

            If requesterCount >= 6 Then
                With .ElementAtOrDefault(5)
                    .AddressText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[5]/住所", False))
                    .CompanyText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[5]/会社名", False))
                    .NameText = ModTools.NothingToEmpty(dataSource.Field("その他の申請者/申請者[5]/氏名", False))
                End With
            End If
        End With

        ' Called after all text is assigned; the section height and both type codes are passed so
        ' the list can place the caption and the groups.
        _requesters.SetLocations(Me.Detail.Height, judgeType, requestType)

    End Sub

End Class
End Namespace
