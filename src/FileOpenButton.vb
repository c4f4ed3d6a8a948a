' Lets the user pick a file with an OpenFileDialog and writes the chosen path into the linked text
' box. The dialog uses the Title and Filter properties and starts in the folder of the path
' already in that text box. Cancelling leaves the text box as it was.
Imports System.IO

Public Class FileOpenButton
    Inherits NormalButton


#Region "デザイナ設定"
    Private _linkTextBox As NormalTextBox   'リンク先TextBox
#End Region

    Public WriteOnly Property LinkTextBox() As NormalTextBox
        Set(ByVal value As NormalTextBox)
            _linkTextBox = value
        End Set
    End Property

    Private _Title As String
    Property Title() As String
        Get
            Return _Title
        End Get
        Set(ByVal value As String)
            _Title = value
        End Set
    End Property

    Private _Filter As String
    Property Filter() As String
        Get
            Return _Filter
        End Get
        Set(ByVal value As String)
            _Filter = value
        End Set
    End Property

#Region "クリックイベント"

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        Dim ofdg As OpenFileDialog
        MyBase.OnClick(e)

        ofdg = New OpenFileDialog()
        Try
            ofdg.Title = _Title

            Dim initialPath As String = _linkTextBox.Text.Trim()
            ' The existing text is used as a starting point only when it is non-empty, at most 248
            ' characters long and free of invalid path characters; for example, "C:\data\a.csv"
            ' starts the dialog in "C:\data". Otherwise the empty string leaves the starting
            ' folder to the dialog.
            If initialPath.Length <= 248 AndAlso Not String.IsNullOrEmpty(initialPath) Then
                If initialPath.Any(Function(x) Path.GetInvalidPathChars().Contains(x)) = False Then
                    initialPath = Path.GetDirectoryName(initialPath)
                Else
                    initialPath = String.Empty
                End If
            Else
                initialPath = String.Empty
            End If
            ofdg.InitialDirectory = initialPath
            ofdg.FileName = String.Empty
            ofdg.Filter = _Filter
            ' FilterIndex counts from 1, so 2 selects the second description and pattern pair in
            ' Filter.
            ofdg.FilterIndex = 2
            ' This restores the process's current directory after the dialog closes.
            ofdg.RestoreDirectory = True
            ofdg.ShowHelp = False
            ofdg.ReadOnlyChecked = True
            If (ofdg.ShowDialog() = DialogResult.OK) Then
                _linkTextBox.Text = ofdg.FileName.ToString().Trim()
            End If
        Catch ex As Exception
            OnError(ex)
        Finally
            ' The dialog is disposed whether or not an error occurred.
            ofdg.Dispose()
        End Try

    End Sub

#End Region

End Class
