<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MasterForm
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    '''<remarks></remarks>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'MasterForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "MasterForm"
        Me.ResumeLayout(False)

    End Sub
End Class
