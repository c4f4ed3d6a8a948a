''' <summary>
''' Looks up the addresses for the postal code typed in the linked postal text box and copies the
''' chosen one into the linked address controls. On a click, hyphens are stripped from the code and
''' PostalDataController returns the matching addresses. With no match a warning is shown, with one
''' match it is filled in at once, and with several a list dialog lets the user pick one.
''' LinkPostTextBox must be set, plus either LinkTextBox1 alone or LinkComboBox with LinkTextBox2
''' and LinkTextBox3.
''' </summary>
Public Class AddressSearchButton
    Inherits NormalButton

    Private _linkPostTextBox As TextBoxBase
    Private _linkComboBox As ComboBox
    Private _linkTextBox1 As TextBoxBase
    Private _linkTextBox2 As TextBoxBase
    Private _linkTextBox3 As TextBoxBase

    Public WriteOnly Property LinkPostTextBox As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkPostTextBox = value
        End Set
    End Property

    Public WriteOnly Property LinkComboBox As ComboBox
        Set(ByVal value As ComboBox)
            _linkComboBox = value
        End Set
    End Property

    Public WriteOnly Property LinkTextBox1 As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox1 = value
        End Set
    End Property

    Public WriteOnly Property LinkTextBox2 As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox2 = value
        End Set
    End Property

    Public WriteOnly Property LinkTextBox3 As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox3 = value
        End Set
    End Property

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        Try
            MyBase.OnClick(e)

            ' For example, " 123-4567" becomes "1234567" before the lookup.
            Dim inputPost As String = _linkPostTextBox.Text.Replace("-", String.Empty).Trim()

            Dim controller As New PostalDataController
            Dim addressList As List(Of Entity.住所) = controller.Get住所(inputPost)
            If addressList.Count = 0 Then
                MessageBox.Show("一致するデータが見つかりません。", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            ElseIf addressList.Count = 1 Then
                SetAddressControls(addressList(0))

            Else
                ' If the dialog closes with nothing selected, the address controls are left as
                ' they were.
                Using dialog As New 住所一覧ダイアログ(addressList)
                    dialog.ShowDialog()
                    If dialog.SelectedAddress IsNot Nothing Then
                        SetAddressControls(dialog.SelectedAddress)
                    End If
                End Using
            End If

        Catch ex As Exception
            OnError(ex)
        End Try
    End Sub

    Private Sub SetAddressControls(address As Entity.住所)
        ' When LinkTextBox1 is set it takes precedence, and prefecture, city and town are joined
        ' into it with no separator; otherwise the three parts are split over the combo box and
        ' the other two text boxes.
        If _linkTextBox1 IsNot Nothing Then
            _linkTextBox1.Text = address.都道府県 & address.市区郡 & address.区町村

        Else
            _linkComboBox.Text = address.都道府県
            _linkTextBox2.Text = address.市区郡
            _linkTextBox3.Text = address.区町村
        End If
    End Sub

End Class
