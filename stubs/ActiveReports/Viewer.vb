' Stand-in for GrapeCity ActiveReports (the commercial report renderer, not available here).
' This file: the WinForms preview control Viewer. It shows the pages of a SectionDocument one at
' a time (drawn by the same routine the printer uses), pages and zooms through them from its
' toolbar, and prints from the toolbar's print button (item 2). The sidebar only carries the
' properties the preview dialog's designer sets; it is not shown.
Imports System.Drawing
Imports System.Windows.Forms
Imports ArDoc = GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports.Viewer.Win

    Public Class SidebarPanel
        Inherits Panel
    End Class

    Public Class ThumbnailsSidebarPanel
        Inherits SidebarPanel
        Public Property Zoom As Double
    End Class

    Public Class TocSidebarPanel
        Inherits SidebarPanel
        Public Property Expanded As Boolean
    End Class

    Public Class ViewerSidebar
        Public ReadOnly Property ParametersPanel As New SidebarPanel()
        Public ReadOnly Property SearchPanel As New SidebarPanel()
        Public ReadOnly Property ThumbnailsPanel As New ThumbnailsSidebarPanel()
        Public ReadOnly Property TocPanel As New TocSidebarPanel()
        Public Property Width As Integer
    End Class

    Public Class ViewerToolbar
        Public ReadOnly Property ToolStrip As New ToolStrip()
    End Class

    Public Class Viewer
        Inherits UserControl

        Private ReadOnly _scroll As New Panel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = SystemColors.AppWorkspace}
        Private ReadOnly _canvas As New PageCanvas()
        Private ReadOnly _pageLabel As New ToolStripLabel()
        Private ReadOnly _zoomLabel As New ToolStripLabel()
        Private _document As ArDoc.SectionDocument
        Private _current As Integer

        Public ReadOnly Property Toolbar As New ViewerToolbar()
        Public ReadOnly Property Sidebar As New ViewerSidebar()
        Public Property PreviewPages As Integer

        Public Sub New()
            Dim items = Toolbar.ToolStrip.Items
            items.Add(New ToolStripButton("保存") With {.Enabled = False})              ' 0
            items.Add(New ToolStripSeparator())                                        ' 1
            items.Add(New ToolStripButton("印刷", Nothing, AddressOf PrintClick))      ' 2
            items.Add(New ToolStripSeparator())                                        ' 3
            items.Add(New ToolStripButton("|◀", Nothing, Sub() CurrentPage = 0))       ' 4
            items.Add(New ToolStripButton("◀", Nothing, Sub() CurrentPage = _current - 1)) ' 5
            items.Add(_pageLabel)                                                      ' 6
            items.Add(New ToolStripButton("▶", Nothing, Sub() CurrentPage = _current + 1)) ' 7
            items.Add(New ToolStripButton("▶|", Nothing, Sub() CurrentPage = PageCount - 1)) ' 8
            items.Add(New ToolStripSeparator())                                        ' 9
            items.Add(New ToolStripButton("縮小", Nothing, Sub() SetZoom(_canvas.Zoom / 1.25F))) ' 10
            items.Add(_zoomLabel)                                                      ' 11
            items.Add(New ToolStripButton("拡大", Nothing, Sub() SetZoom(_canvas.Zoom * 1.25F))) ' 12
            ' The preview dialog removes items by fixed index (35 down to 24), so the strip keeps
            ' 36 items; the rest are hidden place holders.
            While items.Count < 36
                items.Add(New ToolStripSeparator() With {.Visible = False})
            End While
            _scroll.Controls.Add(_canvas)
            Controls.Add(_scroll)
            Controls.Add(Toolbar.ToolStrip)
            UpdateView()
        End Sub

        ''' <summary>The document shown; setting it shows its first page.</summary>
        Public Property Document As ArDoc.SectionDocument
            Get
                Return _document
            End Get
            Set(value As ArDoc.SectionDocument)
                _document = value
                _current = 0
                UpdateView()
            End Set
        End Property

        ''' <summary>Index (from 0) of the page shown.</summary>
        Public Property CurrentPage As Integer
            Get
                Return _current
            End Get
            Set(value As Integer)
                _current = Math.Max(0, Math.Min(value, PageCount - 1))
                UpdateView()
            End Set
        End Property

        Private ReadOnly Property PageCount As Integer
            Get
                Return If(_document Is Nothing, 0, _document.Pages.Count)
            End Get
        End Property

        Private Sub SetZoom(zoom As Single)
            _canvas.Zoom = Math.Max(0.25F, Math.Min(4.0F, zoom))
            UpdateView()
        End Sub

        Private Sub UpdateView()
            _canvas.Page = If(PageCount > 0, _document.Pages(_current), Nothing)
            _pageLabel.Text = If(PageCount > 0, (_current + 1) & " / " & PageCount, "0 / 0")
            _zoomLabel.Text = CInt(_canvas.Zoom * 100) & "%"
            _canvas.UpdateSize()
        End Sub

        Private Sub PrintClick(sender As Object, e As EventArgs)
            Try
                If _document IsNot Nothing Then _document.Print(True, False, False)
            Catch ex As Exception
                ' No printer (for example) must not end the program from a toolbar click.
                MessageBox.Show(ex.Message, "印刷", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End Sub

        ''' <summary>Draws the current page on a white sheet at the zoom (96 pixels per inch at 100%).</summary>
        Private Class PageCanvas
            Inherits Control
            Private Const Gap As Integer = 16
            Public Page As ArDoc.Page
            Public Zoom As Single = 1.0F

            Public Sub New()
                DoubleBuffered = True
                BackColor = SystemColors.AppWorkspace
            End Sub

            Private ReadOnly Property PxPerInch As Single
                Get
                    Return 96.0F * Zoom
                End Get
            End Property

            Public Sub UpdateSize()
                If Page Is Nothing Then
                    Size = New Size(1, 1)
                Else
                    Size = New Size(CInt(Page.Width * PxPerInch) + 2 * Gap, CInt(Page.Height * PxPerInch) + 2 * Gap)
                End If
                Invalidate()
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                If Page Is Nothing Then Return
                Dim w = CInt(Page.Width * PxPerInch), h = CInt(Page.Height * PxPerInch)
                e.Graphics.FillRectangle(Brushes.DimGray, Gap + 4, Gap + 4, w, h)
                e.Graphics.FillRectangle(Brushes.White, Gap, Gap, w, h)
                ArDoc.PageRenderer.Draw(e.Graphics, Page, PxPerInch, Gap, Gap)
            End Sub
        End Class
    End Class

End Namespace
