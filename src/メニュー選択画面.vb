''' <summary>
''' Menu screen that swaps the parent メインメニュー form's content and highlights the menu button for what
''' is shown. On Load, the parent receives the view given to the constructor (a new 物件検索画面 by
''' default). Each button then asks the parent to switch views or open a dialog. Whenever a control
''' is added to MainPanel, the buttons are recoloured from MainPanel's first control. The import
''' dialog opens only while that first control is a 物件検索画面.
''' </summary>
Public Class メニュー選択画面

    Private _viewControl As System.Windows.Forms.Control

    Public Sub New()
        InitializeComponent()
        _viewControl = New 物件検索画面()
    End Sub

    Public Sub New(viewControl As System.Windows.Forms.Control)
        InitializeComponent()
        _viewControl = viewControl
    End Sub

    Private Sub メニュー選択画面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' CType throws if the parent form is not a メインメニュー. A missing parent yields Nothing,
            ' so the call fails instead. Either way the error lands in ErrorCatch.OnError.
            CType(Me.ParentForm, メインメニュー).ChangeMenuPanel(_viewControl, False)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchUserButton_Click(sender As Object, e As EventArgs) Handles SearchUserButton.Click
        Try
            ' The parent's search conditions are replaced with a new empty object before the new
            ' search screen is shown.
            CType(Me.ParentForm, メインメニュー).物件検索条件 = New Entity.物件検索条件()
            CType(Me.ParentForm, メインメニュー).ChangeMenuPanel(New 物件検索画面(), True)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub NewRequestButton_Click(sender As Object, e As EventArgs) Handles NewRequestButton.Click
        Try
            CType(Me.ParentForm, メインメニュー).NewRequestOpen("")
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub MasterUserButton_Click(sender As Object, e As EventArgs) Handles MasterUserButton.Click
        Try
            CType(Me.ParentForm, メインメニュー).ChangeMenuPanel(New マスタ設定画面(), True)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub ImportButton_Click(sender As Object, e As EventArgs) Handles ImportButton.Click
        Try
            ' Import needs MainPanel's first control to be a 物件検索画面 to hand to the dialog; in
            ' every other case the click does nothing.
            If MainPanel.Controls Is Nothing OrElse MainPanel.Controls.Count = 0 Then
                Return
            End If
            Dim searchView As 物件検索画面 = TryCast(MainPanel.Controls(0), 物件検索画面)
            If searchView Is Nothing Then
                Return
            End If
            Dim dialog As New 申請書インポートダイアログ(searchView)
            ' The import button stays highlighted while the modal dialog is open. Once the dialog
            ' closes, the highlight is recomputed from MainPanel.
            SetActiveMenuColor(dialog)
            dialog.ShowDialog()
            dialog.Close()
            dialog.Dispose()
            dialog = Nothing
            SetActiveMenuColor(Nothing)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub MainPanel_ControlAdded(sender As Object, e As System.Windows.Forms.ControlEventArgs) Handles MainPanel.ControlAdded
        Try
            ' Import is offered only when the added control is a 物件検索画面; any other view hides the
            ' button.
            ImportButton.Visible = TypeOf e.Control Is 物件検索画面
            SetActiveMenuColor(Nothing)
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' All four buttons are reset first, so at most one ends active. If a dialog is passed, its
    ''' type decides and MainPanel is ignored; a dialog of another type leaves all four inactive.
    ''' With no dialog, MainPanel's first control decides, and that button also takes focus.
    ''' Example: MainPanel holding マスタ設定画面 and no argument makes MasterUserButton active.
    ''' </summary>
    Public Sub SetActiveMenuColor(Optional viewDialog As System.Windows.Forms.Control = Nothing)
        SearchUserButton.BackColor = GlobalConst.MenuUnActiveBackColor
        NewRequestButton.BackColor = GlobalConst.MenuUnActiveBackColor
        MasterUserButton.BackColor = GlobalConst.MenuUnActiveBackColor
        ImportButton.BackColor = GlobalConst.MenuUnActiveBackColor

        If viewDialog IsNot Nothing Then
            If TypeOf viewDialog Is 申請書新規作成ダイアログ Then
                NewRequestButton.BackColor = GlobalConst.MenuActiveBackColor
            ElseIf TypeOf viewDialog Is 申請書インポートダイアログ Then
                ImportButton.BackColor = GlobalConst.MenuActiveBackColor
            End If
        ElseIf MainPanel.Controls.Count > 0 Then
            If TypeOf MainPanel.Controls(0) Is 物件検索画面 Then
                SearchUserButton.BackColor = GlobalConst.MenuActiveBackColor
                SearchUserButton.Focus()
            ElseIf TypeOf MainPanel.Controls(0) Is マスタ設定画面 Then
                MasterUserButton.BackColor = GlobalConst.MenuActiveBackColor
                MasterUserButton.Focus()
            End If
        End If
    End Sub

End Class
