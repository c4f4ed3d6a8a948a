' Fills the page header with the application version, and on each detail pass writes the converted
' 日付 field of the current XML record.
Namespace Reports
Public Class 委任状_別紙_委任者
    Dim layoutActionCount As Integer = 0
    
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Me.TextBox_バージョン.Text = GlobalConst.ApplicationVersionForReport
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' For the first two Detail passes only, PrintSection alone prints without advancing record
        ' or position, so the same record is formatted again.
        If Me.layoutActionCount < 2 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            ''レイアウトアクションをかけたら、カウンタをインクリメント
            Me.layoutActionCount += 1
        End If

        ' CType throws if DataSource is not an XMLDataSource.
        Dim crd As GrapeCity.ActiveReports.Data.XMLDataSource = _
          CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        ' 条件をプロパティに設定
        Me.TextBox_日付.Text = ModTools.ConvertJapanCalendar(crd.Field("日付", False))
    End Sub

End Class
End Namespace
