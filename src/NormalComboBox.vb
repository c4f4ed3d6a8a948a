' An owner-drawn ComboBox that fills its list from an XML selection-list file and tints its
' background while it has focus. The constructor forces the fixed application font through the
' overridden Font property and turns on owner drawing, so NormalComboBox_DrawItem paints every
' item. That handler reads each item's text from Items or, when SetListDataSource has bound a
' DataTable, from that table's second column. ListStyle is shared state: in Normal style
' SetListItems adds a leading blank entry and the Delete key clears the selection, while List
' style does neither. Event handlers pass exceptions to ErrorCatch.OnError.
Option Strict On

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Linq
Imports System.Xml.Linq
Imports System.Data
Imports System.IO

Public Class NormalComboBox
    Inherits System.Windows.Forms.ComboBox

    Public Enum EnumStyle
        Normal = 0
        List = 1
    End Enum

    Private _listStyle As EnumStyle
    Private _activeBackColor As Color = GlobalConst.ActiveBackColor
    Private _unactiveBackColor As Color = GlobalConst.UnActiveBackColor


    Public Sub New()
        ' Assigning Font to itself runs the overridden setter, which replaces it with the
        ' application default font at size 9.
        Font = Font
        Me.DrawMode = Windows.Forms.DrawMode.OwnerDrawFixed
        AddHandler DrawItem, AddressOf NormalComboBox_DrawItem

        AddHandler MouseWheel, AddressOf NormalComboBox_MouseWheel
    End Sub

    Private Sub NormalComboBox_MouseWheel(sender As Object, e As Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        'フォーカスされていない場合はマウスホイールイベントを取消
        If Me.Focused = False Then
            ' Marking the wheel event handled keeps it from reaching the default handling, so
            ' scrolling over an unfocused box does not change its selection.
            CType(e, Windows.Forms.HandledMouseEventArgs).Handled = True
        End If
    End Sub

    Private Sub NormalComboBox_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        Dim cmb As ComboBox = CType(sender, ComboBox)

        ' テキスト描画  
        Dim str As String
        If e.Index > -1 Then
            If cmb.DataSource Is Nothing Then
                str = cmb.Items(e.Index).ToString()
            Else
                ' Column 1 of the bound row is the Text column built by SetListDataSource, so any
                ' other DataSource must also supply DataRowView rows with the display text in that
                ' position.
                str = CType(cmb.Items.Item(e.Index), DataRowView).Row.ItemArray(1).ToString
            End If
        Else
            ' Index -1 means there is no list item to draw, so the box's current text is drawn
            ' instead.
            str = cmb.Text
        End If


        Dim font As New Font(cmb.Font.Name, cmb.Font.Size)
        Dim sb As New SolidBrush(e.ForeColor)
        ' This centres the text vertically: a 20-pixel row with 14-pixel-high text gives an offset
        ' of 3.
        Dim offset As Single = (e.Bounds.Height - e.Graphics.MeasureString(str, font).Height) / 2
        e.Graphics.DrawString(str, font, sb, e.Bounds.X, e.Bounds.Y + offset)
        font.Dispose()
        sb.Dispose()
        e.DrawFocusRectangle()

    End Sub

    <Category("Appearance"), Description("フォーカスがアクティブ時の背景色")> _
    Public Property FocusedBackColor() As Color
        Get
            Return _activeBackColor
        End Get
        Set(ByVal value As Color)
            _activeBackColor = value
        End Set
    End Property

    <Category("Appearance"), Description("空白を選択出来る、出来ない")> _
    Public Property ListStyle() As EnumStyle
        Get
            Return _listStyle
        End Get
        Set(ByVal value As EnumStyle)
            _listStyle = value
        End Set
    End Property

    Public Overrides Property Font() As Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As Font)
            ' The assigned value is ignored, so the font is always the application default at size
            ' 9.
            MyBase.Font = New Font(GlobalConst.ApplicationDefaultFont, 9)
        End Set
    End Property

    Private Sub NormalTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        Try
            BackColor = FocusedBackColor
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Private Sub NormalTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Try
            ' No public property exposes this colour, so it keeps its GlobalConst value.
            BackColor = _unactiveBackColor
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Public Sub SetListItems(listName As String)
        Dim strFolPath As String = AppSettings.GetFilePath_選択リスト()
        If File.Exists(strFolPath) Then
            Dim xml As XDocument = XDocument.Load(strFolPath)
            If _listStyle = EnumStyle.Normal Then
                ' Items is not cleared, so each call appends after any existing entries. The blank
                ' entry lets Normal style select nothing.
                Me.Items.Add(String.Empty)
            End If
            For Each el As XElement In xml.Descendants("選択リスト").Descendants(listName).Descendants("Item")
                Me.Items.Add(el.Value)
            Next
        End If
    End Sub


    Public Sub SetListDataSource(listName As String, Optional addBlankRow As Boolean = False)
        Dim strFolPath As String = AppSettings.GetFilePath_選択リスト()
        If File.Exists(strFolPath) Then
            Dim xml As XDocument = XDocument.Load(strFolPath)
            Dim dt As New DataTable
            dt.Columns.Add("Value")
            dt.Columns.Add("Text")
            For Each el As XElement In xml.Descendants("選択リスト").Descendants(listName).Descendants("Item")
                ' Items without an ID attribute are skipped, because they have no value to bind.
                If el.Attribute("ID") IsNot Nothing Then
                    dt.Rows.Add(el.Attribute("ID").Value, el.Value)
                End If
            Next
            If addBlankRow = True Then
                ' The inserted row has empty Value and Text, and at index 0 it shows as a blank
                ' first choice.
                dt.Rows.InsertAt(dt.NewRow, 0)
            End If
            Me.ValueMember = "Value"
            Me.DisplayMember = "Text"
            ' ValueMember and DisplayMember are set before DataSource, so the binding uses the
            ' named columns as soon as it is attached.
            Me.DataSource = dt
        End If
    End Sub


    Protected Overrides Sub OnKeyDown(e As System.Windows.Forms.KeyEventArgs)
        Try
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Delete AndAlso _listStyle = EnumStyle.Normal Then
                ' Delete clears the selection only in Normal style, which matches the blank entry
                ' that style allows.
                Me.SelectedIndex = -1
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        Try
            MyBase.OnEnabledChanged(e)
            If Me.Enabled = False Then
                ' A disabled box drops any focus tint and returns to the inherited background
                ' colour.
                Me.ResetBackColor()
            End If
        Catch ex As Exception
            ErrorCatch.OnError(ex, True)
        End Try
    End Sub

End Class
