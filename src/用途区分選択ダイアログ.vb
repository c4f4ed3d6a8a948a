''' <summary>
''' A modal picker that reads use-category entries from the selection-list XML into a grid, topped
''' by one extra row for blanking the value. Clicking a row's select button stores that row's ID and
''' description in Selected, clears IsCancel and closes. Closing any other way, including Escape,
''' leaves IsCancel True. Callers read both properties after the dialog closes.
''' </summary>
Public Class 用途区分選択ダイアログ

    ''' <summary>選択されたID</summary>
    Private _selected As KeyValuePair(Of String, String)
    ''' <summary>キャンセルされたかどうか</summary>
    Private _isCancel As Boolean = True

    ''' <summary>選択されたID</summary>
    Public ReadOnly Property Selected As KeyValuePair(Of String, String)
        Get
            Return _selected
        End Get
    End Property

    ''' <summary>キャンセルされたかどうか</summary>
    Public ReadOnly Property IsCancel As Boolean
        Get
            Return _isCancel
        End Get
    End Property

    Private Sub 用途区分選択ダイアログ_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Dim xmlPath = AppSettings.GetFilePath_選択リスト()
            ' With no XML file the grid stays unbound, so the dialog can only be cancelled.
            If Not IO.File.Exists(xmlPath) Then Return

            Dim xml = XElement.Load(xmlPath)
            Dim table As New DataTable
            With table.Columns
                .Add(Me.ColumnDeleteKey.Name)
                .Add(Me.Column_用途区分.Name)
                .Add(Me.Column_用途概要.Name)
            End With
            '記入した情報を削除するかどうかを選択するための項目を追加している
            Dim deleteRow = table.NewRow
            ' Columns added by name alone are String columns, so this True is stored as the text
            ' "True", which the click handler compares with Boolean.TrueString.
            deleteRow.SetField(Of Boolean)(Me.ColumnDeleteKey.Name, True)
            deleteRow.SetField(Of String)(Me.Column_用途概要.Name, "(空欄に戻す)")
            table.Rows.Add(deleteRow)

            ' Each child element becomes one row, with its ID attribute as the key and its text as
            ' the description.
            For Each element In xml.Element("建築物_用途区分").Elements()
                Dim row = table.NewRow
                row.SetField(Of String)(Me.Column_用途区分.Name, element.Attribute("ID").Value)
                row.SetField(Of String)(Me.Column_用途概要.Name, element.Value)
                table.Rows.Add(row)
            Next

            ' Binds each designer column to the table column of the same name.
            Me.ColumnDeleteKey.DataPropertyName = Me.ColumnDeleteKey.Name
            Me.Column_用途区分.DataPropertyName = Me.Column_用途区分.Name
            Me.Column_用途概要.DataPropertyName = Me.Column_用途概要.Name

            Me.DataGridView_用途区分.DataSource = table
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_用途区分_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_用途区分.CellContentClick
        Try
            Dim grid = DirectCast(sender, DataGridView)
            If grid.Columns(e.ColumnIndex) Is Me.ButtonColumn_選択 Then
                ' Data rows leave the delete-key cell DBNull, whose ToString is empty, so only the
                ' blanking row matches.
                If Not (grid.Rows(e.RowIndex).Cells(Me.ColumnDeleteKey.Name).Value.ToString = Boolean.TrueString) Then
                    _selected = New KeyValuePair(Of String, String)(grid.Rows(e.RowIndex).Cells(Me.Column_用途区分.Name).Value.ToString, grid.Rows(e.RowIndex).Cells(Me.Column_用途概要.Name).Value.ToString)
                Else
                    ' An empty pair with IsCancel False tells the caller to clear the field.
                    _selected = New KeyValuePair(Of String, String)(String.Empty, String.Empty)
                End If

                _isCancel = False
                Me.Close()
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub 整合性チェックエラーダイアログ_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            ' _isCancel is left at True, so the caller sees a cancel.
            Me.Close()
        End If
    End Sub
End Class
