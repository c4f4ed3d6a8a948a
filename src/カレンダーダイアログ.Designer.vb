<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class カレンダーダイアログ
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CalendarControl = New JALMETRO.NormalMonthCalendar()
        Me.SuspendLayout()
        '
        'CalendarControl
        '
        Me.CalendarControl.Location = New System.Drawing.Point(7, 9)
        Me.CalendarControl.MinDate = New Date(1868, 9, 8, 0, 0, 0, 0)
        Me.CalendarControl.Name = "CalendarControl"
        Me.CalendarControl.TabIndex = 0
        '
        'カレンダーダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(151, 162)
        Me.Controls.Add(Me.CalendarControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "カレンダーダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "カレンダー"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CalendarControl As JALMETRO.NormalMonthCalendar
End Class
