Imports GrapeCity.ActiveReports.Viewer.Win
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class プレビューダイアログ
    Inherits MasterDialog

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ActiveReportsViewer = New GrapeCity.ActiveReports.Viewer.Win.Viewer()
        Me.SuspendLayout()
        '
        'ActiveReportsViewer
        '
        Me.ActiveReportsViewer.BackColor = System.Drawing.SystemColors.Control
        Me.ActiveReportsViewer.CurrentPage = 0
        Me.ActiveReportsViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActiveReportsViewer.Location = New System.Drawing.Point(0, 0)
        Me.ActiveReportsViewer.Name = "ActiveReportsViewer"
        Me.ActiveReportsViewer.PreviewPages = 0
        CType(Me.ActiveReportsViewer.Sidebar.ParametersPanel, GrapeCity.ActiveReports.Viewer.Win.SidebarPanel).ContextMenu = Nothing
        CType(Me.ActiveReportsViewer.Sidebar.ParametersPanel, GrapeCity.ActiveReports.Viewer.Win.SidebarPanel).Width = 200
        CType(Me.ActiveReportsViewer.Sidebar.SearchPanel, GrapeCity.ActiveReports.Viewer.Win.SidebarPanel).ContextMenu = Nothing
        CType(Me.ActiveReportsViewer.Sidebar.SearchPanel, GrapeCity.ActiveReports.Viewer.Win.SidebarPanel).Width = 200
        CType(Me.ActiveReportsViewer.Sidebar.ThumbnailsPanel, GrapeCity.ActiveReports.Viewer.Win.SidebarPanel).ContextMenu = Nothing
        CType(Me.ActiveReportsViewer.Sidebar.ThumbnailsPanel, GrapeCity.ActiveReports.Viewer.Win.SidebarPanel).Width = 200
        Me.ActiveReportsViewer.Sidebar.ThumbnailsPanel.Zoom = 0.1R
        Me.ActiveReportsViewer.Sidebar.TocPanel.ContextMenu = Nothing
        Me.ActiveReportsViewer.Sidebar.TocPanel.Expanded = True
        Me.ActiveReportsViewer.Sidebar.TocPanel.Text = "見出し一覧"
        CType(Me.ActiveReportsViewer.Sidebar.TocPanel, GrapeCity.ActiveReports.Viewer.Win.SidebarPanel).Width = 200
        Me.ActiveReportsViewer.Sidebar.Width = 200
        Me.ActiveReportsViewer.Size = New System.Drawing.Size(1000, 559)
        Me.ActiveReportsViewer.TabIndex = 0
        '
        'プレビューダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1000, 559)
        Me.Controls.Add(Me.ActiveReportsViewer)
        Me.Name = "プレビューダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "プレビュー"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ActiveReportsViewer As GrapeCity.ActiveReports.Viewer.Win.Viewer

End Class
