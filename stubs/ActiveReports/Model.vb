' Stand-in for GrapeCity ActiveReports (the commercial report renderer, not available here).
' This file: the section and control classes the report designers create (positions and sizes
' in inches). Each control copies its current look into a page record when a page snapshot
' is taken (AddTo), since the same control objects are reused for the next record.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports ArDoc = GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public Enum LineStyle
        Solid = 0
        Dash = 1
    End Enum

    Public Enum SizeModes
        Clip = 0
        Zoom = 1
    End Enum

    Public Enum PictureAlignment
        TopLeft = 0
    End Enum

    ''' <summary>A band of the report (header, detail, footer...) holding controls.</summary>
    Public MustInherit Class ReportSection
        Public ReadOnly Property Controls As New List(Of ARControl)()
        Public Property Height As Single
        Public Property Name As String
        Public Property KeepTogether As Boolean
        Public Property Tag As Object

        ''' <summary>Raised before the band is recorded, after bound fields were filled.</summary>
        Public Event Format As EventHandler

        Friend Sub RaiseFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Detail
        Inherits ReportSection
    End Class

    Public Class PageHeader
        Inherits ReportSection
    End Class

    Public Class PageFooter
        Inherits ReportSection
    End Class

    Public Class GroupHeader
        Inherits ReportSection
        ''' <summary>A new group (header printed again) starts when this field's value changes.</summary>
        Public Property DataField As String
    End Class

    Public Class GroupFooter
        Inherits ReportSection
    End Class

    ''' <summary>Edges of a control's frame.</summary>
    Public Class Border
        Public Property TopStyle As BorderLineStyle
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftStyle As BorderLineStyle
        Public Property RightStyle As BorderLineStyle
        Public Property BottomColor As Color = Color.Black
    End Class

    ''' <summary>Base of every report control; position and size in inches, relative to the section.</summary>
    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True

        Public Property Location As PointF
            Get
                Return New PointF(Left, Top)
            End Get
            Set(value As PointF)
                Left = value.X
                Top = value.Y
            End Set
        End Property

        Public Property Size As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
            Set(value As SizeF)
                Width = value.Width
                Height = value.Height
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Y used to decide on which side of a page break the control lies.</summary>
        Friend Overridable ReadOnly Property LayoutTop As Single
            Get
                Return Top
            End Get
        End Property

        ''' <summary>Copies the control's current look into a record on the page; (x, y) is the section origin.</summary>
        Friend Overridable Sub AddTo(page As ArDoc.Page, x As Single, y As Single, normalCss As String)
        End Sub
    End Class

    Public Class Label
        Inherits ARControl
        Public Property Text As String
        Public Property Style As String
        Public Property HyperLink As String
        Public ReadOnly Property Border As New Border()
        Public Property CharacterSpacing As Single
        Public Property LineSpacing As Single
        Public Property MultiLine As Boolean = True
        Public Property Padding As PaddingEx
        Private _font As Font

        ''' <summary>The font set, or else the one the Style describes.</summary>
        Public Property Font As Font
            Get
                If _font Is Nothing Then _font = ArDoc.PageItem.FontFromCss(Style)
                Return _font
            End Get
            Set(value As Font)
                _font = value
            End Set
        End Property

        Friend Overrides Sub AddTo(page As ArDoc.Page, x As Single, y As Single, normalCss As String)
            page.Items.Add(ArDoc.PageItem.ForText(Me, x, y, Text, normalCss & ";" & Style, _font, Color.Empty, Color.Empty, Padding, Border, MultiLine))
        End Sub
    End Class

    Public Class TextBox
        Inherits ARControl
        Private _value As Object

        Public Property Text As String
        Public Property Style As String
        Public Property HyperLink As String
        Public ReadOnly Property Border As New Border()
        Public Property CanGrow As Boolean = True
        Public Property MultiLine As Boolean = True
        Public Property LineSpacing As Single
        Public Property DataField As String
        Public Property OutputFormat As String
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color

        ''' <summary>Setting the value also sets Text, formatted with OutputFormat when it is a number.</summary>
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    Text = Nothing
                    Return
                End If
                Dim number As Double
                If Not String.IsNullOrEmpty(OutputFormat) AndAlso Double.TryParse(value.ToString(), number) Then
                    Text = number.ToString(OutputFormat)
                Else
                    Text = value.ToString()
                End If
            End Set
        End Property

        Friend Overrides Sub AddTo(page As ArDoc.Page, x As Single, y As Single, normalCss As String)
            page.Items.Add(ArDoc.PageItem.ForText(Me, x, y, Text, normalCss & ";" & Style, Font, ForeColor, BackColor, Nothing, Border, MultiLine))
        End Sub
    End Class

    ''' <summary>A straight line from (X1, Y1) to (X2, Y2), in inches relative to the section.</summary>
    Public Class Line
        Inherits ARControl
        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        ''' <summary>Pen width in points.</summary>
        Public Property LineWeight As Single = 1
        Public Property LineStyle As LineStyle

        Friend Overrides ReadOnly Property LayoutTop As Single
            Get
                Return Math.Min(Y1, Y2)
            End Get
        End Property

        Friend Overrides Sub AddTo(page As ArDoc.Page, x As Single, y As Single, normalCss As String)
            page.Items.Add(New ArDoc.PageItem With {.Kind = ArDoc.PageItemKind.Line,
                .X = x + X1, .Y = y + Y1, .X2 = x + X2, .Y2 = y + Y2,
                .LineWeight = LineWeight, .Dash = (LineStyle = LineStyle.Dash)})
        End Sub
    End Class

    ''' <summary>A rectangle frame, optionally with rounded corners.</summary>
    Public Class Shape
        Inherits ARControl
        Public Property RoundingRadius As Controls.CornersRadius

        Friend Overrides Sub AddTo(page As ArDoc.Page, x As Single, y As Single, normalCss As String)
            page.Items.Add(New ArDoc.PageItem With {.Kind = ArDoc.PageItemKind.Box,
                .X = x + Left, .Y = y + Top, .W = Width, .H = Height, .LineWeight = 1,
                .Radius = Math.Min(Width, Height) * RoundingRadius.Radius / 100.0F})
        End Sub
    End Class

    Public Class Picture
        Inherits ARControl
        Implements IDisposable
        Public Property Image As Image
        Public Property ImageData As IO.Stream
        Public Property SizeMode As SizeModes
        Public Property PictureAlignment As PictureAlignment

        ''' <summary>Releases nothing: the image belongs to the caller, and pages hold their own copies.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Friend Overrides Sub AddTo(page As ArDoc.Page, x As Single, y As Single, normalCss As String)
            If Image Is Nothing Then Return
            page.Items.Add(New ArDoc.PageItem With {.Kind = ArDoc.PageItemKind.Image,
                .X = x + Left, .Y = y + Top, .W = Width, .H = Height,
                .Image = New Bitmap(Image), .Zoom = (SizeMode = SizeModes.Zoom)})
        End Sub
    End Class

    ''' <summary>Holds another report whose detail band is drawn at this control's place.</summary>
    Public Class SubReport
        Inherits ARControl
        Public Property Report As SectionReport
        Public Property ReportName As String
        Public Property CloseBorder As Boolean
    End Class

    ''' <summary>The part of the section below this control's Top goes on a new page.</summary>
    Public Class PageBreak
        Inherits ARControl
    End Class

End Namespace
