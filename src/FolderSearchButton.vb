''' <summary>
''' A button that, on click, opens a folder browser and writes the chosen folder path into its
''' linked text box. Description sets the dialog's prompt text, and any exception raised while the
''' dialog is prepared or shown goes to OnError.
''' </summary>
Public Class FolderSearchButton
    Inherits NormalButton

    Private _linkTextBox As NormalTextBox   'リンク先TextBox

    Public WriteOnly Property LinkTextBox() As NormalTextBox
        Set(ByVal value As NormalTextBox)
            _linkTextBox = value
        End Set
    End Property

    Private _Description As String
    Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            _Description = value
        End Set
    End Property

#Region "Windows フォーム デザイナで生成されたコード"
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FolderSearchButton
        '
        Me.ResumeLayout(False)

    End Sub
#End Region

#Region "クリックイベント"


    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        Dim fgb As FolderBrowserDialog

        ' The base OnClick runs first, so Click handlers run before the dialog opens.
        MyBase.OnClick(e)
        fgb = New FolderBrowserDialog()
        Try
            fgb.Description = _Description
            ' Browsing starts at My Computer, so every drive can be chosen. The current text
            ' preselects a folder.
            fgb.RootFolder = Environment.SpecialFolder.MyComputer
            fgb.SelectedPath = _linkTextBox.Text
            ' The user can pick only existing folders.
            fgb.ShowNewFolderButton = False
            ' On Cancel, the text box keeps its previous text.
            If (fgb.ShowDialog() = DialogResult.OK) Then
                ' Surrounding spaces are trimmed from the path before it is written back.
                _linkTextBox.Text = fgb.SelectedPath.ToString().Trim()
            End If
        Catch ex As Exception
            OnError(ex)
        Finally
            ' The dialog is disposed whether it closed normally or threw.
            fgb.Dispose()
        End Try
    End Sub

#End Region

End Class
