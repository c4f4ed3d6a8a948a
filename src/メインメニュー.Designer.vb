<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メインメニュー
    Inherits MasterForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(メインメニュー))
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EndMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionInfoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReleaseNoteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MainPanel.Location = New System.Drawing.Point(0, 24)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1018, 701)
        Me.MainPanel.TabIndex = 0
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.ToolMenuItem, Me.HelpMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1018, 24)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "ファイル"
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewFileMenuItem, Me.EndMenuItem})
        Me.FileMenuItem.Name = "FileMenuItem"
        Me.FileMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.FileMenuItem.Text = "ファイル(&F)"
        '
        'NewFileMenuItem
        '
        Me.NewFileMenuItem.Name = "NewFileMenuItem"
        Me.NewFileMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewFileMenuItem.Text = "新規物件(&N)"
        '
        'EndMenuItem
        '
        Me.EndMenuItem.Name = "EndMenuItem"
        Me.EndMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.EndMenuItem.Text = "終了(&X)"
        '
        'ToolMenuItem
        '
        Me.ToolMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionMenuItem})
        Me.ToolMenuItem.Name = "ToolMenuItem"
        Me.ToolMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.ToolMenuItem.Text = "ツール(&T)"
        '
        'OptionMenuItem
        '
        Me.OptionMenuItem.Name = "OptionMenuItem"
        Me.OptionMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OptionMenuItem.Text = "オプション(&O)"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.ToolStripSeparator1, Me.ReleaseNoteMenuItem, Me.VersionInfoMenuItem})
        Me.HelpMenuItem.Name = "HelpMenuItem"
        Me.HelpMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.HelpMenuItem.Text = "ヘルプ(&H)"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.HelpToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'VersionInfoMenuItem
        '
        Me.VersionInfoMenuItem.Name = "VersionInfoMenuItem"
        Me.VersionInfoMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.VersionInfoMenuItem.Text = "バージョン情報(&V)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(154, 6)
        '
        'ReleaseNoteMenuItem
        '
        Me.ReleaseNoteMenuItem.Name = "ReleaseNoteMenuItem"
        Me.ReleaseNoteMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ReleaseNoteMenuItem.Text = "修正履歴(&R)"
        '
        'メインメニュー
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 725)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "メインメニュー"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "省エネ計画書作成ツール"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewFileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionInfoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReleaseNoteMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
